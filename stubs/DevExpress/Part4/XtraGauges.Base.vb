' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Base: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Base

    ''' <summary>A gauge that a GaugeControl shows.</summary>
    Public Interface IGauge
    End Interface

End Namespace
