Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnPOMOProgramu As BarButtonItem
    Friend WithEvents GKKarticerazne As BarButtonItem
    Friend WithEvents buildMaterijali As BarButtonItem
    Friend WithEvents rpgBuild As RibbonPageGroup
    Friend WithEvents buildMasine As BarButtonItem
    Friend WithEvents buildImportExcel As BarButtonItem
    Friend WithEvents realAuto As BarButtonItem
    Friend WithEvents rpgRealIP As RibbonPageGroup
    Friend WithEvents btnPlateObracun As BarButtonItem
    Friend WithEvents realUskladjivanje As BarButtonItem
    Friend WithEvents btnRealIzvjestajKupci As BarButtonItem
    Friend WithEvents btnRealIzvjestajiDobavljaci As BarButtonItem
    Friend WithEvents rpgRealIzvjestaji As RibbonPageGroup
    Friend WithEvents btnVPArtikalInfo As BarButtonItem
    Friend WithEvents btnMPArtikalInfo As BarButtonItem
    Friend WithEvents btnPROArtikalInfo As BarButtonItem
    Friend WithEvents btnSSPovrat As BarButtonItem
    Friend WithEvents btnVPPrijenosnice As BarButtonItem
    Friend WithEvents btnMPPrijenosnice As BarButtonItem
    Friend WithEvents btnPROPrijenosnice As BarButtonItem
    Friend WithEvents hotExOffice As BarButtonItem
    Friend WithEvents SIFPoslovnePolitikeDOB As BarButtonItem
    Friend WithEvents btnVPOstaliDokumenti As BarButtonItem
    Friend WithEvents btnMPOstaliDokumenti As BarButtonItem
    Friend WithEvents btnPROOstaliDokumenti As BarButtonItem
    Friend WithEvents GKBrutoBilans As BarButtonItem
    Friend WithEvents gkKIF As BarButtonItem
    Friend WithEvents gkKUF As BarButtonItem
    Friend WithEvents btnOnLineOffLine As BarButtonItem
    Friend WithEvents gkKupciSaldoKonti As BarButtonItem
    Friend WithEvents gkDobavljaciPromet As BarButtonItem
    Friend WithEvents gkDobavljaciSaldoKonti As BarButtonItem
    Friend WithEvents gkKupciPromet As BarButtonItem
    Friend WithEvents gkOstaliPromet As BarButtonItem
End Class
