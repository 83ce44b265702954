Partial Class UgovorSpecifikacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
