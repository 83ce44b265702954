' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Base: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
    End Class

    Public Class CellToolTipInfo
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class ColumnView
    End Class

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomDrawObjectEventArgs
        Inherits EventArgs
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
    End Class

    Public Class RowObjectCustomDrawEventArgs
        Inherits EventArgs
    End Class

    Public Enum ScrollVisibility
        [Always]
        [Auto]
    End Enum

    Public Enum ShowButtonModeEnum
        [ShowAlways]
    End Enum

    Public Enum ShowFilterPanelMode
        [Never]
    End Enum

End Namespace
