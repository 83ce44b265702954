Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents gkOstaliSaldoKonti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKKontaPromet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkPDVPrijava As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkDobavljaciDospjeleObaveze As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGKNalozi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSSNalozi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGKGodisnjiObrasci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGKStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAKrediti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLADodaci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAOsnovice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAGodisnji As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAZaposleni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPLAUgovori As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgSSIzvjestaji As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSSBrzaKartica As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSSKartice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSSPlocice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSSPopisi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSSRekapitulacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgSIFRobno As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPLAExporti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAUgovori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAUgovGodisnji As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPOMPomoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPOMResetProzora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkKupciRucnoZatvaranje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkDobavljaciRucnoZatvaranje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgFU As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFaktureUsluga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPredracuniUsluga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUCjenovnik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUTarife As DevExpress.XtraBars.BarButtonItem
End Class
