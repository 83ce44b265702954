Partial Class RMNarudzbe
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
