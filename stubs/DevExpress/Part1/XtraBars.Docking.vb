' Stand-in for the DevExpress namespace DevExpress.XtraBars.Docking: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraBars.Docking

    Public Class ControlContainer
    End Class

    Public Class DockManager
    End Class

    Public Class DockPanel
    End Class

    Public Class DockPanelCancelEventArgs
        Inherits EventArgs
    End Class

    Public Enum DockVisibility
        [Visible]
        [Hidden]
        [AutoHide]
    End Enum

    Public Enum DockingStyle
        [Right]
        [Bottom]
        [Left]
        [Top]
    End Enum

End Namespace
