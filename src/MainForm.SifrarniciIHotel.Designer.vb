Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents GKUnosPodataka As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKKupciMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ALKontole As DevExpress.XtraBars.BarSubItem
    Friend WithEvents GKKupciBrzaKartica As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKDobavljaciMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents GKDobavljaciBrzaKartica As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKOstaliPartneriMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents GKOstaliPartneriBrzaKartica As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFKontniPlan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFPartneri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFPoslovnePolitike As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFVrsteNaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFOpisiKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFArtikli As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFKategorijeGrupe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFTarife As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFNapomene As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFObracunskeJedinice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFNaciniPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFOpcine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotTipoviSoba As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotKategorijeSoba As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotObjekti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotSobe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotRezervacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgHotelMain As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents hotEvents As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SSUnosPodataka As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SSSifrarnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SSReversi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SISifrarnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotFrontDesk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgHotelListe As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgHotelMaintenance As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents hotListaDolazaka As DevExpress.XtraBars.BarButtonItem
End Class
