' Stand-in for the DevExpress namespace DevExpress.XtraReports: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraReports

    ''' <summary>What a print tool takes: a report.</summary>
    Public Interface IReport
    End Interface

    Public Enum ScriptLanguage
        [CSharp]
        [VisualBasic]
    End Enum

End Namespace
