Partial Class RMPrijenosniceReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
