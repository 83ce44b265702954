' Stand-in for the DevExpress namespace DevExpress.Spreadsheet.Export: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Spreadsheet.Export

    Public Class CellValueConversionErrorEventArgs
        Inherits EventArgs
    End Class

    Public Class DataTableExporter
    End Class

    Public Enum DataTableExporterAction
        [Continue]
        [SkipRow]
    End Enum

End Namespace
