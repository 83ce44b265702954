' Stand-in for the DevExpress namespace DevExpress.XtraLayout: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraLayout

    Public Class BaseLayoutItem
    End Class

    Public Class EmptySpaceItem
    End Class

    Public Class LayoutControl
    End Class

    Public Class LayoutControlGroup
    End Class

    Public Class LayoutControlItem
    End Class

    Public Class LayoutGroup
    End Class

    Public Class SimpleSeparator
    End Class

    Public Enum SizeConstraintsType
        [Custom]
        [SupportHorzAlignment]
    End Enum

    Public Class SplitterItem
    End Class

    Public Class TabbedControlGroup
    End Class

    Public Enum TextAlignModeItem
        [CustomSize]
    End Enum

End Namespace
