Partial Class PLSpecifikacijaFBiHRSReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
