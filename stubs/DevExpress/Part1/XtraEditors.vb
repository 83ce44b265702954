' Stand-in for the DevExpress namespace DevExpress.XtraEditors: only the types and members that LineWin uses, on Windows Forms.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum Alignment
        [Center]
        [Near]
    End Enum

    Public Enum ExpressionEditorMode
        [AutoComplete]
    End Enum

    Public Enum HotTrackSelectMode
        [SelectItemOnHotTrackEx]
    End Enum

    Public Enum ImageLocation
        [MiddleCenter]
        [MiddleLeft]
        [TopCenter]
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        [None]
        [Vertical]
        [Horizontal]
    End Enum

    Public Enum NavigatorButtonsTextLocation
        [Center]
    End Enum

    Public Enum PopupFilterMode
        [StartsWith]
    End Enum

    Public Enum PopupWidthMode
        [ContentWidth]
    End Enum

    ' Key handling shared by the editors.
    Friend NotInheritable Class EditorKeys
        ' Enter moves the focus to the next control when the editor asks for it.
        Friend Shared Sub MoveNextOnEnter(c As Control, enterMoveNextControl As Boolean, e As KeyEventArgs)
            If e.Handled OrElse Not enterMoveNextControl OrElse e.KeyCode <> Keys.Enter OrElse e.Modifiers <> Keys.None Then Return
            Dim f = c.FindForm()
            If f Is Nothing Then Return
            f.SelectNextControl(c, True, True, True, True)
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        Friend Shared Function Align(h As HorzAlignment) As HorizontalAlignment
            Select Case h
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
            End Select
            Return HorizontalAlignment.Left
        End Function

        Friend Shared Function Border(b As BorderStyles) As BorderStyle
            Select Case b
                Case BorderStyles.NoBorder : Return BorderStyle.None
                Case BorderStyles.Simple, BorderStyles.Flat, BorderStyles.HotFlat : Return BorderStyle.FixedSingle
            End Select
            Return BorderStyle.Fixed3D
        End Function
    End Class

    ' ---------------------------------------------------------------- forms and containers

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            IconOptions = New FormIconOptions(Me)
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property IconOptions As FormIconOptions
        ''' <summary>
        ''' The look and feel object is stored but never read, so the form is drawn by Windows Forms
        ''' itself. DevExpress XtraForm, by contrast, paints its title bar and background with the
        ''' chosen skin.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Appearance As AppearanceObject

        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
    End Class

    Public Class FormIconOptions
        Private ReadOnly _form As Form
        Private _image As Image

        Friend Sub New(form As Form)
            _form = form
        End Sub

        Public Property ShowIcon As Boolean
            Get
                Return _form.ShowIcon
            End Get
            Set(value As Boolean)
                _form.ShowIcon = value
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return _form.Icon
            End Get
            Set(value As Icon)
                _form.Icon = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Dim b = TryCast(value, Bitmap)
                If b IsNot Nothing Then _form.Icon = Icon.FromHandle(b.GetHicon())
            End Set
        End Property
    End Class

    Public Class XtraUserControl
        Inherits UserControl
    End Class

    Public Class XtraScrollableControl
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property AllowTouchScroll As Boolean
        ''' <summary>
        ''' Both properties are only stored here, so the mouse wheel raises no Scroll event. In
        ''' DevExpress, FireScrollEventOnMouseWheel = True makes the control raise one.
        ''' </summary>
        Public Property FireScrollEventOnMouseWheel As Boolean
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private _showCaption As Boolean = True
        Private _caption As String = ""

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New GroupCaptionImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                MyBase.Text = If(_showCaption, value, "")
            End Set
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                MyBase.Text = If(value, _caption, "")
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupCaptionImageOptions
        Public Property Image As Image
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _border As BorderStyles = BorderStyles.Default

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public Property AllowTouchScroll As Boolean
        Public Property FireScrollEventOnMouseWheel As Boolean

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.Default, Windows.Forms.BorderStyle.FixedSingle, EditorKeys.Border(value))
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Two panels side by side (Horizontal) or one above the other, with a splitter between them.
    Public Class SplitContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _splitter As New Splitter
        Private _horizontal As Boolean = True
        Private _border As BorderStyles = BorderStyles.Default

        Public Event SplitterMoved As EventHandler

        Public Sub New()
            Panel1 = New SplitGroupPanel(Me, True)
            Panel2 = New SplitGroupPanel(Me, False)
            Panel2.Dock = DockStyle.Fill
            Controls.Add(Panel2)
            Controls.Add(_splitter)
            Controls.Add(Panel1)
            Arrange()
            AddHandler _splitter.SplitterMoved, Sub(s, e) RaiseEvent SplitterMoved(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Panel1 As SplitGroupPanel
        Public ReadOnly Property Panel2 As SplitGroupPanel
        Public Property ScrollBarSmallChange As Integer

        Public Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
            Set(value As Boolean)
                Dim pos = SplitterPosition
                _horizontal = value
                Arrange()
                SplitterPosition = pos
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(_horizontal, Panel1.Width, Panel1.Height)
            End Get
            Set(value As Integer)
                If _horizontal Then Panel1.Width = value Else Panel1.Height = value
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.Default, Windows.Forms.BorderStyle.None, EditorKeys.Border(value))
            End Set
        End Property

        Private Sub Arrange()
            Panel1.Dock = If(_horizontal, DockStyle.Left, DockStyle.Top)
            _splitter.Dock = Panel1.Dock
        End Sub

        Friend Sub SetMinSize(first As Boolean, value As Integer)
            If first Then _splitter.MinSize = value Else _splitter.MinExtra = value
        End Sub

        ' While the designer builds the panels they are still small (their docking waits for the form's layout), so
        ' controls anchored right or bottom would keep distances measured from that size; at EndInit the panels take
        ' the sizes that the designer's Size and SplitterPosition give them and the controls their designer bounds again.
        Private _initializing As Boolean
        Private ReadOnly _designBounds As New Dictionary(Of Control, Rectangle)
        Friend Arranging As Boolean

        Friend Sub PanelControlAdded(c As Control)
            If Not _initializing Then Return
            _designBounds(c) = c.Bounds
            AddHandler c.LocationChanged, AddressOf ChildBoundsSet
            AddHandler c.SizeChanged, AddressOf ChildBoundsSet
        End Sub

        Private Sub ChildBoundsSet(sender As Object, e As EventArgs)
            If _initializing AndAlso Not Arranging Then _designBounds(CType(sender, Control)) = CType(sender, Control).Bounds
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Dim w = ClientSize.Width, h = ClientSize.Height, pos = SplitterPosition
            If _horizontal Then
                Panel1.Size = New Size(pos, h)
                Panel2.Size = New Size(Math.Max(0, w - pos - _splitter.Width), h)
            Else
                Panel1.Size = New Size(w, pos)
                Panel2.Size = New Size(w, Math.Max(0, h - pos - _splitter.Height))
            End If
            For Each kv In _designBounds
                RemoveHandler kv.Key.LocationChanged, AddressOf ChildBoundsSet
                RemoveHandler kv.Key.SizeChanged, AddressOf ChildBoundsSet
                kv.Key.Bounds = kv.Value
            Next
            _designBounds.Clear()
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _owner As SplitContainerControl
        Private ReadOnly _first As Boolean
        Private _minSize As Integer

        Friend Sub New(owner As SplitContainerControl, first As Boolean)
            _owner = owner
            _first = first
        End Sub

        Public Property MinSize As Integer
            Get
                Return _minSize
            End Get
            Set(value As Integer)
                _minSize = value
                _owner.SetMinSize(_first, value)
            End Set
        End Property

        Public Property CaptionLocation As Locations
        Public Property ShowCaption As Boolean

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            _owner.PanelControlAdded(e.Control)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            _owner.Arranging = True
            Try
                MyBase.OnLayout(levent)
            Finally
                _owner.Arranging = False
            End Try
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize

        Public Property LineColor As Color = SystemColors.ControlDark
        Public Property LineAlignment As Alignment
        Public Property LineOrientation As Orientation

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = ClientRectangle
            r = New Rectangle(r.X + Padding.Left, r.Y + Padding.Top, r.Width - Padding.Horizontal, r.Height - Padding.Vertical)
            Using p As New Pen(LineColor)
                If LineOrientation = Orientation.Horizontal Then
                    Dim y = If(LineAlignment = Alignment.Near, r.Top, r.Top + r.Height \ 2)
                    e.Graphics.DrawLine(p, r.Left, y, r.Right, y)
                Else
                    Dim x = If(LineAlignment = Alignment.Near, r.Left, r.Left + r.Width \ 2)
                    e.Graphics.DrawLine(p, x, r.Top, x, r.Bottom)
                End If
            End Using
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' ---------------------------------------------------------------- labels and buttons

    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode
        Private _border As BorderStyles = BorderStyles.Default
        Private _toolTip As String

        Public Sub New()
            AutoSize = True
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public Property StyleController As Object
        Public Property ToolTipTitle As String
        Public Property LineColor As Color

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                ToolTips.Set(Me, value)
            End Set
        End Property

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.Default, Windows.Forms.BorderStyle.None, EditorKeys.Border(value))
            End Set
        End Property

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions Then TextAlign = Appearance.ContentAlignment()
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
            ImageOptions = New ButtonImageOptions(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property ImageOptions As ButtonImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property StyleController As Object

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Attach(Me)
            End Set
        End Property
        Private _toolTipController As ToolTipController

        Public Property SuperTip As SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As SuperToolTip)
                _superTip = value
                ' The super tip is reduced to the string its Text() gives and shown as an ordinary
                ' tooltip. DevExpress draws a super tip's title and items in a rich tooltip
                ' window.
                If value IsNot Nothing Then ToolTips.Set(Me, value.Text())
            End Set
        End Property
        Private _superTip As SuperToolTip

        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
            End Set
        End Property
    End Class

    Public Class ButtonImageOptions
        Private ReadOnly _button As ButtonBase
        Private _location As ImageLocation

        Friend Sub New(button As ButtonBase)
            _button = button
        End Sub

        Public Property Image As Image
            Get
                Return _button.Image
            End Get
            Set(value As Image)
                _button.Image = value
            End Set
        End Property

        Public Property Location As ImageLocation
            Get
                Return _location
            End Get
            Set(value As ImageLocation)
                _location = value
                Select Case value
                    Case ImageLocation.MiddleLeft
                        _button.ImageAlign = ContentAlignment.MiddleLeft
                        _button.TextImageRelation = TextImageRelation.ImageBeforeText
                    Case ImageLocation.TopCenter
                        _button.ImageAlign = ContentAlignment.TopCenter
                        _button.TextImageRelation = TextImageRelation.ImageAboveText
                    Case Else
                        _button.ImageAlign = ContentAlignment.MiddleCenter
                        _button.TextImageRelation = TextImageRelation.Overlay
                End Select
            End Set
        End Property
    End Class

    ' A button with an arrow part on its right: a click on the arrow (or Alt+Down) opens DropDownControl, a click elsewhere raises Click.
    Public Class DropDownButton
        Inherits SimpleButton

        Private Const ArrowWidth As Integer = 16

        Public Property DropDownControl As DevExpress.XtraBars.PopupMenu
        Public Property MenuManager As Object

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x = Width - ArrowWidth, y = Height \ 2 - 2
            Using b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                e.Graphics.FillPolygon(b, {New Point(x + 4, y), New Point(x + 11, y), New Point(x + 7, y + 4)})
            End Using
            Using p As New Pen(SystemColors.ControlDark)
                e.Graphics.DrawLine(p, x, 4, x, Height - 5)
            End Using
        End Sub

        Private _onArrow As Boolean

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _onArrow = e.Button = MouseButtons.Left AndAlso e.X >= Width - ArrowWidth
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Dim onArrow = _onArrow
            _onArrow = False
            If onArrow AndAlso DropDownControl IsNot Nothing Then
                ShowDropDown()
                Return
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Down AndAlso e.Alt AndAlso DropDownControl IsNot Nothing Then
                ShowDropDown()
                e.Handled = True
            End If
        End Sub

        Private Sub ShowDropDown()
            DropDownControl.ShowMenu(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class CheckButton
        Inherits CheckBox

        Private _groupIndex As Integer = -1

        Public Sub New()
            MyBase.Appearance = Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
            ImageOptions = New ButtonImageOptions(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property ImageOptions As ButtonImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Shadows Property ImageList As ImageCollection

        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
            End Set
        End Property

        ' Buttons of one group (GroupIndex other than -1) check one another off.
        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                AutoCheck = True
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso _groupIndex <> -1 AndAlso Parent IsNot Nothing Then
                For Each c In Parent.Controls.OfType(Of CheckButton)()
                    If c IsNot Me AndAlso c.GroupIndex = _groupIndex Then c.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ' ---------------------------------------------------------------- text editors

    ' A text box whose value (EditValue) is kept apart from the text that shows it.
    Public Class TextEdit
        Inherits TextBox
        Implements IPropertiesOwner

        Private ReadOnly _properties As RepositoryItemTextEdit
        Private _editValue As Object
        Private _oldEditValue As Object
        Private _syncing As Boolean
        Private _toolTip As String
        Private _superTip As SuperToolTip
        Private _backColor As Color = Color.Empty

        Public Event EditValueChanged As EventHandler
        Public Event Spin As SpinEventHandler

        Public Sub New()
            _properties = CreateProperties()
            _properties.Owner = Me
        End Sub

        Friend Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTipTitle As String

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Attach(Me)
            End Set
        End Property
        Private _toolTipController As ToolTipController

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                ToolTips.Set(Me, value)
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As SuperToolTip)
                _superTip = value
                If value IsNot Nothing Then ToolTips.Set(Me, value.Text())
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        <Browsable(False)>
        Public ReadOnly Property OldEditValue As Object
            Get
                Return _oldEditValue
            End Get
        End Property

        ' Takes a new value; shows it when it came from code, and tells the handlers when it differs.
        Friend Overridable Sub SetEditValue(value As Object, showIt As Boolean)
            Dim old = _editValue
            _editValue = value
            If showIt Then ShowValue()
            If Not RepositoryItemLookUpEditBase.SameValue(old, value) OrElse (old Is Nothing) <> (value Is Nothing) Then
                _oldEditValue = old
                OnEditValueChanged(EventArgs.Empty)
            End If
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ' Puts the text of the value in the box without reading it back.
        Friend Sub ShowValue()
            _syncing = True
            Try
                MyBase.Text = DisplayText(_editValue)
            Finally
                _syncing = False
            End Try
        End Sub

        Friend Overridable Function DisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then Return CStr(value)
            If Properties.DisplayFormat.FormatType <> FormatType.None AndAlso Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.Format(value)
            If Properties.Mask.MaskType = Mask.MaskType.Numeric AndAlso Properties.Mask.EditMask <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Return DirectCast(value, IFormattable).ToString(Properties.Mask.EditMask, CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ' The value that a typed text stands for.
        Friend Overridable Function ParseText(text As String) As Object
            Return text
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _syncing Then SetEditValue(ParseText(MyBase.Text), False)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso Not Multiline AndAlso e.Modifiers = Keys.None AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then
                Dim a As New SpinEventArgs(e.KeyCode = Keys.Up)
                RaiseEvent Spin(Me, a)
                If Not a.Handled AndAlso Not [ReadOnly] Then a.Handled = DoSpin(a.IsSpinUp)
                e.Handled = a.Handled
            End If
            EditorKeys.MoveNextOnEnter(Me, EnterMoveNextControl AndAlso Not (Multiline AndAlso AcceptsReturn), e)
        End Sub

        ' What Up and Down do when no handler took them.
        Friend Overridable Function DoSpin(up As Boolean) As Boolean
            Return False
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso NumericInput() AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
                Dim nf = CultureInfo.CurrentCulture.NumberFormat
                Dim s = e.KeyChar.ToString()
                If s <> nf.NumberDecimalSeparator AndAlso s <> nf.NegativeSign AndAlso s <> "." AndAlso s <> "," Then e.Handled = True
            End If
        End Sub

        Friend Overridable Function NumericInput() As Boolean
            Return Properties.Mask.MaskType = Mask.MaskType.Numeric
        End Function

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Dim f = Properties.AppearanceFocused
            If f.Options.UseBackColor AndAlso Not f.BackColor.IsEmpty AndAlso f.BackColor.A = 255 Then MyBase.BackColor = f.BackColor
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If Properties.AppearanceFocused.Options.UseBackColor Then ApplyBackColor()
            If _editValue IsNot Nothing AndAlso Not TypeOf _editValue Is String Then ShowValue()
            MyBase.OnLostFocus(e)
        End Sub

        ' A text box cannot be see-through: a transparent colour leaves it its own.
        Private Sub ApplyBackColor()
            Dim c = Properties.Appearance.BackColor
            If [ReadOnly] AndAlso Not Properties.AppearanceReadOnly.BackColor.IsEmpty Then c = Properties.AppearanceReadOnly.BackColor
            If c.IsEmpty OrElse c.A < 255 Then MyBase.ResetBackColor() Else MyBase.BackColor = c
        End Sub

        Friend Overridable Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            Dim p = Properties
            ' A MaxLength of zero or less becomes the TextBox limit of 32767 characters. In
            ' DevExpress, zero leaves the length unlimited.
            MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            CharacterCasing = p.CharacterCasing
            If p.PasswordChar <> Nothing Then PasswordChar = p.PasswordChar
            UseSystemPasswordChar = p.UseSystemPasswordChar
            [ReadOnly] = p.ReadOnly
            If p.Appearance.Font IsNot Nothing Then Font = p.Appearance.Font
            If Not p.Appearance.ForeColor.IsEmpty Then ForeColor = p.Appearance.ForeColor
            ApplyBackColor()
            ' Without UseTextOptions the box keeps the TextBox's left alignment, so CalcEdit and
            ' SpinEdit show their numbers on the left. DevExpress right-aligns these numeric
            ' editors by default.
            If p.Appearance.Options.UseTextOptions Then TextAlign = EditorKeys.Align(p.Appearance.TextOptions.HAlignment)
            If p.BorderStyle <> BorderStyles.Default Then BorderStyle = EditorKeys.Border(p.BorderStyle)
            If _editValue IsNot Nothing AndAlso Not TypeOf _editValue Is String Then ShowValue()
        End Sub
    End Class

    ' A text editor for numbers: EditValue is a Decimal.
    Public Class CalcEdit
        Inherits TextEdit

        ''' <summary>
        ''' No calculator pops up in this stub: the number can only be typed or set. DevExpress
        ''' CalcEdit opens a calculator from its drop-down button.
        ''' </summary>
        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemCalcEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Value As Decimal
            Get
                Return NumberOf(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Friend Shared Function NumberOf(value As Object) As Decimal
            If value Is Nothing OrElse IsDBNull(value) Then Return 0D
            Dim d As Decimal
            If TypeOf value Is String Then
                Return If(Decimal.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, d), d, 0D)
            End If
            Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim d As Decimal
            If Decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
            Return EditValue
        End Function

        Friend Overrides Function DisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim f = If(Properties.DisplayFormat.FormatString <> "", Properties.DisplayFormat.FormatString, Properties.Mask.EditMask)
            Dim d As Decimal
            If TypeOf value Is String Then
                If Not Decimal.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return CStr(value)
            Else
                d = NumberOf(value)
            End If
            Try
                If f.Contains("{") Then Return String.Format(f, d)
                If f <> "" Then Return d.ToString(f, CultureInfo.CurrentCulture)
            Catch ex As FormatException
            End Try
            Return d.ToString(CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function NumericInput() As Boolean
            Return True
        End Function
    End Class

    Public Class SpinEdit
        Inherits TextEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemSpinEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Value As Decimal
            Get
                Return CalcEdit.NumberOf(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        ' A typed number is kept as the arrows keep it: whole with IsFloatValue = False, within MinValue..MaxValue;
        ' the box shows the kept value when it loses the focus.
        Friend Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim d As Decimal
            If Decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return InRange(d)
            Return EditValue
        End Function

        Private Function InRange(v As Decimal) As Decimal
            If Not Properties.IsFloatValue Then v = Math.Round(v)
            If Properties.MaxValue > Properties.MinValue Then v = Math.Min(Math.Max(v, Properties.MinValue), Properties.MaxValue)
            Return v
        End Function

        ' With IsFloatValue = False the box takes no decimal separator.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim s = e.KeyChar.ToString()
            If Not Properties.IsFloatValue AndAlso (s = "." OrElse s = "," OrElse s = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Friend Overrides Function DisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim d = CalcEdit.NumberOf(value)
            Dim f = Properties.DisplayFormat.FormatString
            Try
                If f.Contains("{") Then Return String.Format(f, d)
                If f <> "" Then Return d.ToString(f, CultureInfo.CurrentCulture)
            Catch ex As FormatException
            End Try
            Return d.ToString(CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function NumericInput() As Boolean
            Return True
        End Function

        ' Up and Down step the value by one within MinValue..MaxValue.
        Friend Overrides Function DoSpin(up As Boolean) As Boolean
            ' Properties.Increment is not consulted, so every step is one. In DevExpress,
            ' Increment sets the size of each spin step.
            Value = InRange(Value + If(up, 1D, -1D))
            SelectAll()
            Return True
        End Function
    End Class

    ' A text editor for dates: EditValue is a Date or Nothing; F4 or Alt+Down opens a calendar.
    Public Class DateEdit
        Inherits TextEdit

        Public Event EditValueChanging As ChangingEventHandler

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DateTime As Date
            Get
                Dim v = EditValue
                If TypeOf v Is Date Then Return CDate(v)
                If TypeOf v Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(v), d) Then Return d
                End If
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Friend Overrides Sub SetEditValue(value As Object, showIt As Boolean)
            Dim a As New ChangingEventArgs(EditValue, value)
            RaiseEvent EditValueChanging(Me, a)
            If a.Cancel Then
                ShowValue()
                Return
            End If
            MyBase.SetEditValue(value, showIt)
        End Sub

        Private Function DateFormat() As String
            If Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.FormatString
            If Properties.Mask.EditMask <> "" Then Return Properties.Mask.EditMask
            Return "d"
        End Function

        Friend Overrides Function DisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                If Properties.NullDate IsNot Nothing AndAlso TypeOf Properties.NullDate Is Date AndAlso CDate(Properties.NullDate) = d Then Return ""
                Try
                    Return d.ToString(DateFormat(), CultureInfo.CurrentCulture)
                Catch ex As FormatException
                    Return d.ToShortDateString()
                End Try
            End If
            Return value.ToString()
        End Function

        Friend Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim d As Date
            If Date.TryParseExact(text.Trim(), DateFormat(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            Return EditValue
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not [ReadOnly] AndAlso (e.KeyCode = Keys.F4 OrElse (e.KeyCode = Keys.Down AndAlso e.Alt)) Then
                ShowCalendar()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Private Sub ShowCalendar()
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            Dim d = DateTime
            If d <> Date.MinValue Then cal.SetDate(d)
            Dim host As New ToolStripControlHost(cal) With {.Margin = Windows.Forms.Padding.Empty, .Padding = Windows.Forms.Padding.Empty}
            Dim drop As New ToolStripDropDown With {.Padding = Windows.Forms.Padding.Empty}
            drop.Items.Add(host)
            AddHandler cal.DateSelected, Sub(s, e)
                                             drop.Close()
                                             EditValue = e.Start.Date
                                             SelectAll()
                                         End Sub
            drop.Show(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class TimeEdit
        Inherits TextEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTimeEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Time As Date
            Get
                Dim v = EditValue
                If TypeOf v Is Date Then Return CDate(v)
                Dim d As Date
                If v IsNot Nothing AndAlso Date.TryParse(v.ToString(), d) Then Return d
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Private Function TimeFormat() As String
            If Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.FormatString
            If Properties.Mask.EditMask <> "" Then Return Properties.Mask.EditMask
            Return "T"
        End Function

        Friend Overrides Function DisplayText(value As Object) As String
            If TypeOf value Is Date Then
                Try
                    Return CDate(value).ToString(TimeFormat(), CultureInfo.CurrentCulture)
                Catch ex As FormatException
                    Return CDate(value).ToLongTimeString()
                End Try
            End If
            Return MyBase.DisplayText(value)
        End Function

        Friend Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim d As Date
            If Date.TryParseExact(text.Trim(), TimeFormat(), CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, d) Then Return d
            If Date.TryParse(text, d) Then Return d
            Return EditValue
        End Function
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = Windows.Forms.ScrollBars.Vertical
        End Sub

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Public Property UseOptimizedRendering As Boolean

        Friend Overrides Sub PropertiesChanged()
            MyBase.PropertiesChanged()
            AcceptsReturn = Properties.AcceptsReturn
            AcceptsTab = Properties.AcceptsTab
            ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    Public Class MemoExEdit
        Inherits TextEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoExEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoExEdit)
            End Get
        End Property
    End Class

    ' A text editor whose text is a link: a double click raises OpenLink and, unless a handler took it, opens the link.
    Public Class HyperLinkEdit
        Inherits TextEdit

        Public Event OpenLink As OpenLinkEventHandler

        Public Sub New()
            ForeColor = Color.Blue
            Font = New Font(Font, FontStyle.Underline)
        End Sub

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemHyperLinkEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            Dim a As New OpenLinkEventArgs(EditValue)
            RaiseEvent OpenLink(Me, a)
            If Not a.Handled AndAlso a.EditValue IsNot Nothing AndAlso a.EditValue.ToString() <> "" Then Process.Start(a.EditValue.ToString())
        End Sub
    End Class

    ' A colour editor: a double click opens the colour dialog; EditValue is a Color or, with StoreColorAsInteger, its ARGB.
    Public Class ColorEdit
        Inherits TextEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemColorEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemColorEdit)
            End Get
        End Property

        Private Shared Function ColorOf(value As Object) As Color
            If TypeOf value Is Color Then Return CType(value, Color)
            If value Is Nothing OrElse IsDBNull(value) Then Return Color.Empty
            Return Color.FromArgb(CInt(value))
        End Function

        Friend Overrides Function DisplayText(value As Object) As String
            Dim c = ColorOf(value)
            Return If(c.IsEmpty, "", c.Name)
        End Function

        Friend Overrides Function ParseText(text As String) As Object
            Return EditValue
        End Function

        ''' <summary>
        ''' There is no drop-down palette here; the colour can only be picked in the Windows dialog,
        ''' and typing never changes the value. DevExpress ColorEdit drops down a colour palette
        ''' from its button.
        ''' </summary>
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            Using d As New ColorDialog With {.Color = ColorOf(EditValue)}
                If d.ShowDialog(FindForm()) = DialogResult.OK Then EditValue = If(Properties.StoreColorAsInteger, CObj(d.Color.ToArgb()), CObj(d.Color))
            End Using
        End Sub

    End Class

    ' ---------------------------------------------------------------- drop-down editors

    ' A combo box editor: the list part of ComboBoxEdit, LookUpEdit and the like.
    Public Class PopupBaseEdit
        Inherits ComboBox
        Implements IPropertiesOwner

        Private ReadOnly _properties As RepositoryItemPopupBase
        Friend Syncing As Boolean

        Public Event EditValueChanged As EventHandler
        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            _properties = CreateProperties()
            _properties.Owner = Me
        End Sub

        Friend Overridable Function CreateProperties() As RepositoryItemPopupBase
            Return New RepositoryItemPopupBase
        End Function

        Friend ReadOnly Property BaseProperties As RepositoryItemPopupBase
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property StyleController As Object
        Public Property MenuManager As Object

        Protected Sub RaiseEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ' Selects all text where the box has editable text.
        Public Shadows Sub SelectAll()
            If DropDownStyle <> ComboBoxStyle.DropDownList Then MyBase.SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not DroppedDown Then EditorKeys.MoveNextOnEnter(Me, EnterMoveNextControl, e)
        End Sub

        ' The editor's buttons other than its drop-down arrow are offered in a menu on a right click.
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            ' In this stub the buttons appear only in this right-click menu, and not at all when a
            ' ContextMenuStrip is set or the editor is disabled. DevExpress draws an editor's
            ' buttons inside it, beside the text.
            If e.Button <> MouseButtons.Right OrElse ContextMenuStrip IsNot Nothing OrElse Not Enabled Then Return
            Dim m As New ContextMenuStrip()
            For Each b In _properties.Buttons.Where(Function(x) x.Kind <> ButtonPredefines.Combo)
                Dim button = b
                m.Items.Add(button.MenuText(), Nothing, Sub(s, a) RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button)))
            Next
            If m.Items.Count > 0 Then m.Show(Me, e.Location)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Dim f = _properties.AppearanceFocused
            If f.Options.UseBackColor AndAlso Not f.BackColor.IsEmpty AndAlso f.BackColor.A = 255 Then MyBase.BackColor = f.BackColor
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If _properties.AppearanceFocused.Options.UseBackColor Then ApplyBackColor()
            MyBase.OnLostFocus(e)
        End Sub

        ' A combo box cannot be see-through: a transparent colour leaves it its own.
        Private Sub ApplyBackColor()
            Dim c = _properties.Appearance.BackColor
            If c.IsEmpty OrElse c.A < 255 Then MyBase.ResetBackColor() Else MyBase.BackColor = c
        End Sub

        Friend Overridable Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            Dim p = _properties
            If p.Appearance.Font IsNot Nothing Then Font = p.Appearance.Font
            ApplyBackColor()
            If p.TextEditStyle <> TextEditStyles.Standard Then DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private _editValue As Object

        Friend Overrides Function CreateProperties() As RepositoryItemPopupBase
            Return New RepositoryItemComboBox
        End Function

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(BaseProperties, RepositoryItemComboBox)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                If DropDownStyle <> ComboBoxStyle.DropDownList Then Return Text
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                Syncing = True
                Try
                    Dim i = IndexOfValue(value)
                    SelectedIndex = i
                    If i < 0 AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
                Finally
                    Syncing = False
                End Try
                RaiseEditValueChanged()
            End Set
        End Property

        Private Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            For i = 0 To Items.Count - 1
                If RepositoryItemLookUpEditBase.SameValue(Items(i), value) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not Syncing Then RaiseEditValueChanged()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not Syncing AndAlso DropDownStyle <> ComboBoxStyle.DropDownList AndAlso SelectedIndex < 0 Then RaiseEditValueChanged()
        End Sub

        Friend Overrides Sub PropertiesChanged()
            MyBase.PropertiesChanged()
            MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            If Properties.MaxLength > 0 AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then MaxLength = Properties.MaxLength
            If Items.Count = Properties.Items.Count AndAlso Enumerable.Range(0, Items.Count).All(Function(i) Items(i) Is Properties.Items(i)) Then Return
            Dim text = Me.Text
            Syncing = True
            Try
                Items.Clear()
                Items.AddRange(Properties.Items.ToArray())
                If DropDownStyle <> ComboBoxStyle.DropDownList Then Me.Text = text
            Finally
                Syncing = False
            End Try
        End Sub
    End Class

    ' A combo box that remembers what was typed in it.
    Public Class MRUEdit
        Inherits ComboBoxEdit

        Friend Overrides Function CreateProperties() As RepositoryItemPopupBase
            Return New RepositoryItemMRUEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMRUEdit
            Get
                Return DirectCast(BaseProperties, RepositoryItemMRUEdit)
            End Get
        End Property

        Protected Overrides Sub OnValidated(e As EventArgs)
            Dim t = Text
            If t <> "" AndAlso Not Properties.Items.Contains(t) Then
                Properties.Items.Insert(0, t)
                Text = t
            End If
            MyBase.OnValidated(e)
        End Sub
    End Class

    ' A combo box of ImageComboBoxItems: shows their Description, EditValue is their Value.
    Public Class ImageComboBoxEdit
        Inherits PopupBaseEdit

        Private _editValue As Object

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        ''' <summary>
        ''' No image is drawn beside the items in this stub. DevExpress paints each item's image
        ''' from the editor's image list next to its description.
        ''' </summary>
        Friend Overrides Function CreateProperties() As RepositoryItemPopupBase
            Return New RepositoryItemImageComboBox
        End Function

        Public ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(BaseProperties, RepositoryItemImageComboBox)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Dim item = TryCast(SelectedItem, ImageComboBoxItem)
                Return If(item Is Nothing, _editValue, item.Value)
            End Get
            Set(value As Object)
                _editValue = value
                Syncing = True
                Try
                    SelectedIndex = -1
                    For i = 0 To Items.Count - 1
                        If RepositoryItemLookUpEditBase.SameValue(DirectCast(Items(i), ImageComboBoxItem).Value, value) Then SelectedIndex = i : Exit For
                    Next
                Finally
                    Syncing = False
                End Try
                RaiseEditValueChanged()
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not Syncing Then RaiseEditValueChanged()
        End Sub

        Friend Overrides Sub PropertiesChanged()
            MyBase.PropertiesChanged()
            DropDownStyle = ComboBoxStyle.DropDownList
            MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            If Items.Count = Properties.Items.Count Then Return
            Dim v = EditValue
            Syncing = True
            Try
                Items.Clear()
                Items.AddRange(Properties.Items.ToArray())
            Finally
                Syncing = False
            End Try
            If v IsNot Nothing Then EditValue = v
        End Sub
    End Class

    ' A combo box bound to the rows of Properties.DataSource: shows DisplayMember, EditValue is ValueMember.
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Private _editValue As Object

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Friend ReadOnly Property LookUpProperties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(BaseProperties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim old = _editValue
                _editValue = value
                SelectValue()
                If Not RepositoryItemLookUpEditBase.SameValue(old, value) Then RaiseEditValueChanged()
            End Set
        End Property

        ' Shows the row of EditValue (none when it is not in the list).
        Private Sub SelectValue()
            FillItems(False)
            Syncing = True
            Try
                Dim index = -1
                If _editValue IsNot Nothing AndAlso Not IsDBNull(_editValue) Then
                    For i = 0 To Items.Count - 1
                        If RepositoryItemLookUpEditBase.SameValue(RepositoryItemLookUpEditBase.FieldOf(Items(i), LookUpProperties.ValueMember), _editValue) Then index = i : Exit For
                    Next
                End If
                If SelectedIndex <> index Then SelectedIndex = index
                If index = -1 AndAlso SelectedIndex <> -1 Then SelectedIndex = -1
            Finally
                Syncing = False
            End Try
        End Sub

        Friend Function SelectedRow() As Object
            If SelectedIndex >= 0 Then Return Items(SelectedIndex)
            Return LookUpProperties.RowByValue(_editValue)
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Syncing Then Return
            Dim v = If(SelectedIndex < 0, Nothing, RepositoryItemLookUpEditBase.FieldOf(Items(SelectedIndex), LookUpProperties.ValueMember))
            If RepositoryItemLookUpEditBase.SameValue(v, _editValue) Then Return
            _editValue = v
            RaiseEditValueChanged()
        End Sub

        ' The rows are put in the list as they are (no binding), shown by DisplayMember.
        Private Sub FillItems(force As Boolean)
            Dim rows = LookUpProperties.Rows()
            Dim n = If(rows Is Nothing, 0, rows.Count)
            If Not force AndAlso Items.Count = n Then Return
            Syncing = True
            Try
                BeginUpdate()
                Items.Clear()
                If rows IsNot Nothing Then
                    For Each r In rows
                        Items.Add(r)
                    Next
                End If
                EndUpdate()
            Finally
                Syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            FillItems(True)
            SelectValue()
            MyBase.OnDropDown(e)
        End Sub

        Friend Overrides Sub PropertiesChanged()
            MyBase.PropertiesChanged()
            DropDownStyle = ComboBoxStyle.DropDownList
            If DisplayMember <> LookUpProperties.DisplayMember Then DisplayMember = LookUpProperties.DisplayMember
            FillItems(True)
            SelectValue()
        End Sub
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Friend Overrides Function CreateProperties() As RepositoryItemPopupBase
            Return New RepositoryItemLookUpEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(BaseProperties, RepositoryItemLookUpEdit)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ItemIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Function GetColumnValue(fieldName As String) As Object
            Return RepositoryItemLookUpEditBase.FieldOf(SelectedRow(), fieldName)
        End Function

        Friend Overrides Sub PropertiesChanged()
            MyBase.PropertiesChanged()
            ' Only DisplayMember is listed, with no column headers. DevExpress LookUpEdit shows
            ' the columns of Properties.Columns in its popup.
            MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            If Properties.PopupWidth > 0 Then DropDownWidth = Properties.PopupWidth
        End Sub
    End Class

    Public Class GridLookUpEdit
        Inherits LookUpEditBase

        ''' <summary>
        ''' The popup is the same plain list that LookUpEdit uses. DevExpress GridLookUpEdit drops
        ''' down a grid view with columns, sorting and filtering.
        ''' </summary>
        Friend Overrides Function CreateProperties() As RepositoryItemPopupBase
            Return New RepositoryItemGridLookUpEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(BaseProperties, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    ' ---------------------------------------------------------------- other editors

    Public Class CheckEdit
        Inherits CheckBox
        Implements IPropertiesOwner

        Private ReadOnly _properties As New RepositoryItemCheckEdit

        Public Sub New()
            _properties.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property AutoSizeInLayoutControl As Boolean

        ' Checked stands for ValueChecked, unchecked for ValueUnchecked.
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return _properties.ValueGrayed
                Return If(Checked, _properties.ValueChecked, _properties.ValueUnchecked)
            End Get
            Set(value As Object)
                If RepositoryItemLookUpEditBase.SameValue(value, _properties.ValueChecked) Then
                    Checked = True
                ElseIf TypeOf _properties.ValueChecked Is Boolean AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not TypeOf value Is String Then
                    Checked = CBool(value)
                ElseIf _properties.AllowGrayed AndAlso RepositoryItemLookUpEditBase.SameValue(value, _properties.ValueGrayed) Then
                    CheckState = CheckState.Indeterminate
                Else
                    Checked = False
                End If
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            ' The Radio check style only groups the boxes here; each one is still drawn as a
            ' square check box. DevExpress draws a round radio glyph for this style.
            If Checked AndAlso _properties.CheckStyle = CheckStyles.Radio AndAlso Parent IsNot Nothing Then
                For Each c In Parent.Controls.OfType(Of CheckEdit)()
                    If c IsNot Me AndAlso c.Properties.CheckStyle = CheckStyles.Radio AndAlso c.Properties.RadioGroupIndex = _properties.RadioGroupIndex Then c.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            EditorKeys.MoveNextOnEnter(Me, EnterMoveNextControl, e)
        End Sub

        Private Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            If _properties.Caption <> "" Then Text = _properties.Caption
            ThreeState = _properties.AllowGrayed
            If _properties.Appearance.Font IsNot Nothing Then Font = _properties.Appearance.Font
            If Not _properties.Appearance.BackColor.IsEmpty Then BackColor = _properties.Appearance.BackColor
            AutoCheck = Not _properties.ReadOnly
        End Sub
    End Class

    ' Radio buttons made from Properties.Items; EditValue is the Value of the checked one.
    Public Class RadioGroup
        Inherits Panel
        Implements IPropertiesOwner

        Private ReadOnly _properties As New RepositoryItemRadioGroup
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _selectedIndex As Integer = -1
        Private _editValue As Object
        Private _syncing As Boolean

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties.Owner = Me
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property StyleController As Object
        Public Property MenuManager As Object

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _properties.Items.Count Then value = -1
                SetSelected(value, If(value < 0, Nothing, _properties.Items(value).Value))
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim index = -1
                For i = 0 To _properties.Items.Count - 1
                    If RepositoryItemLookUpEditBase.SameValue(_properties.Items(i).Value, value) Then index = i : Exit For
                Next
                SetSelected(index, value)
            End Set
        End Property

        Public Sub DeselectAll()
            SelectedIndex = -1
        End Sub

        Private Sub SetSelected(index As Integer, value As Object)
            Dim indexChanged = index <> _selectedIndex
            Dim valueChanged = Not RepositoryItemLookUpEditBase.SameValue(value, _editValue)
            _selectedIndex = index
            _editValue = value
            _syncing = True
            For i = 0 To _buttons.Count - 1
                _buttons(i).Checked = i = index
            Next
            _syncing = False
            If valueChanged Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            If indexChanged Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ButtonChecked(sender As Object, e As EventArgs)
            Dim b = DirectCast(sender, RadioButton)
            If _syncing OrElse Not b.Checked Then Return
            SelectedIndex = _buttons.IndexOf(b)
        End Sub

        ' Texts and states of the items may be changed after they were added; the buttons follow them.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' While the buttons are rebuilt after an item was removed, there is a button more than items.
            Dim n = Math.Min(_buttons.Count, _properties.Items.Count)
            If n = 0 Then Return
            Dim cols = If(_properties.Columns > 0, _properties.Columns, n)
            Dim rows = CInt(Math.Ceiling(n / cols))
            Dim cw = ClientSize.Width \ cols, rh = Math.Max(16, ClientSize.Height \ rows)
            For i = 0 To n - 1
                Dim item = _properties.Items(i)
                _buttons(i).Text = item.Description
                _buttons(i).Enabled = item.Enabled
                _buttons(i).SetBounds((i Mod cols) * cw + 2, (i \ cols) * rh, cw - 4, rh)
            Next
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            EditorKeys.MoveNextOnEnter(Me, EnterMoveNextControl, e)
        End Sub

        Private Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            If _properties.BorderStyle <> BorderStyles.Default Then MyBase.BorderStyle = EditorKeys.Border(_properties.BorderStyle)
            If Not _properties.Appearance.BackColor.IsEmpty Then BackColor = _properties.Appearance.BackColor
            If _properties.Appearance.Font IsNot Nothing Then Font = _properties.Appearance.Font
            If _buttons.Count <> _properties.Items.Count Then
                For Each b In _buttons
                    Controls.Remove(b)
                    b.Dispose()
                Next
                _buttons.Clear()
                For Each item In _properties.Items
                    Dim b As New RadioButton With {.Text = item.Description, .AutoCheck = True}
                    AddHandler b.CheckedChanged, AddressOf ButtonChecked
                    AddHandler b.KeyDown, Sub(s, e) OnKeyDown(e)
                    _buttons.Add(b)
                    Controls.Add(b)
                Next
                If _selectedIndex >= _buttons.Count Then _selectedIndex = -1
                ' A value given before its items (the designer sets EditValue first) selects its item once it is there.
                If _selectedIndex < 0 AndAlso _editValue IsNot Nothing Then
                    For i = 0 To _properties.Items.Count - 1
                        If RepositoryItemLookUpEditBase.SameValue(_properties.Items(i).Value, _editValue) Then _selectedIndex = i : Exit For
                    Next
                End If
                _syncing = True
                If _selectedIndex >= 0 Then _buttons(_selectedIndex).Checked = True
                _syncing = False
            End If
            PerformLayout()
        End Sub
    End Class

    ' A picture box whose EditValue is the image or its bytes.
    Public Class PictureEdit
        Inherits PictureBox
        Implements IPropertiesOwner

        Private ReadOnly _properties As New RepositoryItemPictureEdit
        Private _editValue As Object

        Public Event ImageChanged As EventHandler

        Public Sub New()
            _properties.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                Dim bytes = TryCast(value, Byte())
                If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                    MyBase.Image = Image.FromStream(New IO.MemoryStream(bytes))
                Else
                    MyBase.Image = TryCast(value, Image)
                End If
                RaiseEvent ImageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                _editValue = value
                MyBase.Image = value
                RaiseEvent ImageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            Select Case _properties.SizeMode
                ' Squeeze is treated as Zoom, so small images are enlarged as well. In DevExpress,
                ' Squeeze shows an image at its own size when it fits and shrinks it only when it
                ' is larger.
                Case PictureSizeMode.Squeeze, PictureSizeMode.Zoom : SizeMode = PictureBoxSizeMode.Zoom
                ' StretchVertical stretches the image both ways here. In DevExpress it stretches
                ' the image only vertically.
                Case PictureSizeMode.StretchVertical : SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : SizeMode = PictureBoxSizeMode.Normal
            End Select
            If Not _properties.Appearance.BackColor.IsEmpty Then BackColor = _properties.Appearance.BackColor
            BorderStyle = If(_properties.BorderStyle = BorderStyles.Default, Windows.Forms.BorderStyle.Fixed3D, EditorKeys.Border(_properties.BorderStyle))
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Implements IPropertiesOwner

        Private ReadOnly _properties As New RepositoryItemProgressBar

        Public Sub New()
            _properties.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return _properties
            End Get
        End Property

        Public Property MenuManager As Object

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = Math.Min(Maximum, Math.Max(Minimum, CInt(value)))
            End Set
        End Property

        Private Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            ' Properties.Minimum is not read, so the lower bound stays the ProgressBar's own (zero
            ' unless set directly). In DevExpress, Properties.Minimum sets it.
            [Step] = _properties.Step
            Maximum = _properties.Maximum
        End Sub
    End Class

    Public Class TrackBarControl
        Inherits TrackBar
        Implements IPropertiesOwner

        Private ReadOnly _properties As New RepositoryItemTrackBar

        Public Sub New()
            _properties.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = If(value Is Nothing OrElse IsDBNull(value), Minimum, CInt(value))
            End Set
        End Property

        Private Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            ' Properties.Minimum is not read, so the lower bound stays the TrackBar's own. In
            ' DevExpress, Properties.Minimum sets it.
            Maximum = _properties.Maximum
            LargeChange = _properties.LargeChange
            SmallChange = _properties.SmallChange
            TickFrequency = _properties.TickFrequency
        End Sub
    End Class

    ' An on/off switch shown as a check box with the OnText or OffText.
    Public Class ToggleSwitch
        Inherits CheckBox
        Implements IPropertiesOwner

        Private ReadOnly _properties As New RepositoryItemToggleSwitch

        Public Event Toggled As EventHandler

        Public Sub New()
            _properties.Owner = Me
            MyBase.Text = _properties.OffText
        End Sub

        Public ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return _properties
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.Text = If(Checked, _properties.OnText, _properties.OffText)
            MyBase.OnCheckedChanged(e)
            RaiseEvent Toggled(Me, EventArgs.Empty)
        End Sub

        Private Sub PropertiesChanged() Implements IPropertiesOwner.PropertiesChanged
            MyBase.Text = If(Checked, _properties.OnText, _properties.OffText)
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A checked list of CheckedListBoxItems; their CheckState follows the boxes.
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Public Sub New()
            Items = New CheckedListBoxItemCollection(Me)
            CheckOnClick = True
        End Sub

        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
        Public Property HotTrackSelectMode As HotTrackSelectMode

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Friend ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Protected Overrides Sub OnItemCheck(ice As ItemCheckEventArgs)
            If ice.Index >= 0 AndAlso ice.Index < Items.Count Then Items(ice.Index).CheckState = ice.NewValue
            MyBase.OnItemCheck(ice)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of CheckedListBoxItem)

        Private ReadOnly _owner As CheckedListBoxControl

        Friend Sub New(owner As CheckedListBoxControl)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            _owner.BaseItems.Insert(index, item)
            _owner.SetItemCheckState(index, item.CheckState)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.BaseItems.RemoveAt(index)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.BaseItems.Clear()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As CheckedListBoxItem)
            MyBase.SetItem(index, item)
            _owner.BaseItems(index) = item
            _owner.SetItemCheckState(index, item.CheckState)
        End Sub
    End Class

    ' A control that shows its Text; the bar code itself is drawn by the Symbology stand-in, not here.
    Public Class BarCodeControl
        Inherits Control

        Public Property AutoModule As Boolean
        Public Property HorizontalAlignment As HorzAlignment
        Public Property VerticalAlignment As VertAlignment
        Public Property ShowText As Boolean = True
        Public Property Symbology As Object
        Public Property BorderStyle As BorderStyles

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ShowText Then TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class

End Namespace
