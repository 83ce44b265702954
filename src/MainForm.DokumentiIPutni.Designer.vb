Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents realIPPlin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPToplaVoda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALPutniNalozi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALPutniVozila As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALPutniIno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkKupciDospjelaPotrazivanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKPovratNaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPovratNaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPovratnaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPovratNaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPNivelacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALPutniTeretni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALVirmani As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPredracuni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPredracuni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPredracuni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPKalkulacije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPKalkulacije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROKalkulacije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPUprosjecenjeNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPUprosjecenjeNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROUprosjecenjeNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPInventura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPInventura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROInventura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPGrijanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPHladjenje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPLozUlje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realCijene As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents buildNormativi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpBuild As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgNormativi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents buildPonude As DevExpress.XtraBars.BarButtonItem
End Class
