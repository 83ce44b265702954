Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnPROProdajaPoKupcima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPRealizacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPRealizacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRORealizacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPStareZalihe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPStareZalihe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROStareZalihe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFBudzet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPomDok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPomDok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPomDok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPUgovori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPUgovori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROUgovori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPrometSmjene As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAEvidencija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportWebLink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StaticTekstBar As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents servisiIzvjestajiMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rpgServisiIzvjestaji As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVOLObracun As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPLAVolonteri As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVPFZO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPFZO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROFZO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPivotNacinPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPivotNacinPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPivotNacinPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AlertPoruke As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents btnVPIKULObrazac As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPObrazacIKUL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPKarticeRobe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPKarticeRobe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROKarticeRobe As DevExpress.XtraBars.BarButtonItem
End Class
