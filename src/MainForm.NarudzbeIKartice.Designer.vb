Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents rpgMPNarudzbe As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPRONarudzbe As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPRONarudzbeKupaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRONarudzbeDobavljaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPNarucenoIsporuceno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPNarucenoIsporuceno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRONarucenoIsporuceno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALIsporuke As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALRascjepi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuGKExporti As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnExportJalvaro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALUgovoriKupci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALUgovoriDobavljaci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPKarticeArtikala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPKarticeArtikala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROKarticeArtikala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPrometArtikala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPrometArtikala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPrometArtikala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKIzvjestajPocetnoStanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSSPocetnoStanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPZbirneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPZbirneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROZbirneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnALUlazZadruge As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnALIzlazZadruge As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPFaktNacinPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPFaktNacinPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROFaktNacinPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKObracunskeIzvjestaj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkKupciObracunske As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkDobavljaciObracunske As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkOstaliObracunske As DevExpress.XtraBars.BarButtonItem
End Class
