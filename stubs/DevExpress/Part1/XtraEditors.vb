' Stand-in for the DevExpress namespace DevExpress.XtraEditors: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraEditors

    Public Enum Alignment
        [Near]
    End Enum

    Public Class BarCodeControl
    End Class

    Public Class CalcEdit
    End Class

    Public Class CheckButton
    End Class

    Public Class CheckEdit
    End Class

    Public Class CheckedListBoxControl
    End Class

    Public Class ColorEdit
    End Class

    Public Class ComboBoxEdit
    End Class

    Public Class DateEdit
    End Class

    Public Class DropDownButton
    End Class

    Public Enum ExpressionEditorMode
        [AutoComplete]
    End Enum

    Public Class GridLookUpEdit
    End Class

    Public Class GroupControl
    End Class

    Public Enum HotTrackSelectMode
        [SelectItemOnHotTrackEx]
    End Enum

    Public Class HyperLinkEdit
    End Class

    Public Class ImageComboBoxEdit
    End Class

    Public Enum ImageLocation
        [MiddleCenter]
        [MiddleLeft]
        [TopCenter]
    End Enum

    Public Enum LabelAutoSizeMode
        [None]
        [Vertical]
        [Horizontal]
    End Enum

    Public Class LabelControl
    End Class

    Public Class ListBoxControl
    End Class

    Public Class LookUpEdit
    End Class

    Public Class MRUEdit
    End Class

    Public Class MemoEdit
    End Class

    Public Class MemoExEdit
    End Class

    Public Enum NavigatorButtonsTextLocation
        [Center]
    End Enum

    Public Class PanelControl
    End Class

    Public Class PictureEdit
    End Class

    Public Enum PopupFilterMode
        [StartsWith]
    End Enum

    Public Enum PopupWidthMode
        [ContentWidth]
    End Enum

    Public Class ProgressBarControl
    End Class

    Public Class RadioGroup
    End Class

    Public Class SeparatorControl
    End Class

    Public Class SimpleButton
    End Class

    Public Class SpinEdit
    End Class

    Public Class SplitContainerControl
    End Class

    Public Class TextEdit
    End Class

    Public Class TimeEdit
    End Class

    Public Class ToggleSwitch
    End Class

    Public Class TrackBarControl
    End Class

    Public Class XtraForm
    End Class

    Public Class XtraScrollableControl
    End Class

    Public Class XtraUserControl
    End Class

End Namespace
