' Stand-in for the DevExpress namespace DevExpress.Data.Mask: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Data.Mask

    Public Class NumericMaskManager
    End Class

End Namespace
