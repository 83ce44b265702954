' Stand-in for the DevExpress namespace DevExpress.XtraNavBar: only the types and members that LineWin uses, on Windows Forms.
' The navigation bar shows each group as a caption with its items below it.
Namespace DevExpress.XtraNavBar

    Public Class NavBarImageOptions
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImageIndex As Integer = -1
    End Class

    Public Class NavBarItem
        Inherits Component

        Friend Button As Button
        Private _enabled As Boolean = True

        Public Property Caption As String = ""
        Public Property Name As String
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImageIndex As Integer = -1
        Public ReadOnly Property ImageOptions As New NavBarImageOptions

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If Button IsNot Nothing Then Button.Enabled = value
            End Set
        End Property
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Friend ReadOnly Item As NavBarItem
    End Class

    Public Enum NavBarGroupStyle
        [LargeIconsText]
    End Enum

    Public Class NavBarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)

        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits Component

        Public Property Caption As String = ""
        Public Property Name As String
        Public Property GroupStyle As NavBarGroupStyle
        Public Property Expanded As Boolean = True
        Public Property TopVisibleLinkIndex As Integer
        Public ReadOnly Property ImageOptions As New NavBarImageOptions
        Public ReadOnly Property ItemLinks As New NavBarItemLinkCollection
    End Class

    Public Class NavBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)

        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class NavBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)

        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    Public Class NavBarControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
        End Sub

        Public ReadOnly Property Groups As New NavBarGroupCollection
        Public ReadOnly Property Items As New NavBarItemCollection
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane
        Public Property ActiveGroup As NavBarGroup
        Public Property LargeImages As Object
        Public Property SmallImages As Object
        Public Property ShowHintInterval As Integer
        Public Property View As Object

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Controls are built only here, once, when initialization ends, so groups or links added
        ''' later and caption changes do not show, and Expanded, ActiveGroup and View are not read;
        ''' DevExpress's NavBarControl redraws after such changes and collapses a group whose
        ''' Expanded is False.
        ''' </summary>
        Private Sub EndInit() Implements ISupportInitialize.EndInit
            Controls.Clear()
            Dim w = Math.Max(60, ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 8)
            For Each g In Groups
                Controls.Add(New Label With {.Text = g.Caption, .Width = w, .Font = New Font(Font, FontStyle.Bold)})
                For Each l In g.ItemLinks
                    Dim b As New Button With {.Text = l.Item.Caption, .Width = w, .Enabled = l.Item.Enabled, .Height = 28}
                    l.Item.Button = b
                    Controls.Add(b)
                Next
            Next
        End Sub
    End Class

End Namespace
