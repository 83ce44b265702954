' Stand-in for the DevExpress namespace DevExpress.XtraTreeList: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraTreeList

    Public Class BeforeCollapseEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomDrawNodeCellEventArgs
        Inherits EventArgs
    End Class

    Public Enum DrawFocusRectStyle
        [None]
    End Enum

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class GetSelectImageEventArgs
        Inherits EventArgs
    End Class

    Public Class TreeList
    End Class

End Namespace
