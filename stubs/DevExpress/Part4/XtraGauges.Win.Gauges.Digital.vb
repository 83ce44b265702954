' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Win.Gauges.Digital: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Win.Gauges.Digital

    Public Class DigitalBackgroundLayerComponent
    End Class

    Public Class DigitalGauge
    End Class

End Namespace
