' Stand-in for the DevExpress namespace DevExpress.XtraPrinting.Drawing: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrinting.Drawing

    Public Class ImageSource
    End Class

End Namespace
