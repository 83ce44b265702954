' Stand-in for the DevExpress namespace DevExpress.XtraNavBar.ViewInfo: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraNavBar.ViewInfo

    Public Class StandardSkinNavigationPaneViewInfoRegistrator
    End Class

End Namespace
