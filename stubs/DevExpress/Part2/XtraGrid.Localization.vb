' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Localization: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Localization

    Public Class GridStringId
    End Class

End Namespace
