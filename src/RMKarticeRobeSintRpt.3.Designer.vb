Partial Class RMKarticeRobeSintRpt
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
