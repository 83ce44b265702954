' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Grid.ViewInfo: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridGroupRowInfo
        Public Property Bounds As Rectangle
        Public Property GroupText As String = ""
        Public Property ButtonBounds As Rectangle
        Friend Property Graphics As Graphics
    End Class

    ' What lies under a point of the grid.
    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property HitPoint As Point
        Public Property Column As GridColumn
        Public Property InRow As Boolean
        Public Property InRowCell As Boolean
        Public Property InColumn As Boolean
        Public Property InGroupPanel As Boolean
        Public Property InGroupColumn As Boolean
    End Class

    Public Enum GridHitTest
        [None]
        [Column]
        [RowIndicator]
        [ColumnFilterButton]
        [GroupPanel]
        [RowCell]
    End Enum

    Public Class GridViewInfo
        Private ReadOnly _view As DevExpress.XtraGrid.Views.Base.ColumnView
        Friend Sub New(view As DevExpress.XtraGrid.Views.Base.ColumnView)
            _view = view
        End Sub

        ''' <summary>
        ''' In DevExpress, ColumnsInfo is a collection that the view info keeps; here each call
        ''' builds new args with only Bounds set, taken from the view's header bounds.
        ''' </summary>
        Public Function ColumnsInfo(column As GridColumn) As DevExpress.XtraGrid.Drawing.GridColumnInfoArgs
            Dim r = _view.HeaderBounds(column)
            If r.IsEmpty Then Return Nothing
            Return New DevExpress.XtraGrid.Drawing.GridColumnInfoArgs With {.Bounds = r}
        End Function
    End Class

End Namespace
