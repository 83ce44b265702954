' Stand-in for the DevExpress namespace DevExpress.XtraPivotGrid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPivotGrid

    Public Class EditValueChangedEventArgs
        Inherits EventArgs
    End Class

    Public Enum ExcelFilterNumericValuesTabFilterType
        [range]
    End Enum

    Public Enum PivotArea
        [RowArea]
        [ColumnArea]
        [DataArea]
        [FilterArea]
    End Enum

    Public Class PivotCustomDrawCellEventArgs
        Inherits EventArgs
    End Class

    Public Class PivotCustomDrawFieldValueEventArgs
        Inherits EventArgs
    End Class

    Public Class PivotFieldDisplayTextEventArgs
        Inherits EventArgs
    End Class

    Public Class PivotFieldImageIndexEventArgs
        Inherits EventArgs
    End Class

    Public Enum PivotGridAllowedAreas
        [RowArea]
        [DataArea]
        [ColumnArea]
    End Enum

    Public Class PivotGridControl
    End Class

    Public Class PivotGridField
    End Class

    Public Enum PivotGridValueType
        [Value]
    End Enum

    Public Enum PivotSortOrder
        [Descending]
    End Enum

End Namespace
