' Members of PutniInoForm that its other pieces use but none declares.

Partial Public Class PutniInoForm

    ''' <summary>Edit and delete need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
        End If
    End Sub

    ''' <summary>True shows the editor tabs over the grid while a row is entered; False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GControl.Location
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            txtPI_BROJ.Focus()
        Else
            isLockedWindow = False
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            GControl.Focus()
        End If
    End Sub

End Class
