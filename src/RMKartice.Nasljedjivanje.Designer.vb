Imports DevExpress.XtraReports.UI

Partial Class RMKartice
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
