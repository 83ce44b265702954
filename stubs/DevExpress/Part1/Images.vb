' Stand-in for the DevExpress namespace DevExpress.Images: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Images

    Public Class ImageResourceCache
    End Class

End Namespace
