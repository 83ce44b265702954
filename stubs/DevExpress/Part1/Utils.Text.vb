' Stand-in for the DevExpress namespace DevExpress.Utils.Text: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils.Text

    Public Class TextUtils
    End Class

End Namespace
