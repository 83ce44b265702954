Partial Public Class RMKarticeRobeRpt
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
