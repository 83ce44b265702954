' Stand-in for the DevExpress namespace DevExpress.XtraTreeList: only the types and members that LineWin uses, on Windows Forms.
' TreeList hosts a TreeView; its data source's rows become nodes under the row whose ID is their ParentID.
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Class BeforeCollapseEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public Property CanCollapse As Boolean = True
        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub
    End Class

    Public Class CustomDrawNodeCellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Cache As GraphicsCache
        Public ReadOnly Property CellText As String
        Public ReadOnly Property Appearance As New AppearanceObjectEx
        Public Property Handled As Boolean
        Public Sub New(node As TreeListNode, g As Graphics, bounds As Rectangle, cellText As String, font As Font)
            Me.Node = node
            Me.Bounds = bounds
            Me.Cache = New GraphicsCache(g)
            Me.CellText = cellText
            Appearance.Font = font
        End Sub
    End Class

    Public Enum DrawFocusRectStyle
        [Default]
        [None]
    End Enum

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldNode As TreeListNode
        Public ReadOnly Property Node As TreeListNode
        Public Sub New(oldNode As TreeListNode, node As TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub
    End Class

    Public Class GetSelectImageEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property FocusedNode As Boolean
        Public Property NodeImageIndex As Integer = -1
        Public Sub New(node As TreeListNode, focused As Boolean)
            Me.Node = node
            Me.FocusedNode = focused
        End Sub
    End Class

    Public Class TreeListOptionsView
        Public Property ShowColumns As Boolean = True
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowButtons As Boolean = True
        Public Property ShowRoot As Boolean = True
        Public Property FocusRectStyle As DrawFocusRectStyle
    End Class

    Public Class TreeListOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
    End Class

    Public Class TreeListOptionsBehavior
        ''' <summary>
        ''' This stub's TreeList never reads Editable and has no in-place editors, whereas
        ''' DevExpress uses this option to allow or block editing of cells.
        ''' </summary>
        Public Property Editable As Boolean = True
    End Class

    Public Class TreeListAppearances
        Public ReadOnly Property Row As New AppearanceObjectEx
        Public ReadOnly Property Empty As New AppearanceObjectEx
    End Class

    Public Class TreeList
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>
        ''' The key and parent fields are fixed to ID and ParentID here, whereas DevExpress exposes
        ''' KeyFieldName and ParentFieldName properties with these names as their defaults.
        ''' </summary>
        Private Const KeyField As String = "ID"
        Private Const ParentField As String = "ParentID"

        Private ReadOnly _tree As TreeView
        Private _dataSource As Object
        Private _list As IList
        Private _props As PropertyDescriptorCollection
        Private _bindingList As IBindingList
        Private ReadOnly _nodes As New List(Of TreeListNode)
        Private _focused As TreeListNode
        Private _syncing As Boolean
        Private _selectImageList As Object

        Public ReadOnly Property Columns As New TreeListColumnCollection
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public ReadOnly Property OptionsMenu As New TreeListOptionsMenu
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property Appearance As New TreeListAppearances
        Public Property TreeLevelWidth As Integer = 18
        Public Property MinWidth As Integer

        Public Event FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs)
        Public Event GetSelectImage(sender As Object, e As GetSelectImageEventArgs)
        Public Event CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs)
        Public Event BeforeCollapse(sender As Object, e As BeforeCollapseEventArgs)

        Public Sub New()
            _tree = New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False, .DrawMode = TreeViewDrawMode.OwnerDrawText, .FullRowSelect = True}
            Controls.Add(_tree)
            AddHandler _tree.AfterSelect, AddressOf Tree_AfterSelect
            AddHandler _tree.DrawNode, AddressOf Tree_DrawNode
            AddHandler _tree.BeforeCollapse, AddressOf Tree_BeforeCollapse
            AddHandler _tree.Click, Sub(s, e) OnClick(e)
            AddHandler _tree.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _tree.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _tree.MouseDown, Sub(s, e) OnMouseDown(e)
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
                _list = Nothing : _props = Nothing
                If value IsNot Nothing Then
                    _list = TryCast(ListBindingHelper.GetList(value), IList)
                    _props = ListBindingHelper.GetListItemProperties(value)
                End If
                _bindingList = TryCast(_list, IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
                Rebuild()
            End Set
        End Property

        Public Property SelectImageList As Object
            Get
                Return _selectImageList
            End Get
            Set(value As Object)
                _selectImageList = value
                _tree.ImageList = ToImageList(value)
            End Set
        End Property

        ' The images of an image collection, read late-bound.
        Private Shared Function ToImageList(source As Object) As ImageList
            If source Is Nothing Then Return Nothing
            If TypeOf source Is ImageList Then Return DirectCast(source, ImageList)
            Try
                Dim il As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
                Dim images As Object = source.Images
                For Each img As Object In CType(images, IEnumerable)
                    If TypeOf img Is Image Then il.Images.Add(DirectCast(img, Image))
                Next
                Return If(il.Images.Count > 0, il, Nothing)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                _tree.Invalidate()
            Else
                Rebuild()
            End If
        End Sub

        Friend Function ValueOf(item As Object, field As String) As Object
            If _props Is Nothing OrElse item Is Nothing Then Return Nothing
            Dim pd = _props.Find(field, True)
            If pd Is Nothing Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing AndAlso drv.Row.RowState = DataRowState.Deleted Then Return Nothing
            Return pd.GetValue(item)
        End Function

        ''' <summary>
        ''' Unlike DevExpress, which shows each visible column as its own cell under a header, this
        ''' stub joins the display texts of the visible columns into one TreeView label. The texts
        ''' are ordered by VisibleIndex and separated by two spaces.
        ''' </summary>
        Private Function NodeText(node As TreeListNode) As String
            Dim vis = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            Return String.Join("  ", vis.Select(Function(c) node.GetDisplayText(c)))
        End Function

        Private Sub Rebuild()
            Dim oldKey = If(_focused IsNot Nothing, ValueOf(_focused.Item, KeyField), Nothing)
            _syncing = True
            Try
                _tree.BeginUpdate()
                _tree.Nodes.Clear()
                _nodes.Clear()
                If _list IsNot Nothing Then
                    Dim byKey As New Dictionary(Of String, TreeListNode)
                    For Each item In _list
                        Dim n As New TreeListNode(Me, item)
                        n.ViewNode.Text = NodeText(n)
                        _nodes.Add(n)
                        Dim k = ValueOf(item, KeyField)
                        If k IsNot Nothing AndAlso Not TypeOf k Is DBNull AndAlso Not byKey.ContainsKey(k.ToString()) Then byKey.Add(k.ToString(), n)
                    Next
                    For Each n In _nodes
                        Dim p = ValueOf(n.Item, ParentField)
                        Dim parent As TreeListNode = Nothing
                        If p IsNot Nothing AndAlso Not TypeOf p Is DBNull Then byKey.TryGetValue(p.ToString(), parent)
                        If parent IsNot Nothing AndAlso parent IsNot n Then
                            parent.ViewNode.Nodes.Add(n.ViewNode)
                        Else
                            _tree.Nodes.Add(n.ViewNode)
                        End If
                    Next
                End If
                _tree.EndUpdate()
            Finally
                _syncing = False
            End Try
            UpdateImages()
            Dim keep = If(oldKey Is Nothing, Nothing, _nodes.FirstOrDefault(Function(n) Object.Equals(ValueOf(n.Item, KeyField), oldKey)))
            SetFocusedNode(If(keep, If(_tree.Nodes.Count > 0, CType(_tree.Nodes(0).Tag, TreeListNode), Nothing)))
        End Sub

        Private Sub UpdateImages()
            If _tree.ImageList Is Nothing Then Return
            For Each n In _nodes
                Dim e As New GetSelectImageEventArgs(n, n Is _focused)
                RaiseEvent GetSelectImage(Me, e)
                If e.NodeImageIndex >= 0 Then
                    n.ViewNode.ImageIndex = e.NodeImageIndex
                    n.ViewNode.SelectedImageIndex = e.NodeImageIndex
                End If
            Next
        End Sub

        Public Property FocusedNode As TreeListNode
            Get
                Return _focused
            End Get
            Set(value As TreeListNode)
                SetFocusedNode(value)
            End Set
        End Property

        Private Sub SetFocusedNode(node As TreeListNode)
            If node Is _focused Then Return
            Dim old = _focused
            _focused = node
            _syncing = True
            _tree.SelectedNode = If(node Is Nothing, Nothing, node.ViewNode)
            _syncing = False
            UpdateImages()
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, node))
        End Sub

        Private Sub Tree_AfterSelect(sender As Object, e As TreeViewEventArgs)
            If _syncing Then Return
            SetFocusedNode(If(e.Node Is Nothing, Nothing, CType(e.Node.Tag, TreeListNode)))
        End Sub

        Private Sub Tree_BeforeCollapse(sender As Object, e As TreeViewCancelEventArgs)
            Dim a As New BeforeCollapseEventArgs(CType(e.Node.Tag, TreeListNode))
            RaiseEvent BeforeCollapse(Me, a)
            e.Cancel = Not a.CanCollapse
        End Sub

        ''' <summary>
        ''' In this stub CustomDrawNodeCell is raised once per node for the whole label, and its
        ''' arguments carry no column, whereas DevExpress raises it for each cell.
        ''' </summary>
        Private Sub Tree_DrawNode(sender As Object, e As DrawTreeNodeEventArgs)
            Dim node = TryCast(e.Node.Tag, TreeListNode)
            If node Is Nothing OrElse e.Bounds.IsEmpty Then
                e.DrawDefault = True
                Return
            End If
            Dim a As New CustomDrawNodeCellEventArgs(node, e.Graphics, e.Bounds, e.Node.Text, If(e.Node.NodeFont, _tree.Font))
            RaiseEvent CustomDrawNodeCell(Me, a)
            If Not a.Handled Then e.DrawDefault = True
        End Sub

        Public ReadOnly Property AllNodesCount As Integer
            Get
                Return _nodes.Count
            End Get
        End Property

        Public Function FindNodeByFieldValue(fieldName As String, value As Object) As TreeListNode
            For Each n In _nodes
                Dim v = ValueOf(n.Item, fieldName)
                If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                If v.Equals(value) OrElse String.Equals(Convert.ToString(v), Convert.ToString(value)) Then Return n
            Next
            Return Nothing
        End Function

        Public Sub ExpandAll()
            _tree.ExpandAll()
        End Sub

        ' Focuses the next visible node.
        Public Sub MoveNext()
            If _focused Is Nothing Then Return
            Dim nx = _focused.ViewNode.NextVisibleNode
            If nx Is Nothing AndAlso _focused.ViewNode.Nodes.Count > 0 Then nx = _focused.ViewNode.Nodes(0)
            If nx IsNot Nothing Then SetFocusedNode(CType(nx.Tag, TreeListNode))
        End Sub

        ''' <summary>
        ''' Only ShowHorzLines, ShowButtons and ShowRoot reach the TreeView here, and ShowHorzLines
        ''' switches its tree lines. ShowColumns, ShowIndicator and ShowVertLines change nothing,
        ''' unlike in DevExpress.
        ''' </summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Not Appearance.Empty.BackColor.IsEmpty Then _tree.BackColor = Appearance.Empty.BackColor
            If Not Appearance.Row.BackColor.IsEmpty Then _tree.BackColor = Appearance.Row.BackColor
            _tree.ShowLines = OptionsView.ShowHorzLines
            _tree.ShowPlusMinus = OptionsView.ShowButtons
            _tree.ShowRootLines = OptionsView.ShowRoot
            _tree.Indent = Math.Max(TreeLevelWidth, 5)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
