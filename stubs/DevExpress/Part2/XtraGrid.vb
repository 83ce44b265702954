' Stand-in for the DevExpress namespace DevExpress.XtraGrid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid

    Public Enum FormatConditionEnum
        [Expression]
    End Enum

    Public Class GridColumnSummaryItem
    End Class

    Public Class GridControl
    End Class

    Public Class GridGroupSummaryItem
    End Class

    Public Class GridLevelNode
    End Class

    Public Class GridSummaryItem
    End Class

    Public Class StyleFormatCondition
    End Class

End Namespace
