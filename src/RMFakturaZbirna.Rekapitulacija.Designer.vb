Partial Class RMFakturaZbirna
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldGKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRekap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRekapitulacijaPoreza As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
End Class
