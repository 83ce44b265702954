' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Core.Base: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Core.Base

    Public Class PointF2D
    End Class

    Public Class TextSpacing
    End Class

End Namespace
