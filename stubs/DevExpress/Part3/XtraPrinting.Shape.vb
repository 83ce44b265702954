' Stand-in for the DevExpress namespace DevExpress.XtraPrinting.Shape: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrinting.Shape

    Public Class ShapeLine
    End Class

    Public Class ShapeRectangle
    End Class

End Namespace
