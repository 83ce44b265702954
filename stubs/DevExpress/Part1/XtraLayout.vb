' Stand-in for the DevExpress namespace DevExpress.XtraLayout: only the types and members that LineWin uses, on Windows Forms.
' The layout control keeps its controls where the designer put them and shows each item's caption beside its control.
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Custom]
        [SupportHorzAlignment]
    End Enum

    Public Enum TextAlignModeItem
        [CustomSize]
    End Enum

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Private _visibility As LayoutVisibility = LayoutVisibility.Always
        Friend Owner As LayoutControl
        Friend CaptionLabel As Label

        Public Sub New()
            AppearanceItemCaption = New AppearanceObject
            AppearanceItemCaptionDisabled = New AppearanceObject
        End Sub

        Private _text As String = ""
        Private _textVisible As Boolean = True
        Private _textLocation As Locations = Locations.Left

        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If CaptionLabel IsNot Nothing AndAlso Not CaptionLabel.IsDisposed AndAlso _text <> "" Then
                    CaptionLabel.Text = _text
                ElseIf Owner IsNot Nothing Then
                    Owner.Arrange()
                End If
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property

        Public Property TextLocation As Locations
            Get
                Return _textLocation
            End Get
            Set(value As Locations)
                _textLocation = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property CustomizationFormText As String
        ''' <summary>
        ''' Padding, Spacing, MaxSize, MinSize and SizeConstraintsType are only stored in this stub
        ''' and no arranging code reads them, while DevExpress sizes and spaces each item by them.
        ''' </summary>
        Public Property Padding As Utils.Padding
        Public Property Spacing As Utils.Padding
        Public Property MaxSize As Size
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property AllowHotTrack As Boolean
        Public ReadOnly Property AppearanceItemCaption As AppearanceObject
        Public ReadOnly Property AppearanceItemCaptionDisabled As AppearanceObject

        Public Property Visibility As LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As LayoutVisibility)
                _visibility = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A control with its caption.
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler

        Private _control As Control

        Public Property ControlAlignment As ContentAlignment

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseDoubleClick()
            RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleSeparator
        Inherits EmptySpaceItem
    End Class

    Public Class SplitterItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)

        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class LayoutGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New LayoutItemCollection
        Public Property DefaultLayoutType As LayoutType
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property AllowCustomizeChildren As Boolean = True
    End Class

    Public Class LayoutControlGroup
        Inherits LayoutGroup
    End Class

    ' Groups shown one at a time, chosen by buttons above them.
    Public Class TabbedControlGroup
        Inherits BaseLayoutItem

        Private _selected As Integer

        Public ReadOnly Property TabPages As New LayoutItemCollection

        Public Property SelectedTabPageIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                _selected = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property

        Public Property SelectedTabPage As LayoutControlGroup
            Get
                Return If(_selected >= 0 AndAlso _selected < TabPages.Count, TryCast(TabPages(_selected), LayoutControlGroup), Nothing)
            End Get
            Set(value As LayoutControlGroup)
                SelectedTabPageIndex = TabPages.IndexOf(value)
            End Set
        End Property
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    Public Class OptionsFocus
        Public Property AllowFocusTabbedGroups As Boolean = True
        Public Property AllowFocusGroups As Boolean = True
        Public Property EnableAutoTabOrder As Boolean = True
        Public Property MoveFocusRightToLeft As Boolean
    End Class

    Public Class OptionsView
        Public Property UseDefaultDragAndDropRendering As Boolean = True
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _added As New List(Of Control)
        Private _root As LayoutControlGroup
        Private _initializing As Boolean

        ''' <summary>
        ''' This stub never raises ShowCustomization, and AllowCustomization changes nothing, unlike
        ''' DevExpress, which can open a customization form at run time and raises this event when
        ''' it does.
        ''' </summary>
        Public Event ShowCustomization As EventHandler

        Public ReadOnly Property HiddenItems As New LayoutItemCollection
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm
        Public ReadOnly Property OptionsFocus As New OptionsFocus
        Public ReadOnly Property OptionsView As New OptionsView
        Public Property AllowCustomization As Boolean = True

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                Arrange()
            End Set
        End Property

        ''' <summary>
        ''' This stub only sets Visibility to Never and leaves the item in its group, while
        ''' DevExpress moves a hidden item into HiddenItems.
        ''' </summary>
        Public Sub HideItem(item As BaseLayoutItem)
            item.Visibility = LayoutVisibility.Never
        End Sub

        ' Saves which items are shown.
        Public Sub SaveLayoutToXml(path As String)
            Dim x As New XElement("Layout")
            For Each i In AllItems(_root)
                If Not String.IsNullOrEmpty(i.Name) Then x.Add(New XElement("Item", New XAttribute("Name", i.Name), New XAttribute("Visibility", i.Visibility.ToString())))
            Next
            x.Save(path)
        End Sub

        Public Sub RestoreLayoutFromXml(path As String)
            RestoreLayout(XElement.Load(path))
        End Sub

        Public Sub RestoreLayoutFromStream(stream As IO.Stream)
            RestoreLayout(XElement.Load(stream))
        End Sub

        ''' <summary>
        ''' Only the Visibility of items whose names match is restored in this stub, and unknown
        ''' names or unparsable values are skipped, while DevExpress rebuilds the whole saved
        ''' layout.
        ''' </summary>
        Private Sub RestoreLayout(x As XElement)
            Dim items As New Dictionary(Of String, BaseLayoutItem)
            For Each i In AllItems(_root)
                If Not String.IsNullOrEmpty(i.Name) AndAlso Not items.ContainsKey(i.Name) Then items.Add(i.Name, i)
            Next
            ' A layout saved by other means has no such items and changes nothing.
            For Each e In x.Elements("Item")
                Dim i As BaseLayoutItem = Nothing
                Dim v As LayoutVisibility
                If items.TryGetValue(If(CStr(e.Attribute("Name")), ""), i) AndAlso [Enum].TryParse(CStr(e.Attribute("Visibility")), v) Then i.Visibility = v
            Next
        End Sub

        Private Iterator Function AllItems(g As BaseLayoutItem) As IEnumerable(Of BaseLayoutItem)
            If g Is Nothing Then Return
            Yield g
            Dim lg = TryCast(g, LayoutGroup)
            If lg IsNot Nothing Then
                For Each i In lg.Items
                    For Each j In AllItems(i)
                        Yield j
                    Next
                Next
            End If
            Dim tg = TryCast(g, TabbedControlGroup)
            If tg IsNot Nothing Then
                For Each i In tg.TabPages
                    For Each j In AllItems(i)
                        Yield j
                    Next
                Next
            End If
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Arrange()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Arrange()
        End Sub

        ' Shows the controls of visible items with their captions and hides the others.
        Friend Sub Arrange()
            If _initializing OrElse _root Is Nothing Then Return
            SuspendLayout()
            ' The old captions may be the very control being clicked: they are let go once its event is over.
            Dim old = _added.ToArray()
            _added.Clear()
            For Each c In old
                Controls.Remove(c)
            Next
            If IsHandleCreated Then
                BeginInvoke(New MethodInvoker(Sub() Array.ForEach(old, Sub(c) c.Dispose())))
            Else
                Array.ForEach(old, Sub(c) c.Dispose())
            End If
            Place(_root, True)
            For Each i In HiddenItems
                Place(i, False)
            Next
            ResumeLayout()
        End Sub

        Private Sub Place(item As BaseLayoutItem, shown As Boolean)
            item.Owner = Me
            shown = shown AndAlso item.Visibility <> LayoutVisibility.Never
            Dim lg = TryCast(item, LayoutGroup)
            If lg IsNot Nothing Then
                For Each i In lg.Items
                    Place(i, shown)
                Next
                Return
            End If
            Dim tg = TryCast(item, TabbedControlGroup)
            If tg IsNot Nothing Then
                For p = 0 To tg.TabPages.Count - 1
                    Place(tg.TabPages(p), shown AndAlso p = tg.SelectedTabPageIndex)
                Next
                If shown Then AddTabButtons(tg)
                Return
            End If
            Dim ci = TryCast(item, LayoutControlItem)
            If ci Is Nothing OrElse ci.Control Is Nothing Then Return
            ci.Control.Visible = shown
            If Not shown OrElse Not ci.TextVisible OrElse String.IsNullOrEmpty(ci.Text) Then Return
            AddCaption(ci)
        End Sub

        Private Sub AddCaption(ci As LayoutControlItem)
            Dim c = ci.Control
            Dim l As New Label With {.Text = ci.Text, .AutoSize = False, .BackColor = Color.Transparent}
            If ci.AppearanceItemCaption.Font IsNot Nothing Then l.Font = ci.AppearanceItemCaption.Font Else l.Font = Font
            If Not ci.AppearanceItemCaption.ForeColor.IsEmpty Then l.ForeColor = ci.AppearanceItemCaption.ForeColor
            Dim measured = TextRenderer.MeasureText(ci.Text, l.Font)
            Dim w = If(ci.TextSize.Width > 0, ci.TextSize.Width, measured.Width), h = measured.Height
            Dim gap = Math.Max(2, ci.TextToControlDistance)
            Select Case ci.TextLocation
                Case Locations.Top
                    l.SetBounds(c.Left, c.Top - h - 2, Math.Max(w, c.Width), h)
                Case Locations.Bottom
                    l.SetBounds(c.Left, c.Bottom + 2, Math.Max(w, c.Width), h)
                Case Locations.Right
                    l.SetBounds(c.Right + gap, c.Top + Math.Max(0, (Math.Min(c.Height, 24) - h) \ 2), w, h)
                Case Else
                    l.SetBounds(c.Left - gap - w, c.Top + Math.Max(0, (Math.Min(c.Height, 24) - h) \ 2), w, h)
            End Select
            AddHandler l.Click, Sub(s, e) ci.RaiseClick()
            AddHandler l.DoubleClick, Sub(s, e) ci.RaiseDoubleClick()
            ci.CaptionLabel = l
            _added.Add(l)
            Controls.Add(l)
        End Sub

        ' Buttons with the pages' captions, above the controls of the pages.
        Private Sub AddTabButtons(tg As TabbedControlGroup)
            Dim bounds = Rectangle.Empty
            For Each p In tg.TabPages
                For Each c In AllItems(p).OfType(Of LayoutControlItem)().Where(Function(i) i.Control IsNot Nothing).Select(Function(i) i.Control)
                    bounds = If(bounds.IsEmpty, c.Bounds, Rectangle.Union(bounds, c.Bounds))
                Next
            Next
            Dim x = If(bounds.IsEmpty, tg.Location.X, bounds.Left), y = If(bounds.IsEmpty, tg.Location.Y, Math.Max(0, bounds.Top - 48))
            For p = 0 To tg.TabPages.Count - 1
                Dim index = p
                Dim b As New RadioButton With {.Appearance = Appearance.Button, .AutoSize = True, .Text = tg.TabPages(p).Text, .Checked = p = tg.SelectedTabPageIndex, .Location = New Point(x, y), .TabStop = False}
                AddHandler b.Click, Sub(s, e) tg.SelectedTabPageIndex = index
                _added.Add(b)
                Controls.Add(b)
                x += b.PreferredSize.Width + 2
            Next
        End Sub
    End Class

End Namespace
