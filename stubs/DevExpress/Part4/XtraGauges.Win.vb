' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Win: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Win

    Public Class GaugeControl
    End Class

End Namespace
