<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNarudzbe
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the IReportDesigner.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents fldSIFRA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents fldNAZIV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCIJENABEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKOL As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldIZNOSBEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPOREZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCIJENAPOPUSTBEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSIFRA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNAZIV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GHFaktura As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFaktura As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GHNaslovi As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents GHPredefinisano As DevExpress.XtraReports.UI.GroupHeaderBand
    Private myGK As Short
    Friend WithEvents lblFirmaNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaZipGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaWWW As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaEMail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaSud As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKupac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GFNaslovi As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GHLogo As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents fldIZNOSSA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCIJENAPOPUSTSA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCIJENASA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GHGrupa As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents fldGrupa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKOL As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPOPUST As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCIJENABEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPOREZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCIJENAPOPUSTBEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIZNOSBEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIZNOSSA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumIZNOSBEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumIZNOSSA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumPDV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsIZNOSSA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsPOREZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsIZNOSBEZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PBTop As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblRacun1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrimalac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pnlPrimalac As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents GHRTF As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblARTIKAL As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCIJENASA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijenaPopustSa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijenaSaCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijenaBezCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPopust As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKorisnik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKomercijalist As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNacinPlacanja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GFGrupa As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GFFaktura As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents fldRBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNapomena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOsnovica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPNB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldOsnovica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPNB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsPopust As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumPOPUST As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumUplata As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsUplata As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumZaPlatiti As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsZaPlatiti As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrelevman As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTrosarina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZapremina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMasa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumPrelevman As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumTrosarina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumMasa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumZapremina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumMasaBruto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPorezIznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumZaokruzenje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbsZaokruzenje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumIZNOSBEZStavke As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pnlZag As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOznaka As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GFLogo As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents PBBottom As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
End Class
