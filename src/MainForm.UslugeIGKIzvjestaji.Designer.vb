Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnFUNapomene As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUNaciniPlacanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUPovrat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKOstaliIzvjestaji As DevExpress.XtraBars.BarSubItem
    Friend WithEvents GKPartnerKonto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKOstaliDokumentiMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents GKKompencacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKCesija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpFU As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnPOMFiskalni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents fuIzvjestaji As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnFUPrometFaktura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OsnovniLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALAutoFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGKObrti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKKreatorIzvjestaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKKarticeKonta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALObrazac1450 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCirkularnaPisma As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCjeneDobavljaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFCarinskeTarife As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRORadniNalozi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRONormativi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALEvidencije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SIFPoslovnePolitikeInterne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPOS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgMPPOS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFUKarticaUsluge As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VPIzvjestajiMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnVPKarticaArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MPIzvjestajiMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents PROIzvjestajiMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnMPKarticaArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROKarticaArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPLagerLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPLagerLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROLagerLista As DevExpress.XtraBars.BarButtonItem
End Class
