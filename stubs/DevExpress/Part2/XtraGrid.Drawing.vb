' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Drawing: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Drawing

    Public Class GridColumnInfoArgs
    End Class

    Public Class GridGroupRowPainter
    End Class

End Namespace
