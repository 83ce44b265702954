' On load the form sets its caption, it stores a caller-supplied refresh callback, and its cancel
' button hides GCSchemaKnjizenja.
Partial Public Class ValtatraObracunForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Write-only, so callers can hand in the callback but never read it back.
    ''' </summary>
    Public WriteOnly Property RefreshCallback As RefreshDelegat
        Set(value As RefreshDelegat)
            _calbackRefresh = value
        End Set
    End Property

    Private Sub ValtatraObracunForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Resursi()

    End Sub
    Private Sub Resursi()
        Me.Text = "Valtatra Obračun"
    End Sub
    Private Sub btnOtkaziSchema_Click(sender As Object, e As EventArgs) Handles btnOtkaziSchema.Click

        GCSchemaKnjizenja.Visible = False

    End Sub

End Class
