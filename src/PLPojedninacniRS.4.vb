Partial Public Class PLPojedninacniRS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel

    'pomoćna metoda kojom se pune fiksni resursi

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If modMain.GetFirma.DatumNaDokumentima Then
            ' An empty surname makes Substring throw; Now is written in the current culture's date
            ' and time format.
            txtUser.Text = modMain.GetUser.Ime & " " & modMain.GetUser.Prezime.Substring(0, 1) & ". " & Now

        Else
            txtUser.Text = modMain.GetUser.Ime & " " & modMain.GetUser.Prezime.Substring(0, 1) & ". "
        End If
    End Sub


End Class
