' Stand-in for the DevExpress namespace DevExpress.XtraRichEdit: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraRichEdit

    Public Class RichEditControl
    End Class

End Namespace
