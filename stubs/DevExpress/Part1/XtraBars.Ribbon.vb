' Stand-in for the DevExpress namespace DevExpress.XtraBars.Ribbon: only the types and members that LineWin uses, on Windows Forms.
' The ribbon is shown as a menu bar: each page is a menu, each of its groups a sub-menu of the group's items.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonPageGroupState
        [Expanded]
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Hidden]
    End Enum

    Public Enum ShowPageHeadersMode
        [Show]
    End Enum

    Public Class RibbonBarManager
        Inherits BarManager

        Public Shadows ReadOnly Property PressedLink As BarItemLink
            Get
                Return MyBase.PressedLink
            End Get
        End Property
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Private _visible As Boolean = True
        Friend MenuItem As ToolStripMenuItem

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String
        Public Property CaptionButtonVisible As DefaultBoolean

        ' A caption set after the menu was built (the program's language texts) shows in the menu.
        Private _text As String = ""
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If MenuItem IsNot Nothing Then MenuItem.Text = value
            End Set
        End Property
        Public Property AllowTextClipping As Boolean = True
        Public Property State As RibbonPageGroupState

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If MenuItem IsNot Nothing Then MenuItem.Available = value
            End Set
        End Property
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)

        ' The group with the given name (the program finds its groups by their names).
        Default Public Overloads ReadOnly Property Item(name As String) As RibbonPageGroup
            Get
                Return Me.FirstOrDefault(Function(g) g.Name = name)
            End Get
        End Property

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component

        Private _visible As Boolean = True
        Friend MenuItem As ToolStripMenuItem

        Public ReadOnly Property Groups As New RibbonPageGroupCollection
        Public Property Name As String

        ' A caption set after the menu was built (the program's language texts) shows in the menu.
        Private _text As String = ""
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If MenuItem IsNot Nothing Then MenuItem.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If MenuItem IsNot Nothing Then MenuItem.Available = value
            End Set
        End Property
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)

        ' The page with the given text (the program finds its pages by their captions).
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Text = text)
            End Get
        End Property

        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
    End Class

    Public Class RibbonToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Public Class RibbonPageCategoriesOptions
        Public Property ShowCaptions As Boolean = True
    End Class

    Public Class RibbonApplicationButtonImageOptions
        Public Property Image As Image
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarManagerCategoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarManagerCategory)

        Public Sub AddRange(categories As BarManagerCategory())
            For Each c In categories
                Add(c)
            Next
        End Sub
    End Class

    ' The ribbon as a menu bar; built from its pages at EndInit.
    Public Class RibbonControl
        Inherits MenuStrip
        Implements ISupportInitialize

        Private ReadOnly _manager As New RibbonBarManager

        Public Sub New()
            ExpandCollapseItem = New BarButtonItem With {.Visibility = BarItemVisibility.Never}
            SearchEditItem = New BarEditItem With {.Visibility = BarItemVisibility.Never}
        End Sub

        Public ReadOnly Property Pages As New RibbonPageCollection

        Public Shadows ReadOnly Property Items As BarItemCollection
            Get
                Return _manager.Items
            End Get
        End Property

        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
        Public ReadOnly Property SearchEditItem As BarEditItem
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection
        Public ReadOnly Property Categories As New BarManagerCategoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property Toolbar As New RibbonToolbar
        Public ReadOnly Property OptionsPageCategories As New RibbonPageCategoriesOptions
        Public ReadOnly Property ApplicationButtonImageOptions As New RibbonApplicationButtonImageOptions
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        Public Property ShowQatLocationSelector As Boolean
        Public Property AllowKeyTips As Boolean
        Public Property AllowMinimizeRibbon As Boolean
        ' Whether the ribbon is collapsed to its page headers; the stand-in draws one menu line either way.
        Public Property Minimized As Boolean
        Public Property ApplicationButtonDropDownControl As PopupMenu
        Public Property ApplicationButtonText As String
        Public Property ApplicationCaption As String
        Public Property ButtonGroupsVertAlign As VertAlignment
        Public Property DrawGroupCaptions As DefaultBoolean
        Public Property OptionsMenuMinWidth As Integer
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowToolbarCustomizeItem As Boolean
        Public Property StatusBar As RibbonStatusBar
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation

        Public Sub SetPopupContextMenu(control As Control, menu As PopupMenu)
            _manager.SetPopupContextMenu(control, menu)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            MyBase.Items.Clear()
            Dim app = ApplicationButtonDropDownControl
            If app IsNot Nothing AndAlso app.ItemLinks.Count > 0 AndAlso ShowApplicationButton <> DefaultBoolean.False Then
                Dim mi As New ToolStripMenuItem(If(String.IsNullOrEmpty(ApplicationButtonText), "≡", ApplicationButtonText), ApplicationButtonImageOptions.Image)
                BarItemLinkCollection.Fill(mi.DropDownItems, app.ItemLinks)
                MyBase.Items.Add(mi)
            End If
            For Each page In Pages
                Dim pm As New ToolStripMenuItem(page.Text) With {.Available = page.Visible}
                page.MenuItem = pm
                For Each g In page.Groups
                    Dim gm As New ToolStripMenuItem(g.Text) With {.Available = g.Visible}
                    g.MenuItem = gm
                    BarItemLinkCollection.Fill(gm.DropDownItems, g.ItemLinks)
                    pm.DropDownItems.Add(gm)
                Next
                MyBase.Items.Add(pm)
            Next
            For Each link In PageHeaderItemLinks
                Dim ti = link.Item.CreateStripItem(link)
                ti.Alignment = ToolStripItemAlignment.Right
                MyBase.Items.Add(ti)
            Next
            ' One line of menus, not the height the designer gave the ribbon.
            Height = TextRenderer.MeasureText("Ag", Font).Height + 10
        End Sub
    End Class

    ' The ribbon's status bar: its item links are shown as status strip items.
    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Sub New()
            ItemLinks = New BarItemLinkCollection With {.Added = Sub(link) Items.Add(link.Item.CreateStripItem(link))}
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Ribbon As RibbonControl
    End Class

    Public Class ApplicationMenu
        Inherits PopupMenu

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property Ribbon As RibbonControl
        Public Property ShowRightPane As Boolean
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private _ribbon As RibbonControl

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                _ribbon = value
                MainMenuStrip = value
            End Set
        End Property

        Public Property StatusBar As RibbonStatusBar
    End Class

End Namespace
