' Stand-in for the DevExpress namespace DevExpress.Utils.Menu: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils.Menu

    Public Class DXMenuItem
        Private ReadOnly _click As EventHandler

        Protected Sub New()
        End Sub

        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            _click = click
        End Sub

        Public Property Caption As String
        Public Property Image As Image
        Public Property BeginGroup As Boolean

        ' The menu item that shows this one.
        Friend Overridable Function CreateStripItem() As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption, Image)
            If _click IsNot Nothing Then AddHandler mi.Click, Sub(s, e) _click(Me, EventArgs.Empty)
            Return mi
        End Function
    End Class

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)
    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem

        Public ReadOnly Property Items As New DXMenuItemCollection

        Friend Overrides Function CreateStripItem() As ToolStripItem
            Dim mi = DirectCast(MyBase.CreateStripItem(), ToolStripMenuItem)
            Fill(mi.DropDownItems)
            Return mi
        End Function

        Friend Sub Fill(items As ToolStripItemCollection)
            For Each i In Me.Items
                If i.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                items.Add(i.CreateStripItem())
            Next
        End Sub
    End Class

    ' A menu of an editor container (a grid); Init takes where it was asked for, Show opens it at the mouse.
    Public Class BaseEditorContainerMenu(Of T)
        Inherits DXSubMenuItem

        Public Overridable Sub Init(info As Object)
        End Sub

        Public Overridable Sub Show(position As Point)
            Dim m As New ContextMenuStrip()
            Fill(m.Items)
            If m.Items.Count > 0 Then m.Show(Cursor.Position)
        End Sub
    End Class

End Namespace
