' Stand-in for the DevExpress namespace DevExpress.Utils: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils

    ''' <summary>
    ''' Unlike DevExpress, whose DefaultBoolean also has a Default member, this stub has only False
    ''' and True, so an unset property of this type, such as CloseOnClick, reads as False here.
    ''' </summary>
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

    ''' <summary>
    ''' DevExpress's VertAlignment also has a Default member, which this stub lacks; TextOptions
    ''' therefore starts at Center here.
    ''' </summary>
    Public Enum VertAlignment
        [Top]
        [Center]
        [Bottom]
    End Enum

    Public Enum WordWrap
        [NoWrap]
        [Wrap]
    End Enum

    Public Enum Locations
        [Top]
        [Left]
        [Right]
        [Bottom]
    End Enum

    ' Colours, font and text placement of a control part; the owner applies them when they change.
    Public Class AppearanceObject
        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Friend Event Changed As EventHandler

        Public Sub New()
            Options = New AppearanceOptions
            TextOptions = New TextOptions(Me)
        End Sub

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = value IsNot Nothing
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                Options.UseForeColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Options.UseBackColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        ''' <summary>
        ''' In this stub BackColor2 and BorderColor are only stored: ApplyTo puts neither on a
        ''' control, while DevExpress paints gradients and borders with them.
        ''' </summary>
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' Puts the set font and colours on a control.
        Friend Sub ApplyTo(c As Control)
            If _font IsNot Nothing AndAlso Options.UseFont Then c.Font = _font
            If Not _foreColor.IsEmpty AndAlso Options.UseForeColor Then c.ForeColor = _foreColor
            If Not _backColor.IsEmpty AndAlso Options.UseBackColor Then
                Try
                    c.BackColor = _backColor
                Catch ex As ArgumentException
                    ' A control that cannot be see-through keeps its own colour.
                End Try
            End If
        End Sub

        Friend Function ContentAlignment() As System.Drawing.ContentAlignment
            Dim h = TextOptions.HAlignment, v = TextOptions.VAlignment
            If v = VertAlignment.Top Then
                Return If(h = HorzAlignment.Far, Drawing.ContentAlignment.TopRight, If(h = HorzAlignment.Center, Drawing.ContentAlignment.TopCenter, Drawing.ContentAlignment.TopLeft))
            ElseIf v = VertAlignment.Bottom Then
                Return If(h = HorzAlignment.Far, Drawing.ContentAlignment.BottomRight, If(h = HorzAlignment.Center, Drawing.ContentAlignment.BottomCenter, Drawing.ContentAlignment.BottomLeft))
            End If
            Return If(h = HorzAlignment.Far, Drawing.ContentAlignment.MiddleRight, If(h = HorzAlignment.Center, Drawing.ContentAlignment.MiddleCenter, Drawing.ContentAlignment.MiddleLeft))
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _h As HorzAlignment = HorzAlignment.Default
        Private _v As VertAlignment = VertAlignment.Center

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ' How a value is turned into text: FormatString applied through String.Format or ToString.
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Friend Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(FormatString) OrElse FormatType = FormatType.None Then Return value.ToString()
            Try
                If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                Dim f = TryCast(value, IFormattable)
                If f IsNot Nothing Then Return f.ToString(FormatString, Nothing)
            Catch ex As FormatException
            End Try
            Return value.ToString()
        End Function
    End Class

    Public Class PointFloat
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub

        Friend ReadOnly X As Single
        Friend ReadOnly Y As Single
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Friend ReadOnly Key As Keys
    End Class

    ' Images by index, with the names the designer gives them.
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As New ImageCollectionImages
        Public Property ImageSize As Size
        ''' <summary>
        ''' This stub only stores the streamer, which is an empty class here, and the empty
        ''' BeginInit and EndInit read nothing from it, so the images that DevExpress fills in from
        ''' a form's resource stream never reach Images.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer

        Public Sub InsertGalleryImage(name As String, path As String, image As Image, index As Integer)
            If image Is Nothing Then Return
            Images.Insert(index, name, image)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ImageCollectionImages
        Private ReadOnly _images As New List(Of Image)
        Private ReadOnly _names As New Dictionary(Of Integer, String)

        ' Names an image; the name is kept for the index even while the image is not (yet) there.
        Public Sub SetKeyName(index As Integer, name As String)
            _names(index) = name
        End Sub

        Friend Sub Insert(index As Integer, name As String, image As Image)
            index = Math.Max(0, Math.Min(index, _images.Count))
            _images.Insert(index, image)
            _names(index) = name
        End Sub
    End Class

    ' The serialized image list of an ImageCollection in a form's resources.
    <Serializable>
    Public Class ImageCollectionStreamer
    End Class

    Public Enum ToolTipStyle
        [Windows7]
    End Enum

    Public Enum ToolTipType
        [SuperTip]
    End Enum

    Public Enum ToolTipLocation
        [Default]
    End Enum

    ' Shows tool tips of the controls it is given, like a Windows Forms ToolTip.
    Public Class ToolTipController
        Inherits Component

        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler
        Public Event BeforeShow As ToolTipControllerBeforeShowEventHandler

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Private ReadOnly _tip As New ToolTip()
        Private ReadOnly _attached As New List(Of Control)

        ' Shows the tips of a control that uses this controller: the handlers of GetActiveObjectInfo say what the
        ' mouse is over, BeforeShow may change the text; a control's own ToolTip text is shown otherwise.
        Friend Sub Attach(c As Control)
            If _attached.Contains(c) Then Return
            _attached.Add(c)
            Dim last As Object = Nothing
            AddHandler c.MouseMove, Sub(s, e)
                                        Dim a As New ToolTipControllerGetActiveObjectInfoEventArgs(c, e.Location)
                                        RaiseEvent GetActiveObjectInfo(Me, a)
                                        If a.Info Is Nothing Then
                                            If last IsNot Nothing Then _tip.SetToolTip(c, Nothing) : last = Nothing
                                            Return
                                        End If
                                        If Equals(a.Info.Object, last) Then Return
                                        last = a.Info.Object
                                        Dim b As New ToolTipControllerShowEventArgs(a.Info.Object, a.Info.Text)
                                        RaiseEvent BeforeShow(Me, b)
                                        _tip.AutoPopDelay = AutoPopDelay
                                        _tip.InitialDelay = InitialDelay
                                        _tip.SetToolTip(c, If(b.SuperTip IsNot Nothing, b.SuperTip.Text(), b.ToolTip))
                                    End Sub
        End Sub

        ''' <summary>
        ''' Among these settings, this stub reads only AutoPopDelay and InitialDelay, each time
        ''' Attach shows a tip. Rounded, AllowHtmlText, ToolTipType, ToolTipStyle, CloseOnClick and
        ''' ToolTipLocation are only stored, while DevExpress uses them to shape and place its tips.
        ''' </summary>
        Public Property Rounded As Boolean
        Public Property AutoPopDelay As Integer = 5000
        Public Property AllowHtmlText As Boolean
        Public Property InitialDelay As Integer = 500
        Public Property ToolTipType As ToolTipType
        Public Property ToolTipStyle As ToolTipStyle
        Public Property CloseOnClick As DefaultBoolean
        Public Property ToolTipLocation As ToolTipLocation
    End Class

    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs)
    Public Delegate Sub ToolTipControllerBeforeShowEventHandler(sender As Object, e As ToolTipControllerShowEventArgs)

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs

        Public Sub New(control As Control, position As Point)
            SelectedControl = control
            ControlMousePosition = position
        End Sub

        Public ReadOnly Property ControlMousePosition As Point
        Public ReadOnly Property SelectedControl As Control
        Public Property Info As ToolTipControlInfo
    End Class

    Public Class ToolTipControllerShowEventArgs
        Inherits EventArgs

        Public Sub New(selectedObject As Object, toolTip As String)
            Me.SelectedObject = selectedObject
            Me.ToolTip = toolTip
        End Sub

        ''' <summary>
        ''' In this stub AutoHide is only stored: the tip that Attach shows ignores it.
        ''' </summary>
        Public Property AutoHide As Boolean = True
        Public ReadOnly Property SelectedObject As Object
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ToolTip As String
    End Class

    Public Class ToolTipControlInfo
        Public Sub New([object] As Object, text As String)
            Me.Object = [object]
            Me.Text = text
        End Sub

        Friend ReadOnly [Object] As Object
        Friend ReadOnly Text As String
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)
        ''' <summary>
        ''' In this stub AllowHtmlText and MaxWidth are only stored, and Text joins the items as
        ''' plain lines, where DevExpress draws the title, items and separators as laid-out parts.
        ''' </summary>
        Public Property AllowHtmlText As DefaultBoolean
        Public Property MaxWidth As Integer

        ' The text of the tip's items, one a line.
        Friend Function Text() As String
            Return String.Join(vbCrLf, Items.Where(Function(i) i.Text <> "").Select(Function(i) i.Text))
        End Function
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    ' One Windows Forms ToolTip for the tips that editors and buttons are given.
    Friend NotInheritable Class ToolTips
        Private Shared _tip As ToolTip

        Friend Shared Sub [Set](c As Control, text As String)
            If _tip Is Nothing Then _tip = New ToolTip()
            _tip.SetToolTip(c, text)
        End Sub
    End Class

End Namespace
