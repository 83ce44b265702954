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

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs

        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        ''' <summary>
        ''' OldValue can be read only inside this assembly here, unlike DevExpress, where OldValue
        ''' is a public property of the event arguments.
        ''' </summary>
        Friend ReadOnly OldValue As Object
        Public ReadOnly Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Enum CheckStyles
        [Standard]
        [Radio]
        [UserDefined]
    End Enum

    Public Class CheckedListBoxItem
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState
        Public Property Enabled As Boolean = True

        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(Description), If(Value Is Nothing, "", Value.ToString()), Description)
        End Function
    End Class

    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    ' A button of a button editor; the stand-in editors do not draw their buttons.
    Public Class EditorButton
        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As DevExpress.Utils.KeyShortcut,
                       appearance As DevExpress.Utils.AppearanceObject, appearanceHovered As DevExpress.Utils.AppearanceObject,
                       appearancePressed As DevExpress.Utils.AppearanceObject, appearanceDisabled As DevExpress.Utils.AppearanceObject,
                       toolTip As String, tag As Object, superTip As DevExpress.Utils.SuperToolTip, enableImageTransparency As Boolean)
            ' Only kind, caption and toolTip are kept. Width, enabled, visible, isLeft, image,
            ' shortcut, the appearances, tag, superTip and the rest are dropped, whereas
            ' DevExpress stores each of them on the button.
            Me.Kind = kind
            Me.Caption = caption
            Me.ToolTip = toolTip
        End Sub

        Public Property Kind As ButtonPredefines
        Friend Caption As String
        Friend ToolTip As String

        ' The text that names the button where it is offered in a menu.
        Friend Function MenuText() As String
            If Not String.IsNullOrEmpty(Caption) Then Return Caption
            If Not String.IsNullOrEmpty(ToolTip) Then Return ToolTip
            Return Kind.ToString()
        End Function
    End Class

    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub

        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType, formatString As String,
                       visible As Boolean, alignment As DevExpress.Utils.HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width)
            ' The visible and sortOrder arguments are dropped here, whereas DevExpress keeps them
            ' on the column.
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Alignment = alignment
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType, formatString As String,
                       visible As Boolean, alignment As DevExpress.Utils.HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder,
                       allowSort As DevExpress.Utils.DefaultBoolean)
            ' allowSort is ignored in this stub, whereas DevExpress applies it to the column.
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment, sortOrder)
        End Sub

        ''' <summary>
        ''' FieldName and Caption are read-only and visible only inside this assembly here, unlike
        ''' DevExpress, where both are public settable properties.
        ''' </summary>
        Friend ReadOnly FieldName As String
        Friend ReadOnly Caption As String
        Public Property Width As Integer
        Public Property Alignment As DevExpress.Utils.HorzAlignment
        Public Property FormatString As String
        Public Property FormatType As DevExpress.Utils.FormatType
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

    Public Class OpenLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As Object)
            EditValue = link
        End Sub

        ''' <summary>
        ''' EditValue and Handled are visible only inside this assembly here, unlike DevExpress,
        ''' where a handler can read both and set Handled publicly.
        ''' </summary>
        Friend ReadOnly EditValue As Object
        Friend Handled As Boolean
    End Class

    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)

    Public Enum PictureSizeMode
        [Clip]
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
        Private _description As String
        Private _enabled As Boolean = True
        Friend Changed As Action

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            _description = description
        End Sub

        Friend ReadOnly Value As Object

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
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

        Public Sub New(isSpinUp As Boolean)
            Me.IsSpinUp = isSpinUp
        End Sub

        Public ReadOnly Property IsSpinUp As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SpinEventHandler(sender As Object, e As SpinEventArgs)

    Public Enum TextEditStyles
        [Standard]
        [DisableTextEditor]
        [HideTextEditor]
    End Enum

End Namespace
