' Stand-in for the DevExpress namespace DevExpress.Spreadsheet: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Spreadsheet

    Public Class CellRange
    End Class

    Public Class CellValueType
    End Class

    Public Class DataTableExporterExtensions
    End Class

    Public Enum DocumentFormat
        [Xlsx]
        [Xls]
        [Csv]
    End Enum

    Public Class Worksheet
    End Class

End Namespace
