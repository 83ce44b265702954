' Stand-in for the DevExpress namespace DevExpress.XtraBars: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraBars

    Public Class Bar
    End Class

    Public Class BarAndDockingController
    End Class

    Public Class BarButtonItem
    End Class

    Public Class BarCheckItem
    End Class

    Public Class BarDockControl
    End Class

    Public Enum BarDockStyle
        [Top]
    End Enum

    Public Class BarEditItem
    End Class

    Public Class BarItem
    End Class

    Public Class BarItemLink
    End Class

    Public Enum BarItemLinkAlignment
        [Right]
    End Enum

    Public Enum BarItemPaintStyle
        [Standard]
    End Enum

    Public Enum BarItemVisibility
        [Never]
        [Always]
    End Enum

    Public Enum BarLinkUserDefines
        [PaintStyle]
    End Enum

    Public Class BarManager
    End Class

    Public Class BarManagerCategory
    End Class

    Public Class BarShortcut
    End Class

    Public Class BarStaticItem
    End Class

    Public Class BarSubItem
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class LinkPersistInfo
    End Class

    Public Class PopupMenu
    End Class

End Namespace
