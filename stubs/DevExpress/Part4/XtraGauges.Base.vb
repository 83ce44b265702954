' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Base: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Base

    Public Class IGauge
    End Class

End Namespace
