' Stand-in for the DevExpress namespace DevExpress.XtraTreeList.Nodes: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraTreeList.Nodes

    Public Class TreeListNode
    End Class

End Namespace
