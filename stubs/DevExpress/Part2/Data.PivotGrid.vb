' Stand-in for the DevExpress namespace DevExpress.Data.PivotGrid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Data.PivotGrid

    Public Enum PivotSummaryType
        [Sum]
        [Custom]
        [Max]
        [Count]
    End Enum

End Namespace
