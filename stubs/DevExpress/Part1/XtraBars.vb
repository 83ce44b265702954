' Stand-in for the DevExpress namespace DevExpress.XtraBars: only the types and members that LineWin uses, on Windows Forms.
' Bars, sub-menus and pop-up menus are shown as Windows Forms tool strips and menus; each link of an item becomes a
' ToolStripItem that follows the item's Caption, Enabled, Visibility and Checked and raises its ItemClick.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        [Top]
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        [Right]
    End Enum

    Public Enum BarItemPaintStyle
        [Standard]
    End Enum

    Public Enum BarItemVisibility
        [Always]
        [Never]
    End Enum

    Public Enum BarLinkUserDefines
        [PaintStyle]
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Friend ReadOnly Link As BarItemLink
    End Class

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Friend ReadOnly Key As Keys
    End Class

    Public Class BarItemImageOptions
        Friend Changed As Action

        Private _image As Image

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        ''' <summary>
        ''' LargeImage, DisabledImage and LargeImageIndex are never read here; only Image and
        ''' ImageIndex reach the strip items. A changed ImageIndex shows only at the item's next
        ''' update, because its setter does not call Changed.
        ''' </summary>
        Public Property LargeImage As Image
        Public Property DisabledImage As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
    End Class

    Public Class BarItemAppearance
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    ' A command of bars, menus and ribbons.
    Public Class BarItem
        Inherits Component

        Private ReadOnly _strips As New List(Of ToolStripItem)
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _glyph As Image

        Friend Manager As BarManager

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            ImageOptions = New BarItemImageOptions With {.Changed = AddressOf Changed}
        End Sub

        Public Property Name As String
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property CategoryGuid As Guid
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property ShortcutKeyDisplayString As String
        Public ReadOnly Property ImageOptions As BarItemImageOptions
        Public ReadOnly Property ItemAppearance As New BarItemAppearance

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Changed()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                Changed()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(value As Image)
                _glyph = value
                Changed()
            End Set
        End Property

        Private _shortcut As BarShortcut

        Public Property ItemShortcut As BarShortcut
            Get
                Return _shortcut
            End Get
            Set(value As BarShortcut)
                _shortcut = value
                Changed()
            End Set
        End Property

        ' A new strip item for one link of the item.
        Friend Overridable Function CreateStripItem(link As BarItemLink) As ToolStripItem
            Dim mi As New ToolStripMenuItem()
            AddHandler mi.Click, Sub(s, e) PerformClick(link)
            Return Register(mi)
        End Function

        Friend Function Register(ti As ToolStripItem) As ToolStripItem
            _strips.Add(ti)
            AddHandler ti.Disposed, Sub(s, e) _strips.Remove(ti)
            UpdateStrip(ti)
            Return ti
        End Function

        Friend Overridable Sub UpdateStrip(ti As ToolStripItem)
            ti.Text = _caption
            ti.Enabled = _enabled
            ti.Available = _visibility <> BarItemVisibility.Never
            ti.Image = If(ImageOptions.Image, _glyph)
            Dim index = If(ImageOptions.ImageIndex >= 0, ImageOptions.ImageIndex, ImageIndex)
            ' Index images come only from a Windows Forms ImageList in the manager's Images.
            ' DevExpress also accepts its own image collections there, and those give no picture
            ' in this stub.
            Dim list = If(Manager Is Nothing, Nothing, TryCast(Manager.Images, ImageList))
            If ti.Image Is Nothing AndAlso list IsNot Nothing AndAlso index >= 0 AndAlso index < list.Images.Count Then ti.Image = list.Images(index)
            Dim mi = TryCast(ti, ToolStripMenuItem)
            ' A shortcut is set only on strip items that are menu items (not status labels), and
            ' only when Windows Forms accepts the key as a menu shortcut. Other keys do nothing
            ' here, while DevExpress handles item shortcuts itself.
            If mi IsNot Nothing AndAlso _shortcut IsNot Nothing AndAlso ToolStripManager.IsValidShortcut(_shortcut.Key) Then mi.ShortcutKeys = _shortcut.Key
            If mi IsNot Nothing AndAlso Not String.IsNullOrEmpty(ShortcutKeyDisplayString) Then mi.ShortcutKeyDisplayString = ShortcutKeyDisplayString
        End Sub

        Protected Sub Changed()
            For Each ti In _strips.ToArray()
                UpdateStrip(ti)
            Next
        End Sub

        ' Raises ItemClick; the sender is the bar manager, which tells the pressed link.
        Friend Overridable Sub PerformClick(link As BarItemLink)
            If Not _enabled Then Return
            If Manager IsNot Nothing Then Manager.PressedLink = link
            RaiseEvent ItemClick(If(CObj(Manager), Me), New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Width As Integer

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Changed()
                RaiseEvent CheckedChanged(If(CObj(Manager), Me), New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Public Property BindableChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Friend Overrides Sub UpdateStrip(ti As ToolStripItem)
            MyBase.UpdateStrip(ti)
            Dim mi = TryCast(ti, ToolStripMenuItem)
            If mi IsNot Nothing Then mi.Checked = _checked
        End Sub

        Friend Overrides Sub PerformClick(link As BarItemLink)
            If Not Enabled Then Return
            Checked = Not Checked
            MyBase.PerformClick(link)
        End Sub
    End Class

    ' Text in a bar or status bar.
    Public Class BarStaticItem
        Inherits BarItem

        Public Property Alignment As BarItemLinkAlignment

        Friend Overrides Function CreateStripItem(link As BarItemLink) As ToolStripItem
            Dim l As New ToolStripStatusLabel()
            If Alignment = BarItemLinkAlignment.Right Then l.Alignment = ToolStripItemAlignment.Right
            AddHandler l.Click, Sub(s, e) PerformClick(link)
            Return Register(l)
        End Function
    End Class

    Public Class BarEditItem
        Inherits BarItem

        ''' <summary>
        ''' Edit is never used: the item shows as a plain menu entry with its caption and no editor,
        ''' unlike DevExpress, which shows the editor in the bar.
        ''' </summary>
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    ' A sub-menu: its links open below it.
    Public Class BarSubItem
        Inherits BarItem

        Public Sub New()
            ItemLinks = New BarItemLinkCollection
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Friend Overrides Function CreateStripItem(link As BarItemLink) As ToolStripItem
            Dim mi As New ToolStripMenuItem()
            BarItemLinkCollection.Fill(mi.DropDownItems, ItemLinks)
            AddHandler mi.DropDownOpening, Sub(s, e) BarItemLinkCollection.Fill(mi.DropDownItems, ItemLinks)
            Return Register(mi)
        End Function
    End Class

    ' One place where an item is shown.
    Public Class BarItemLink
        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Friend ReadOnly BeginGroup As Boolean

        Public ReadOnly Property ItemId As Integer
            Get
                Return Item.Id
            End Get
        End Property
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Friend Added As Action(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            MyBase.Add(link)
            If Added IsNot Nothing Then Added(link)
            Return link
        End Function

        ''' <summary>
        ''' keyTip, dropDownKeyTip and visible are ignored, so a link added as not visible still
        ''' shows in this stub.
        ''' </summary>
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean, keyTip As String, dropDownKeyTip As String, visible As Boolean) As BarItemLink
            Return Add(item, beginGroup)
        End Function

        ' Puts strip items for the links into a strip's items (in place of the ones there), with separators where a group begins.
        Friend Shared Sub Fill(items As ToolStripItemCollection, links As IEnumerable(Of BarItemLink))
            For Each old In items.Cast(Of ToolStripItem)().ToArray()
                old.Dispose()
            Next
            items.Clear()
            For Each link In links
                If link.Item Is Nothing Then Continue For
                If link.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                items.Add(link.Item.CreateStripItem(link))
            Next
        End Sub
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        ''' <summary>
        ''' This constructor and the next keep only the item (the next one also keeps the group
        ''' start). A caption, visible flag, width or paint style from the designer has no effect
        ''' here.
        ''' </summary>
        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub

        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean, visible As Boolean,
                       mostRecentlyUsed As Boolean, width As Integer, keyTip As String, paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Friend ReadOnly Item As BarItem
        Friend ReadOnly BeginGroup As Boolean
    End Class

    ' The designer's list of links; each one becomes a link of the owner.
    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)

        Private ReadOnly _links As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub

        Public Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            _links.Add(item.Item, item.BeginGroup)
        End Sub
    End Class

    Public Class BarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Private ReadOnly _manager As BarManager

        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i IsNot Nothing AndAlso i.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Manager = _manager
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    ' A tool bar (or, as the manager's MainMenu, the menu bar) of links.
    Public Class Bar
        Inherits Component

        Public Sub New()
            ItemLinks = New BarItemLinkCollection
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Friend ReadOnly ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public ReadOnly Property OptionsBar As New BarOptions
        Public Property BarName As String
        Public Property Text As String
        ''' <summary>
        ''' DockCol, DockRow, DockStyle and OptionsBar are ignored: every bar is stacked at the top
        ''' of the form.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
    End Class

    Public Class BarCollection
        Inherits System.Collections.ObjectModel.Collection(Of Bar)

        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
    End Class

    ' The place at a form's edge where the manager's bars are shown.
    Public Class BarDockControl
        Inherits Panel

        Public Property Manager As BarManager
    End Class

    Public Class BarDockControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarDockControl)
    End Class

    Public Class BarManagerCategory
        Public Sub New(name As String, guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub

        Friend ReadOnly Name As String
        Friend ReadOnly Guid As Guid
    End Class

    Public Class BarPropertiesBar
        Public Property AllowLinkLighting As Boolean = True
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property PropertiesBar As New BarPropertiesBar
        Public Property PaintStyleName As String

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Keeps a form's bar items; at EndInit it shows its bars as tool strips in the top dock control.
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Friend Sub New()
            Items = New BarItemCollection(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Items As BarItemCollection
        Public ReadOnly Property Bars As New BarCollection
        Public ReadOnly Property DockControls As New BarDockControlCollection
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property MainMenu As Bar
        Public Property Images As Object
        Public Property Controller As BarAndDockingController
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager
        Public Property AllowCustomization As Boolean = True

        Friend Property PressedLink As BarItemLink

        ' The pop-up menu opens on a right click of the control.
        Public Sub SetPopupContextMenu(control As Control, menu As PopupMenu)
            If control Is Nothing Then Return
            control.ContextMenuStrip = If(menu Is Nothing, Nothing, menu.CreateMenu())
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            ' Bars are turned into strips once, here, so links added to a bar afterwards are not
            ' shown. AllowCustomization has no effect, because the stub offers no customizing at
            ' run time.
            If Bars.Count = 0 Then Return
            Dim top = DockControls.FirstOrDefault(Function(d) d.Dock = DockStyle.Top)
            Dim height = 0
            For Each b In Bars
                Dim strip As ToolStrip = If(b Is MainMenu, New MenuStrip(), New ToolStrip())
                strip.Text = b.Text
                BarItemLinkCollection.Fill(strip.Items, b.ItemLinks)
                If top IsNot Nothing Then
                    strip.Dock = DockStyle.Top
                    top.Controls.Add(strip)
                    strip.BringToFront()
                    height += strip.PreferredSize.Height
                ElseIf Form IsNot Nothing Then
                    Form.Controls.Add(strip)
                End If
            Next
            If top IsNot Nothing Then top.Height = height
        End Sub
    End Class

    ' A menu of links that opens at a point or on a right click.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private Sub New()
            ItemLinks = New BarItemLinkCollection
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        ''' <summary>
        ''' Manager is stored but not used by the stub; each item's pictures and click sender come
        ''' from that item's own manager.
        ''' </summary>
        Public Property Manager As BarManager
        Public Property Name As String

        ' A context menu whose items are made anew each time it opens.
        Friend Function CreateMenu() As ContextMenuStrip
            Dim m As New ContextMenuStrip()
            m.Items.Add(New ToolStripSeparator())
            AddHandler m.Opening, Sub(s, e)
                                      BarItemLinkCollection.Fill(m.Items, ItemLinks)
                                      e.Cancel = m.Items.Count = 0
                                  End Sub
            Return m
        End Function

        Friend Sub ShowMenu(control As Control, position As Point)
            CreateMenu().Show(control, position)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
