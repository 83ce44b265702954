' Fills the address report's labels with the recipient data passed in and the sender firm from
' GetFirma, and hides the logo unless gFirmaGUID matches one of two listed values.
Imports LineWin
Imports DevExpress.XtraPrinting
Public Class ALFiskAdresarReport

    Sub New(ByVal Firma As String, ByVal Adresa As String, ByVal ZipGrad As String, ByVal Ugovor As String, ByVal IBFU As String, ByVal DrzavaIme As String)

        InitializeComponent()

        lblFirma.Text = Firma
        lblAdresa.Text = Adresa
        lblZipGrad.Text = ZipGrad
        lblDrzava.Text = DrzavaIme

        ' An empty Ugovor blanks this label even when IBFU has a value.
        If Ugovor <> "" Then
            lblUgovorIBFU.Text = Ugovor + "/" + IBFU
        Else
            lblUgovorIBFU.Text = ""
        End If

        '-- Firma, Adresa, Grad
        lblMF_NazivFirme.Text = GetFirma.FirmaIme
        lblMF_Adresa.Text = GetFirma.Adresa
        lblMF_ZIPGrad.Text = GetFirma.ZIP + " " + GetFirma.GradIme

        ' The logo stays visible only for these two GUIDs.
        If gFirmaGUID <> "d9a1046d55fc402eb85a86767d4b44c1" And gFirmaGUID <> "4b21cb55e8c3488c8fe8cce76fc15e93" Then
            Logo.Visible = False
        End If
    End Sub

End Class
