Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents hotListaOdlazaka As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotPospremanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotMaintenance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotRates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotComplex As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotGuestHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotExtraPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotFolio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotPoruke As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotNepotvrdjeno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SSNomGrupe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents imlHotelStatusi As System.Windows.Forms.ImageList
    Friend WithEvents SIFKursneListe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnToDo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPDefinicijaSkladista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPDefinicijaSkladista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRODefinicijaSkladista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotSafe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotDnevnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKBrzaKartica As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALDocumnetManager As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPCjenovnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPCjenovnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROCjenovnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgRealSifrarnici As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents realObjekti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realPoslovni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realVrsteIzvedbe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realVrsteDjelatnosti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents SIFTroskovi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realUgovori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPStruja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPVoda As DevExpress.XtraBars.BarButtonItem
End Class
