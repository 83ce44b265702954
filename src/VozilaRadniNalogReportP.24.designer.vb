Imports DevExpress.XtraReports.UI

Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
