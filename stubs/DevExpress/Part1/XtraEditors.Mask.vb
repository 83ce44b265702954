' Stand-in for the DevExpress namespace DevExpress.XtraEditors.Mask: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        [None]
        [Numeric]
    End Enum

End Namespace
