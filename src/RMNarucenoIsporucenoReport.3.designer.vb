Partial Class RMNarucenoIsporucenoReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
