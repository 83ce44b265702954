Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnVPTKV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPTKU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPTKM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPTKU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROTKV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROTKU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPNaloziKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPNaloziKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRONaloziKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPProdajaArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPProdajaArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROProdajaArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPrometFaktura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPrometFaktura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPrometFaktura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPMinMax As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPMinMax As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROMinMax As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPrometKalkulacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPrometKalkulacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPrometKalkulacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROStanjeMaterijala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUlazneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPovratUlazneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgUlazneFakture As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVPNarudzbeKupaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPNaruzbeDobavljaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPNarudzbeKupaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPNaruzbeDobavljaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgVPNarudzbe As DevExpress.XtraBars.Ribbon.RibbonPageGroup

End Class
