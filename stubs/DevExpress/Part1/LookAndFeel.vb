' Stand-in for the DevExpress namespace DevExpress.LookAndFeel: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.LookAndFeel

    Public Class DXSkinColors
    End Class

    Public Class DefaultLookAndFeel
    End Class

    Public Enum LookAndFeelStyle
        [Skin]
        [Office2003]
        [Flat]
    End Enum

End Namespace
