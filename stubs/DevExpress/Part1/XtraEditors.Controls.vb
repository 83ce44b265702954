' Stand-in for the DevExpress namespace DevExpress.XtraEditors.Controls: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraEditors.Controls

    Public Enum BestFitMode
        [BestFitResizePopup]
    End Enum

    Public Enum BorderStyles
        [NoBorder]
        [Simple]
        [Default]
        [Flat]
        [Style3D]
        [Office2003]
        [HotFlat]
    End Enum

    Public Enum ButtonPredefines
        [Combo]
        [Delete]
        [Clear]
        [Glyph]
        [Ellipsis]
        [Down]
        [Close]
        [DropDown]
        [Default]
        [OutlookDropDown]
    End Enum

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
    End Class

    Public Class ChangingEventArgs
        Inherits EventArgs
    End Class

    Public Enum CheckStyles
        [Radio]
        [UserDefined]
    End Enum

    Public Class CheckedListBoxItem
    End Class

    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    Public Class EditorButton
    End Class

    Public Class ImageComboBoxItem
    End Class

    Public Class LookUpColumnInfo
    End Class

    Public Class OpenLinkEventArgs
        Inherits EventArgs
    End Class

    Public Enum PictureSizeMode
        [Squeeze]
        [Zoom]
        [StretchVertical]
    End Enum

    Public Enum PopupBorderStyles
        [Default]
        [Flat]
    End Enum

    Public Enum ProgressViewStyle
        [Solid]
    End Enum

    Public Class RadioGroupItem
    End Class

    Public Enum ResizeMode
        [LiveResize]
        [FrameResize]
        [LiveUpdate]
    End Enum

    Public Enum SearchMode
        [AutoComplete]
        [OnlyInPopup]
        [OnEachKeyPress]
        [AutoFilter]
    End Enum

    Public Enum ShowDropDown
        [Never]
    End Enum

    Public Class SpinEventArgs
        Inherits EventArgs
    End Class

    Public Enum TextEditStyles
        [Standard]
        [DisableTextEditor]
        [HideTextEditor]
    End Enum

End Namespace
