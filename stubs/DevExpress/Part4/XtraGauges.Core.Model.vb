' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Core.Model: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Core.Model

    Public Class DigitalBackgroundShapeSetType
    End Class

End Namespace
