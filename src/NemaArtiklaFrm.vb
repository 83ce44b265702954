''' <summary>
''' Obavijest POS kase da ocitani artikal ne postoji u cjenovniku (GetKasa.ObavjestKadNemaArtikla);
''' zatvara se sa OK, Enter ili Esc.
''' </summary>
Public Class NemaArtiklaFrm

    Private Sub NemaArtiklaFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblPoruka.Font = New Font(lblPoruka.Font.FontFamily, 14, FontStyle.Bold)
        lblPoruka.ForeColor = Color.Red
        Me.AcceptButton = btnOK
        Me.CancelButton = btnOK
        btnOK.DialogResult = DialogResult.OK
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
