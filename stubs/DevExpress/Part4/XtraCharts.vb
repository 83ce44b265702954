' Stand-in for the DevExpress namespace DevExpress.XtraCharts: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraCharts

    Public Class ChartControl
    End Class

    Public Class ChartTitle
    End Class

    Public Enum LegendAlignmentHorizontal
        [Center]
    End Enum

    Public Enum LegendAlignmentVertical
        [Bottom]
    End Enum

    Public Enum LegendDirection
        [LeftToRight]
    End Enum

    Public Enum NumericFormat
        [Currency]
        [Percent]
    End Enum

    Public Class Pie3DSeriesLabel
    End Class

    Public Class Pie3DSeriesView
    End Class

    Public Class PiePointOptions
    End Class

    Public Enum PieSeriesLabelPosition
        [TwoColumns]
    End Enum

    Public Enum PointView
        [Values]
    End Enum

    Public Enum ResolveOverlappingMode
        [Default]
    End Enum

    Public Enum ScaleType
        [Qualitative]
    End Enum

    Public Class Series
    End Class

    Public Class SeriesTitle
    End Class

    Public Class SimpleDiagram3D
    End Class

End Namespace
