' Stand-in for the DevExpress namespace DevExpress.XtraBars.Ribbon: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraBars.Ribbon

    Public Class ApplicationMenu
    End Class

    Public Class RibbonBarManager
    End Class

    Public Class RibbonControl
    End Class

    Public Class RibbonForm
    End Class

    Public Class RibbonPage
    End Class

    Public Class RibbonPageGroup
    End Class

    Public Enum RibbonPageGroupState
        [Expanded]
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Hidden]
    End Enum

    Public Class RibbonStatusBar
    End Class

    Public Enum ShowPageHeadersMode
        [Show]
    End Enum

End Namespace
