Partial Public Class PLPojedninacniRS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel

    'pomoćna metoda kojom se pune fiksni resursi

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If modMain.GetFirma.DatumNaDokumentima Then
            ' An empty surname gives an empty initial; Now is written in the current culture's date
            ' and time format.
            txtUser.Text = modMain.GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(modMain.GetUser.Prezime, 1) & ". " & Now

        Else
            txtUser.Text = modMain.GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(modMain.GetUser.Prezime, 1) & ". "
        End If
    End Sub


End Class
