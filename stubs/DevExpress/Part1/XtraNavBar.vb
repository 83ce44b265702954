' Stand-in for the DevExpress namespace DevExpress.XtraNavBar: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraNavBar

    Public Class NavBarControl
    End Class

    Public Class NavBarGroup
    End Class

    Public Enum NavBarGroupStyle
        [LargeIconsText]
    End Enum

    Public Class NavBarItem
    End Class

    Public Class NavBarItemLink
    End Class

End Namespace
