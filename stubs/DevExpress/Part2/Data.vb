' Stand-in for the DevExpress namespace DevExpress.Data: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        [Ascending]
        [Descending]
    End Enum

    Public Class CustomSummaryEventArgs
        Inherits EventArgs
    End Class

    Public Enum CustomSummaryProcess
        [Start]
        [Calculate]
    End Enum

    Public Enum DataController
        [InvalidRow]
    End Enum

    Public Class SelectionChangedEventArgs
        Inherits EventArgs
    End Class

    Public Enum SummaryItemType
        [Sum]
        [Count]
        [Custom]
        [Average]
        [None]
    End Enum

    Public Enum UnboundColumnType
        [String]
        [Decimal]
        [Object]
    End Enum

End Namespace
