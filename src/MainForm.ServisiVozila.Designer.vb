Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnVPRNServisa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPRNServisa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRORNServisa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPKarticaArtiklaSimple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPKarticaArtiklaSimple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROKarticaArtiklaSimple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPPromet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents realIPGodisnji As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents slikaOnLineOffline As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents btnRealExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPeriodInventure As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_VelNalozi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_MalNalozi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_Vozila As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_Marke As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_Vrste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_Karoserija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_Norme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSV_Postavke As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgServisiSifrarnici As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgServisiPostavke As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ALKontole_UprisjecenjeNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALKontole_UplateMP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALKontrole_Knjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPNormativStvarno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPNormativStvarno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRONormativStvarno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPrizvedeniArtikli As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPUlaziPoDobavljacima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPProdajaPoKupcima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPUlaziPoDobavljacima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPProdajaPoKupcima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROUlaziPoDobavljacima As DevExpress.XtraBars.BarButtonItem
End Class
