' Stand-in for the DevExpress namespace DevExpress.XtraPrinting.Shape: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrinting.Shape

    Public MustInherit Class ShapeBase
    End Class

    Public Class ShapeLine
        Inherits ShapeBase
    End Class

    Public Class ShapeRectangle
        Inherits ShapeBase
    End Class

End Namespace
