Partial Class PLGIP1022Report
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
