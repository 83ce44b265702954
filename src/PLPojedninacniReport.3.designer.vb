Partial Class PLPojedninacniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
