' Stand-in for the DevExpress namespace DevExpress.XtraReports.UI: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraReports.UI

    Public Class Band
    End Class

    Public Class BottomMarginBand
    End Class

    Public Class DetailBand
    End Class

    Public Class DetailReportBand
    End Class

    Public Class ExpressionBinding
    End Class

    Public Class GroupField
    End Class

    Public Class GroupFooterBand
    End Class

    Public Class GroupHeaderBand
    End Class

    Public Enum GroupUnion
        [WholePage]
    End Enum

    Public Enum HorizontalAnchorStyles
        [Left]
    End Enum

    Public Enum LineDirection
        [BackSlant]
        [Vertical]
        [Horizontal]
    End Enum

    Public Enum MultiColumnMode
        [UseColumnWidth]
        [UseColumnCount]
    End Enum

    Public Enum PageBreak
        [BeforeBandExceptFirstEntry]
        [AfterBandExceptLastEntry]
        [AfterBand]
        [None]
    End Enum

    Public Class PageFooterBand
    End Class

    Public Class PageHeaderBand
    End Class

    Public Enum PrintOnPages
        [NotWithReportFooter]
        [NotWithReportHeader]
    End Enum

    Public Class ReportFooterBand
    End Class

    Public Class ReportHeaderBand
    End Class

    Public Class ReportPrintTool
    End Class

    Public Enum ReportUnit
        [TenthsOfAMillimeter]
    End Enum

    Public Enum SnappingMode
        [SnapToGrid]
    End Enum

    Public Enum SummaryFunc
        [RecordNumber]
        [Custom]
        [RunningSum]
        [Avg]
        [Median]
        [Count]
    End Enum

    Public Class SummaryGetResultEventArgs
        Inherits EventArgs
    End Class

    Public Enum SummaryRunning
        [Group]
        [Report]
        [Page]
    End Enum

    Public Class TopMarginBand
    End Class

    <Flags>
    Public Enum VerticalAnchorStyles
        [Bottom] = 1
        [Top] = 2
        [Both] = 4
    End Enum

    Public Class XRBarCode
    End Class

    Public Class XRBinding
    End Class

    Public Class XRCheckBox
    End Class

    Public Enum XRColumnSortOrder
        [Ascending]
        [Descending]
    End Enum

    Public Class XRControl
    End Class

    Public Class XRControlStyle
    End Class

    Public Class XRFieldEmbeddableControl
    End Class

    Public Class XRLabel
    End Class

    Public Class XRLine
    End Class

    Public Class XRPageBreak
    End Class

    Public Class XRPageInfo
    End Class

    Public Class XRPanel
    End Class

    Public Class XRPictureBox
    End Class

    Public Class XRPivotGrid
    End Class

    Public Class XRRichText
    End Class

    Public Class XRShape
    End Class

    Public Class XRSummary
    End Class

    Public Class XRTable
    End Class

    Public Class XRTableCell
    End Class

    Public Class XRTableRow
    End Class

    Public Class XtraReport
    End Class

End Namespace
