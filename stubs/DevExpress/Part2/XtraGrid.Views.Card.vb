' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Card: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Views.Card

    Public Class CardView
    End Class

End Namespace
