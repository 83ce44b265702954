' Stand-in for the DevExpress namespace DevExpress.Map: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Map

    Public Class CoordPoint
    End Class

End Namespace
