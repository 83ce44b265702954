Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnFUStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPArtikliPoProizvodjacu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPArtikliPoProizvodjacu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROArtikliPoProizvodjacu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKIzvjestajPocetnoStanjeObrJed As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFVauceri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPopusti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPopusti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPopusti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SER_Periodicni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SER_Kontrolni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPTopArtikli As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPTopArtikli As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROTopArtikli As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPUgovoriKonta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPUgovoriKonta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROUgovoriKonta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotelIzvjestajiMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents HOT_Nacionalost As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALOtplatniPlanovi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALAutoFaktureMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ALAutoTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realEurostat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRealIzvjestaji As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnRealIzvjestaji_Rekapitulacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKPartnerKonto2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKIzvjestajGrupeAnalizaRizika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPReversi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPReversi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROReversi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportSymerex As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportSymerex2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALQuaremexImport As DevExpress.XtraBars.BarButtonItem
End Class
