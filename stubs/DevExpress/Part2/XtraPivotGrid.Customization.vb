' Stand-in for the DevExpress namespace DevExpress.XtraPivotGrid.Customization: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPivotGrid.Customization

    Public Enum CustomizationFormLayout
        [StackedSideBySide]
    End Enum

    Public Enum CustomizationFormStyle
        [Excel2007]
    End Enum

End Namespace
