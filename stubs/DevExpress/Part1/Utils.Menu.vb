' Stand-in for the DevExpress namespace DevExpress.Utils.Menu: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils.Menu

    Public Class BaseEditorContainerMenu(Of T)
    End Class

    Public Class DXMenuItem
    End Class

    Public Class DXSubMenuItem
    End Class

End Namespace
