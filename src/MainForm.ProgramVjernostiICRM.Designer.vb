Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnExportBrineDor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROInventuraStanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkKupciObracunKamata As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkDobavljaciObracunKamata As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPTKK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPTKKU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALAVR As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkKUpaciBilansKupaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALKontrola_Robno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportPeldaNia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALUgovoriTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkDobavljaciBilansDobavljaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALLFisalizacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALL_CloudCallCentar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SSInvetura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKDospPotDok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALKontole_Cijene As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportNokiaPayroll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALProgramVjernosti As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ALLyoness As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALEvsazaKorisnici As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALEvsazaCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALMalCardGrupe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALMalBonitetniPeriodi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALMalCardAkcije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUServisAvansneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnALTRIM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRMMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ALCRMBA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRMArtikal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRMZurnal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRMMapa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkOstaliObracunKamata As DevExpress.XtraBars.BarButtonItem
End Class
