''' <summary>
''' O programu: naziv, verzija programa, autorska prava i prijavljena firma.
''' </summary>
Public Class AboutForm

    Private Sub AboutForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblNaziv.Text = My.Application.Info.ProductName
        lblVerzija.Text = My.Application.Info.Version.ToString
        lblCopyright.Text = My.Application.Info.Copyright
        lblFirma.Text = gNaslovMainForme
        btnOK.Text = "OK"
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub

End Class
