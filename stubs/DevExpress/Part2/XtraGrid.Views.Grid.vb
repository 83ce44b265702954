' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Grid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DetailMode
        [Embedded]
    End Enum

    Public Enum DrawFocusRectStyle
        [RowFocus]
        [CellFocus]
        [Default]
        [RowFullFocus]
        [None]
    End Enum

    Public Enum GridMultiSelectMode
        [CheckBoxRowSelect]
        [RowSelect]
        [CellSelect]
    End Enum

    Public Class GridView
    End Class

    Public Enum GroupFooterShowMode
        [VisibleAlways]
        [Hidden]
    End Enum

    Public Class InitNewRowEventArgs
        Inherits EventArgs
    End Class

    Public Enum NewItemRowPosition
        [Bottom]
    End Enum

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
    End Class

    Public Class RowClickEventArgs
        Inherits EventArgs
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs
    End Class

End Namespace
