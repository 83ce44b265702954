Partial Class RMFakturaUCD
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents fldSumKolGrupa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVrUslKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIznosUslugeKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents NoviStil As DevExpress.XtraReports.UI.XRControlStyle
End Class
