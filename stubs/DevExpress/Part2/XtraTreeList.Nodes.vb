' Stand-in for the DevExpress namespace DevExpress.XtraTreeList.Nodes: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.XtraTreeList.Columns

Namespace DevExpress.XtraTreeList.Nodes

    ' One record of a TreeList, shown by a TreeNode.
    Public Class TreeListNode
        Friend ReadOnly Item As Object
        Friend ReadOnly Owner As TreeList
        Friend ReadOnly ViewNode As TreeNode

        Friend Sub New(owner As TreeList, item As Object)
            Me.Owner = owner
            Me.Item = item
            ViewNode = New TreeNode With {.Tag = Me}
        End Sub

        Public Function GetValue(column As Object) As Object
            Dim field = If(TypeOf column Is TreeListColumn, DirectCast(column, TreeListColumn).FieldName, Convert.ToString(column))
            Return Owner.ValueOf(Item, field)
        End Function

        Public Function GetDisplayText(column As Object) As String
            Dim v = GetValue(column)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return Convert.ToString(v)
        End Function

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return ViewNode.Nodes.Count > 0
            End Get
        End Property

        ''' <summary>
        ''' Read-only in this stub and true only for the focused node, whereas DevExpress lets code
        ''' set it and can track several selected nodes at once.
        ''' </summary>
        Public ReadOnly Property Selected As Boolean
            Get
                Return Owner.FocusedNode Is Me
            End Get
        End Property

        Public ReadOnly Property ParentNode As TreeListNode
            Get
                Return If(ViewNode.Parent Is Nothing, Nothing, CType(ViewNode.Parent.Tag, TreeListNode))
            End Get
        End Property
    End Class

End Namespace
