' Stand-in for the DevExpress namespace DevExpress.Utils: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [False]
        [True]
    End Enum

    Public Enum FormatType
        [Numeric]
        [DateTime]
        [Custom]
        [None]
    End Enum

    Public Enum HorzAlignment
        [Far]
        [Center]
        [Near]
        [Default]
    End Enum

    Public Class ImageCollection
    End Class

    Public Class ImageCollectionStreamer
    End Class

    Public Class KeyShortcut
    End Class

    Public Enum Locations
        [Top]
        [Left]
        [Right]
        [Bottom]
    End Enum

    Public Class PointFloat
    End Class

    Public Class SerializableAppearanceObject
    End Class

    Public Class SuperToolTip
    End Class

    Public Class ToolTipControlInfo
    End Class

    Public Class ToolTipController
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs
    End Class

    Public Class ToolTipControllerShowEventArgs
        Inherits EventArgs
    End Class

    Public Class ToolTipItem
    End Class

    Public Class ToolTipLocation
    End Class

    Public Class ToolTipSeparatorItem
    End Class

    Public Enum ToolTipStyle
        [Windows7]
    End Enum

    Public Class ToolTipTitleItem
    End Class

    Public Enum ToolTipType
        [SuperTip]
    End Enum

    Public Enum VertAlignment
        [Top]
        [Center]
        [Bottom]
    End Enum

    Public Enum WordWrap
        [NoWrap]
        [Wrap]
    End Enum

End Namespace
