' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.BandedGrid: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class AdvBandedGridView
    End Class

    Public Class BandedGridColumn
    End Class

    Public Class GridBand
    End Class

End Namespace
