' Stand-in for the DevExpress namespace DevExpress.XtraReports.UI.PivotGrid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraReports.UI.PivotGrid

    Public Class XRPivotGridField
        Inherits Component
        Public Property Name As String
        Public Property FieldName As String
        Public Property AreaIndex As Integer
        Public Property Area As DevExpress.XtraPivotGrid.PivotArea
        Public Property AllowedAreas As DevExpress.XtraPivotGrid.PivotGridAllowedAreas
    End Class

End Namespace
