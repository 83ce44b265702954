' Stand-in for the DevExpress namespace DevExpress.Data: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        [Ascending]
        [Descending]
    End Enum

    ' One step of a custom summary: Start once, then Calculate for each row; the handler keeps TotalValue.
    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property FieldValue As Object
        Public Property RowHandle As Integer
        Public Property TotalValue As Object
        Public ReadOnly Property Item As Object
        Public Sub New(item As Object)
            Me.Item = item
        End Sub
    End Class

    Public Enum CustomSummaryProcess
        [Start]
        [Calculate]
        [Finalize]
    End Enum

    Public Enum DataController
        [InvalidRow] = Integer.MinValue
    End Enum

    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Action As CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
        Public Sub New(action As CollectionChangeAction, controllerRow As Integer)
            Me.Action = action
            Me.ControllerRow = controllerRow
        End Sub
    End Class

    Public Enum SummaryItemType
        [Sum]
        [Count]
        [Custom]
        [Average]
        [None]
    End Enum

    Public Enum UnboundColumnType
        [Bound]
        [String]
        [Decimal]
        [Object]
        [Boolean]
    End Enum

End Namespace
