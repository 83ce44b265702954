' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Grid.ViewInfo: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridGroupRowInfo
    End Class

    Public Class GridHitInfo
    End Class

    Public Enum GridHitTest
        [Column]
        [RowIndicator]
        [ColumnFilterButton]
        [GroupPanel]
    End Enum

    Public Class GridViewInfo
    End Class

End Namespace
