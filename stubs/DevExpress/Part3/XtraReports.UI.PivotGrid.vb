' Stand-in for the DevExpress namespace DevExpress.XtraReports.UI.PivotGrid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraReports.UI.PivotGrid

    Public Class XRPivotGridField
    End Class

End Namespace
