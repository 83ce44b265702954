' Stand-in for the DevExpress namespace DevExpress.XtraLayout.Utils: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutType
        [Horizontal]
    End Enum

    Public Enum LayoutVisibility
        [Always]
        [Never]
    End Enum

    Public Class Padding
    End Class

End Namespace
