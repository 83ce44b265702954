' Stand-in for the DevExpress namespace DevExpress.XtraTreeList.Columns: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
    End Class

End Namespace
