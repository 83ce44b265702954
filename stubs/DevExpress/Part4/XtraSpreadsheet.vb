' Stand-in for the DevExpress namespace DevExpress.XtraSpreadsheet: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraSpreadsheet

    Public Enum ClipboardPasteFormat
        [PlainText]
    End Enum

    Public Class SpreadsheetControl
    End Class

End Namespace
