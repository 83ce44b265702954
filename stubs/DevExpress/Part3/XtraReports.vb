' Stand-in for the DevExpress namespace DevExpress.XtraReports: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraReports

    Public Class IReport
    End Class

    Public Enum ScriptLanguage
        [VisualBasic]
    End Enum

End Namespace
