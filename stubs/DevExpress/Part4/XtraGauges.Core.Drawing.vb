' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Core.Drawing: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Core.Drawing

    Public Class SolidBrushObject
    End Class

End Namespace
