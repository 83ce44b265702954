' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Columns: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Columns

    Public Enum AutoFilterCondition
        [BeginsWith]
        [Contains]
        [Like]
        [EndsWith]
        [Between]
    End Enum

    Public Enum FilterPopupMode
        [CheckedList]
        [DateSmart]
        [DateAlt]
        [Date]
        [Excel]
        [List]
    End Enum

    Public Enum FixedStyle
        [Left]
    End Enum

    Public Class GridColumn
    End Class

    Public Class GridColumnCollection
    End Class

    Public Class GridColumnSortInfo
    End Class

    Public Class GridColumnSortInfoCollection
    End Class

End Namespace
