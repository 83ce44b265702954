Partial Class PLSpecifikacijaVlasnikReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
