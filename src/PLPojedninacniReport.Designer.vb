Imports System.ComponentModel
Imports DevExpress.XtraPrinting.Shape
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PLPojedninacniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Kod koji je pušten pomoću elemenata dizajnera XtraReports 
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'Ostali kod se nalazi u datoteci PLPojedninacniReport.vb
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PlateDataSet1 As LineWin.PlateDataSet
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As XRLabel
    Friend WithEvents txtUser As XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtMojaFirma As XRLabel
    Friend WithEvents txtTitle As XRLabel
    Friend WithEvents XrLabel1 As XRLabel
    Friend WithEvents lblIme As XRLabel
    Friend WithEvents XrLabel2 As XRLabel
    Friend WithEvents lblRadnoMjesto As XRLabel
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents lblMjestoIsplate As XRLabel
    Friend WithEvents XrLabel10 As XRLabel
    Friend WithEvents lblDodKoef As XRLabel
    Friend WithEvents XrLabel9 As XRLabel
    Friend WithEvents lblKoef As XRLabel
    Friend WithEvents XrLabel8 As XRLabel
    Friend WithEvents lblObrJed As XRLabel
    Friend WithEvents XrLabel7 As XRLabel
    Friend WithEvents lblOpcina As XRLabel
    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents lblBrojRacuna As XRLabel
    Friend WithEvents XrLabel11 As XRLabel
    Friend WithEvents lblTekuciRacun As XRLabel
    Friend WithEvents XrLabel12 As XRLabel
    Friend WithEvents lblMinuliGodine As XRLabel
    Friend WithEvents XrLabel13 As XRLabel
    Friend WithEvents lblBeneficiraniKoef As XRLabel
    Friend WithEvents lblBeneficiraniSifra As XRLabel
    Friend WithEvents lblBeneficirani As XRLabel
    Friend WithEvents XrLabel16 As XRLabel
    Friend WithEvents XrLabel15 As XRLabel
    Friend WithEvents XrLabel14 As XRLabel
    Friend WithEvents DetailOsnovice As DetailReportBand
    Friend WithEvents Detail1 As DetailBand
    Friend WithEvents XrLabel20 As XRLabel
    Friend WithEvents XrLabel19 As XRLabel
    Friend WithEvents XrLabel18 As XRLabel
    Friend WithEvents XrLabel17 As XRLabel
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents lblIznos As XRLabel
    Friend WithEvents lblStopa As XRLabel
    Friend WithEvents lblSati As XRLabel
    Friend WithEvents lblNazivOsnovice As XRLabel
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents XrLabel23 As XRLabel
    Friend WithEvents XrLabel21 As XRLabel
    Friend WithEvents lblUkupnoOsnovice As XRLabel
    Friend WithEvents GroupFooter1 As GroupFooterBand
    Friend WithEvents lblPIOR As XRLabel
    Friend WithEvents XrLabel24 As XRLabel
    Friend WithEvents lblDoprinosiR As XRLabel
    Friend WithEvents XrLabel27 As XRLabel
    Friend WithEvents lblDJER As XRLabel
    Friend WithEvents XrLabel26 As XRLabel
    Friend WithEvents lblNEZR As XRLabel
    Friend WithEvents XrLabel25 As XRLabel
    Friend WithEvents lblZDRR As XRLabel
    Friend WithEvents XrLabel22 As XRLabel
    Friend WithEvents lblNetoSaPorezom As XRLabel
    Friend WithEvents XrLabel29 As XRLabel
    Friend WithEvents lblBruto As XRLabel
    Friend WithEvents XrLabel28 As XRLabel
    Friend WithEvents lblNeto As XRLabel
    Friend WithEvents XrLabel31 As XRLabel
    Friend WithEvents lblLicniKoef As XRLabel
    Friend WithEvents XrLabel30 As XRLabel
    Friend WithEvents txtOvlasteniLice As XRLabel
    Friend WithEvents txtZaposleni As XRLabel
    Friend WithEvents XrLine2 As XRLine
    Friend WithEvents XrLine1 As XRLine
    Friend WithEvents lblDodatniPIO As XRLabel
    Friend WithEvents XrLabel35 As XRLabel
    Friend WithEvents lblCash As XRLabel
    Friend WithEvents XrLabel34 As XRLabel
    Friend WithEvents lblObuastave As XRLabel
    Friend WithEvents XrLabel33 As XRLabel
    Friend WithEvents lblDodaci As XRLabel
    Friend WithEvents XrLabel32 As XRLabel
    Friend WithEvents txtPLS_ID As XRLabel
    Friend WithEvents DetailDodaci As DetailReportBand
    Friend WithEvents Detail2 As DetailBand
    Friend WithEvents ReportHeader1 As ReportHeaderBand
    Friend WithEvents ReportFooter1 As ReportFooterBand
    Friend WithEvents DetailObustave As DetailReportBand
    Friend WithEvents Detail3 As DetailBand
    Friend WithEvents XrLabel37 As XRLabel
    Friend WithEvents XrLabel36 As XRLabel
    Friend WithEvents XrLabel39 As XRLabel
    Friend WithEvents XrLabel38 As XRLabel
    Friend WithEvents ReportHeader2 As ReportHeaderBand
    Friend WithEvents ReportFooter2 As ReportFooterBand
    Friend WithEvents lblIznosDodaci As XRLabel
    Friend WithEvents lblDodaciNaziv As XRLabel
    Friend WithEvents XrLabel40 As XRLabel
    Friend WithEvents lblUkupnoDodaci As XRLabel
    Friend WithEvents lblObustaveIznos As XRLabel
    Friend WithEvents lblObustaveNaziv As XRLabel
    Friend WithEvents XrLabel41 As XRLabel
    Friend WithEvents lblUkupnoObustave As XRLabel
    Friend WithEvents lblBrutoII As XRLabel
    Friend WithEvents XrLabel43 As XRLabel
    Friend WithEvents XrLabel42 As XRLabel
    Friend WithEvents lblOstatakDuga As XRLabel
    Friend WithEvents XrLabel44 As XRLabel
    Friend WithEvents lblPorezIznos As XRLabel
    Friend WithEvents lblLicniOdbitakIznos As XRLabel
    Friend WithEvents XrLabel46 As XRLabel
    Friend WithEvents XrLabel45 As XRLabel
    Friend WithEvents XrLabel47 As XRLabel
    Friend WithEvents lblIznosNeto As XRLabel
    Friend WithEvents XrLabel48 As XRLabel
    Friend WithEvents XrLabel49 As XRLabel
    Friend WithEvents lblDatumIsplate As XRLabel
    Friend WithEvents XrLabel50 As XRLabel
    Friend WithEvents XrLabel51 As XRLabel
    Friend WithEvents lblDoprinosiF As XRLabel
    Friend WithEvents XrLabel3 As XRLabel
End Class
