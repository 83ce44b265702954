' Stand-in for the DevExpress namespace DevExpress.XtraPrintingLinks: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrintingLinks

    Public Class RichTextBoxLink
    End Class

End Namespace
