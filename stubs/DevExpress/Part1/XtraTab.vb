' Stand-in for the DevExpress namespace DevExpress.XtraTab: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraTab

    Public Enum TabButtonShowMode
        [Always]
    End Enum

    Public Enum TabHeaderLocation
        [Left]
    End Enum

    Public Enum TabOrientation
        [Horizontal]
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class XtraTabControl
    End Class

    Public Class XtraTabPage
    End Class

End Namespace
