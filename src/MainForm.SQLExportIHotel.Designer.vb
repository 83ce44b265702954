Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnVPNivlecijaRS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPPrometPredracuna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPPrometPredracuna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROPrometPredracuna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKKupacDobavljac As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPKalo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPKalo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROKalo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnALKnjigaRokova As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVPRok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMPRok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPRORok As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPLAUgovoriStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALSQLExportM As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ALSQLExportM_Grid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALSQLExportM_Pivot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALSQLExportM_EDI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALKontole_FaktPred As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKPrometNaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotZurnal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotStatistika As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotBlagajna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALKontroleRM_GK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALSQLExportM_Stablo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotPovratNaloga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKBlagajnaPeriod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hotKreiranjeFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrikazOsvjezavanjaBar As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GKKompNalog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUKarticeUsluga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUTKU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUTKU2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUPrometUsluga As DevExpress.XtraBars.BarButtonItem
End Class
