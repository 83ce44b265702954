' Stand-in for the DevExpress namespace DevExpress.XtraReports.UI: only the types and members that LineWin uses, on Windows Forms.
' The report keeps what its designer file builds; ReportLayout (XtraReports.UI.Layout.vb) lays it out on pages.
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>A report element: position and size in report units, look, bindings and child controls.</summary>
    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler

        Private Shared ReadOnly DefaultReportFont As New Font("Times New Roman", 9.75!)
        Friend Parent As XRControl
        Friend X, Y, W, H As Single
        Private _font As Font
        Private _padding As PaddingInfo
        Private _alignment As TextAlignment?
        Private _borders As BorderSide?
        Private _foreColor As Color?

        Public Property Name As String
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100
        Public Property CanGrow As Boolean = True
        Public Property WordWrap As Boolean = True
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Single = 1
        Public Property BorderDashStyle As BorderDashStyle
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        Public ReadOnly Property Controls As XRControlCollection

        Public Sub New()
            Controls = New XRControlCollection(Me)
        End Sub

        Public Property LocationFloat As DevExpress.Utils.PointFloat
            Get
                Return New DevExpress.Utils.PointFloat(X, Y)
            End Get
            Set(value As DevExpress.Utils.PointFloat)
                X = value.X : Y = value.Y
            End Set
        End Property

        Public Property LocationF As PointF
            Get
                Return New PointF(X, Y)
            End Get
            Set(value As PointF)
                X = value.X : Y = value.Y
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return New SizeF(W, HeightF)
            End Get
            Set(value As SizeF)
                W = value.Width : HeightF = value.Height
            End Set
        End Property

        Public Property WidthF As Single
            Get
                Return W
            End Get
            Set(value As Single)
                W = value
            End Set
        End Property

        Public Overridable Property HeightF As Single
            Get
                Return H
            End Get
            Set(value As Single)
                H = value
            End Set
        End Property

        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Return DefaultReportFont
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                If _padding IsNot Nothing Then Return _padding
                If Parent IsNot Nothing Then Return Parent.Padding
                Return New PaddingInfo(0, 0, 0, 0, 100)
            End Get
            Set(value As PaddingInfo)
                _padding = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                If _alignment.HasValue Then Return _alignment.Value
                If Parent IsNot Nothing Then Return Parent.TextAlignment
                Return TextAlignment.TopLeft
            End Get
            Set(value As TextAlignment)
                _alignment = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                If _borders.HasValue Then Return _borders.Value
                If Parent IsNot Nothing AndAlso Not TypeOf Parent Is Band Then Return Parent.Borders
                Return BorderSide.None
            End Get
            Set(value As BorderSide)
                _borders = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If _foreColor.HasValue Then Return _foreColor.Value
                If Parent IsNot Nothing Then Return Parent.ForeColor
                Return Color.Black
            End Get
            Set(value As Color)
                _foreColor = value
            End Set
        End Property

        ''' <summary>Moves the control to the front of its parent's controls (printed last, over the others).</summary>
        Public Sub BringToFront()
            If Parent Is Nothing Then Return
            Parent.Controls.Remove(Me)
            Parent.Controls.Add(Me)
        End Sub

        ''' <summary>The report this control belongs to.</summary>
        Friend ReadOnly Property RootReport As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return CType(c, XtraReport)
            End Get
        End Property

        Friend Function OnBeforePrint() As Boolean
            Dim e As New PrintEventArgs
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function

        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseForeColor As Boolean = True
    End Class

    ''' <summary>Child controls; adding one makes this control its parent.</summary>
    Public Class XRControlCollection
        Inherits Collection(Of XRControl)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Sub AddRange(controls As XRControl())
            For Each c In controls
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XRControl)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)
        Public Sub AddRange(bindings As XRBinding())
            For Each b In bindings
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>Binds a control property to a data field ("Table.Field"), with an optional format string.</summary>
    Public Class XRBinding
        Friend ReadOnly PropertyName As String
        Friend ReadOnly DataSource As Object
        Friend ReadOnly DataMember As String
        Public Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    ''' <summary>Sets a property from an expression ([Field], [A]+[B], sumSum([Field]), ...) when the event runs.</summary>
    Public Class ExpressionBinding
        Friend ReadOnly EventName, PropertyName, Expression As String
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub
    End Class

    Public Class GroupField
        Friend ReadOnly FieldName As String
        Friend ReadOnly SortOrder As XRColumnSortOrder
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    ''' <summary>A horizontal strip of the report (header, detail, footer ...).</summary>
    Public Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak
        Public Property KeepTogether As Boolean
    End Class

    Public Class BandCollection
        Inherits Collection(Of Band)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Sub AddRange(bands As Band())
            For Each b In bands
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Band)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
        Public Property PrintOn As PrintOnPages
        Public Property Expanded As Boolean = True
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property MultiColumn As New MultiColumn
        Public ReadOnly Property SortFields As New List(Of GroupField)
    End Class

    Public Class MultiColumn
        Public Property ColumnWidth As Single
        Public Property ColumnSpacing As Single
        Public Property ColumnCount As Integer = 1
        Public Property Layout As ColumnLayout
        Public Property Mode As MultiColumnMode
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property Level As Integer
        Public Property RepeatEveryPage As Boolean
        Public Property GroupUnion As GroupUnion
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property Level As Integer
        Public Property PrintAtBottom As Boolean
    End Class

    ''' <summary>What a report and its detail reports share: bands and data.</summary>
    Public Class XtraReportBase
        Inherits Band
        Public ReadOnly Property Bands As BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property FilterString As String = ""
        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub
    End Class

    ''' <summary>A report printed for each row of its master, from a related table or its own data source.</summary>
    Public Class DetailReportBand
        Inherits XtraReportBase
        Public Property Level As Integer
    End Class

    Public Enum GroupUnion
        [None]
        [WholePage]
    End Enum

    Public Enum HorizontalAnchorStyles
        [None]
        [Left]
    End Enum

    Public Enum LineDirection
        [Horizontal]
        [Vertical]
        [Slant]
        [BackSlant]
    End Enum

    Public Enum MultiColumnMode
        [None]
        [UseColumnCount]
        [UseColumnWidth]
    End Enum

    Public Enum PageBreak
        [None]
        [BeforeBand]
        [BeforeBandExceptFirstEntry]
        [AfterBand]
        [AfterBandExceptLastEntry]
    End Enum

    Public Enum PrintOnPages
        [AllPages]
        [NotWithReportHeader]
        [NotWithReportFooter]
    End Enum

    ''' <summary>Shows a report in a preview window or prints it.</summary>
    Public Class ReportPrintTool
        Inherits PrintTool
        Public Sub New(report As DevExpress.XtraReports.IReport)
            Me.New(report, True)
        End Sub
        ''' <summary>
        ''' The createDocument argument is ignored in this stub: the document is always made on
        ''' first use through XtraReport.DocumentSystem, and only once. In DevExpress, passing True
        ''' makes the report create its document in the constructor.
        ''' </summary>
        Public Sub New(report As DevExpress.XtraReports.IReport, createDocument As Boolean)
            MyBase.New(Function() CType(report, XtraReport).DocumentSystem())
        End Sub
    End Class

    Public Enum ReportUnit
        [HundredthsOfAnInch]
        [TenthsOfAMillimeter]
    End Enum

    Public Enum SnappingMode
        [None]
        [SnapToGrid]
    End Enum

    Public Enum SummaryFunc
        [Sum]
        [Avg]
        [Count]
        [Median]
        [RecordNumber]
        [RunningSum]
        [Custom]
    End Enum

    Public Class SummaryGetResultEventArgs
        Inherits EventArgs
        Public Property Result As Object
        Public Property Handled As Boolean
    End Class

    Public Enum SummaryRunning
        [None]
        [Group]
        [Page]
        [Report]
    End Enum

    <Flags>
    Public Enum VerticalAnchorStyles
        [None] = 0
        [Top] = 1
        [Bottom] = 2
        [Both] = 3
    End Enum

    Public Enum XRColumnSortOrder
        [None]
        [Ascending]
        [Descending]
    End Enum

    ''' <summary>A control whose text is printed (labels, table cells).</summary>
    Public Class XRFieldEmbeddableControl
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRFieldEmbeddableControl
        Public Event SummaryGetResult As EventHandler(Of SummaryGetResultEventArgs)
        Public Event SummaryReset As EventHandler
        Public Event SummaryRowChanged As EventHandler
        Public Property Summary As New XRSummary
        Public Property Multiline As Boolean
        Public Property AutoWidth As Boolean
        Public Property Angle As Single
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property Bookmark As String
        Public Property BookmarkParent As XRControl
        Public Property NullValueText As String = ""
        Public Property TextFormatString As String = ""

        Friend Sub OnSummaryReset()
            RaiseEvent SummaryReset(Me, EventArgs.Empty)
        End Sub
        Friend Sub OnSummaryRowChanged()
            RaiseEvent SummaryRowChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub OnSummaryGetResult(e As SummaryGetResultEventArgs)
            RaiseEvent SummaryGetResult(Me, e)
        End Sub
    End Class

    ''' <summary>Totals a label's bound field over a group, page or the report.</summary>
    Public Class XRSummary
        Public Property FormatString As String = ""
        Public Property Running As SummaryRunning
        Public Property IgnoreNullValues As Boolean
        Public Property Func As SummaryFunc
        Friend LastResult As Object
        ''' <summary>The total computed when its label was last printed.</summary>
        Public Function GetResult() As Object
            Return LastResult
        End Function
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase
        Public Property AutoModule As Boolean
        Public Property ShowText As Boolean = True
        Public Property [Module] As Single = 2
        Public Property Alignment As TextAlignment
    End Class

    Public Class XRCheckBox
        Inherits XRControl
        Friend Checked As Boolean
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineDirection As LineDirection
        Public Property LineWidth As Single = 1
        Public Property LineStyle As DashStyle
    End Class

    Public Class XRPageBreak
        Inherits XRControl
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property RunningBand As Band
        Public Property PageInfo As PageInfo
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Sizing As ImageSizeMode
        Public Property Image As Image
        Public Property ImageSource As DevExpress.XtraPrinting.Drawing.ImageSource
            Get
                Return _source
            End Get
            Set(value As DevExpress.XtraPrinting.Drawing.ImageSource)
                _source = value
                If value IsNot Nothing Then Image = value.Image
            End Set
        End Property
        Private _source As DevExpress.XtraPrinting.Drawing.ImageSource
    End Class

    Public Class XRPivotGrid
        Inherits XRControl
        Public Property DataMember As String
        Public ReadOnly Property Fields As New List(Of DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField)
        Public ReadOnly Property OptionsPrint As New XRPivotGridOptionsPrint
    End Class

    Public Class XRPivotGridOptionsPrint
        Public Property FilterSeparatorBarPadding As Integer
    End Class

    ''' <summary>Rich text (RTF or HTML), printed as its plain text.</summary>
    Public Class XRRichText
        Inherits XRControl
        Public Property SerializableRtfString As String
        Public Property Rtf As String
        Public Property Html As String
    End Class

    Public Class XRShape
        Inherits XRControl
        Public Property Shape As DevExpress.XtraPrinting.Shape.ShapeBase
        Public Property Angle As Integer
        Public Property LineWidth As Integer = 1
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1
    End Class

    Public Class XRControlStyle
        Public Property Name As String
        Public Property Font As Font
        Public Property TextAlignment As TextAlignment
    End Class

    Public Class ReportPrintOptions
        Public Property DetailCountOnEmptyDataSource As Integer = 1
    End Class

    ''' <summary>A report: bands and controls from its designer file, its data, and the pages CreateDocument lays out.</summary>
    Public Class XtraReport
        Inherits XtraReportBase
        Implements DevExpress.XtraReports.IReport

        Private _ps As PrintingSystem
        Private _unit As ReportUnit
        Friend CurrentRows As New List(Of ReportLayout.Level)

        Public Sub New()
            Dpi = 100
        End Sub

        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Landscape As Boolean
        Public Property Version As String
        Public Property ScriptLanguage As ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property SnapToGrid As Boolean
        Public Property SnappingMode As SnappingMode
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public Property HorizontalContentSplitting As HorizontalContentSplitting
        Public Property Bookmark As String
        Public ReadOnly Property ReportPrintOptions As New ReportPrintOptions
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)

        Public Property ReportUnit As ReportUnit
            Get
                Return _unit
            End Get
            Set(value As ReportUnit)
                ' In this stub a new unit changes only Dpi, to 254 or 100. Control positions and
                ' sizes, Margins, PageWidth and PageHeight keep their numbers as they were. In
                ' XtraReports, setting ReportUnit also converts the report's measurements into the
                ' new unit.
                _unit = value
                Dpi = If(value = ReportUnit.TenthsOfAMillimeter, 254, 100)
            End Set
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                If _ps Is Nothing Then _ps = New PrintingSystem With {.Document = New PageList}
                Return _ps
            End Get
        End Property

        ''' <summary>The laid-out pages (empty before CreateDocument).</summary>
        Public ReadOnly Property Pages As PageList
            Get
                Return PrintingSystem.Document
            End Get
        End Property

        ''' <summary>Lays the report out on pages from its bands and data.</summary>
        Public Sub CreateDocument()
            Dim pages = New ReportLayout(Me).Run()
            PrintingSystem.Document = pages
            _created = True
            OnAfterPrint()
        End Sub
        Private _created As Boolean

        ''' <summary>The printing system with the document made (for preview and print).</summary>
        Friend Function DocumentSystem() As PrintingSystem
            If Not _created Then CreateDocument()
            Return PrintingSystem
        End Function

        ''' <summary>The value of a field in the row being printed.</summary>
        Public Function GetCurrentColumnValue(columnName As String) As Object
            For i = CurrentRows.Count - 1 To 0 Step -1
                Dim v As Object = Nothing
                If CurrentRows(i).TryGet(columnName, v) Then Return v
            Next
            Return Nothing
        End Function

        ''' <summary>Writes the printed texts as CSV, a line per printed band and the texts left to right.</summary>
        Public Sub ExportToCsv(path As String)
            Dim ps = DocumentSystem()
            Dim rows As New List(Of List(Of String))
            Dim key As Integer = -2
            Dim line As List(Of KeyValuePair(Of Single, String)) = Nothing
            For i = 0 To ps.Document.Count - 1
                Dim p = ps.Document(i)
                For Each it In p.Items.Where(Function(x) x.Kind = ItemKind.Text)
                    If it.RowKey <> key OrElse line Is Nothing Then
                        If line IsNot Nothing Then rows.Add(line.OrderBy(Function(kv) kv.Key).Select(Function(kv) kv.Value).ToList())
                        line = New List(Of KeyValuePair(Of Single, String))
                        key = it.RowKey
                    End If
                    line.Add(New KeyValuePair(Of Single, String)(it.Bounds.X, PageRenderer.PageText(ps, i, p, it)))
                Next
            Next
            If line IsNot Nothing Then rows.Add(line.OrderBy(Function(kv) kv.Key).Select(Function(kv) kv.Value).ToList())
            ExportWriter.WriteCsv(path, rows, ",", System.Text.Encoding.UTF8)
        End Sub
    End Class

End Namespace
