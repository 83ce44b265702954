' Members of PolitikeForm that its callers and its other pieces use but none declares.

Partial Public Class PolitikeForm

    ''' <summary>Opens the policies of one kind: 0 customers, 1 suppliers, 2 internal (MyPosiljalac).</summary>
    Public Sub New(ByVal Posiljalac As Integer)
        InitializeComponent()
        MyPosiljalac = Posiljalac
    End Sub

    ''' <summary>Edit and delete need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnDelete.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnDelete.Enabled = True
        End If
    End Sub

    ''' <summary>True shows the editor tab over the grid while a policy is entered; False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GControl.Location
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnDelete.Visible = False
        Else
            isLockedWindow = False
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnDelete.Visible = True
            GControl.Focus()
        End If
    End Sub

End Class
