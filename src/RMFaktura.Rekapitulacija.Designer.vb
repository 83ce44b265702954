Partial Class RMFaktura
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents lblRekapitulacijaPoreza As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNarudzba As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUgovor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbnVozac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVozac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNapomenaRTF As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents barDOK As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PBFaktura2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents GFFaktura2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblEmailEF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents barNaruzdba As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents barOtpremnica As DevExpress.XtraReports.UI.XRBarCode
End Class
