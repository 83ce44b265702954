Imports DevExpress.XtraReports.UI

Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
