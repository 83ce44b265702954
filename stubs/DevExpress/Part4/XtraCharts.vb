' Stand-in for the DevExpress namespace DevExpress.XtraCharts: only the types and members that LineWin uses, on Windows Forms.
' ChartControl draws its series template (a pie) from its data source with GDI+: Mono's
' System.Windows.Forms.DataVisualization only raises paint events and draws no series.

Namespace DevExpress.XtraCharts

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

    Public Class ChartTitle
        Public Property Text As String
    End Class

    Public Class SimpleDiagram3D
        Implements ISupportInitialize

        Public Property Dimension As Integer
        Public Property RotationMatrixSerializable As String
        ''' <summary>
        ''' RotationMatrixSerializable and the three Runtime flags are only stored in this stub; the
        ''' drawing never reads them. DevExpress uses them to set the 3D view and to let the user
        ''' rotate, scroll or zoom it with the mouse.
        ''' </summary>
        Public Property RuntimeRotation As Boolean
        Public Property RuntimeScrolling As Boolean
        Public Property RuntimeZooming As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PiePointOptions
        Public Property PointView As PointView
        Public ReadOnly Property ValueNumericOptions As New NumericOptions
        Public ReadOnly Property PercentOptions As New PercentOptionsSet

        Public Class NumericOptions
            Public Property Format As NumericFormat
        End Class

        Public Class PercentOptionsSet
            Public Property ValueAsPercent As Boolean = True
        End Class
    End Class

    Public Class Pie3DSeriesLabel
        Implements ISupportInitialize

        ''' <summary>
        ''' LineVisible, Position and ResolveOverlappingMode are never read here. Labels are always
        ''' drawn one per slice just outside the pie, with no connector lines. DevExpress uses these
        ''' settings for connector lines, two-column placement and overlap handling.
        ''' </summary>
        Public Property LineVisible As Boolean
        Public Property PointOptions As PiePointOptions
        Public Property Position As PieSeriesLabelPosition
        Public Property ResolveOverlappingMode As ResolveOverlappingMode

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Pie3DSeriesView
        Implements ISupportInitialize

        Public Property SizeAsPercentage As Double = 100
        Public ReadOnly Property Titles As New List(Of SeriesTitle)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ChartControl
        Inherits UserControl
        Implements ISupportInitialize

        Private points As New List(Of KeyValuePair(Of String, Double))
        Private shownData As String

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        Public Property DataSource As Object
        Public Property Diagram As SimpleDiagram3D
        Public Property SeriesDataMember As String
        ''' <summary>
        ''' Only the series template is drawn from the data source. SeriesSerializable is stored but
        ''' never drawn, unlike DevExpress, which also shows these series.
        ''' </summary>
        Public Property SeriesSerializable As Series()
        Public ReadOnly Property SeriesTemplate As New SeriesTemplateSettings
        Public ReadOnly Property Legend As New LegendSettings
        Public ReadOnly Property Titles As New List(Of ChartTitle)

        Public Class SeriesTemplateSettings
            Public Property ArgumentDataMember As String
            Public Property ArgumentScaleType As ScaleType
            Public Property Label As Pie3DSeriesLabel
            Public Property LegendPointOptions As PiePointOptions
            Public Property SynchronizePointOptions As Boolean
            Public Property ValueDataMembersSerializable As String
            Public Property View As Pie3DSeriesView
        End Class

        ''' <summary>
        ''' This stub never reads the alignment, direction, spacing, antialiasing, border or shadow
        ''' settings. The legend is always a single left-aligned column below the pie. DevExpress
        ''' places and styles the legend by these settings.
        ''' </summary>
        Public Class LegendSettings
            Public Property AlignmentHorizontal As LegendAlignmentHorizontal
            Public Property AlignmentVertical As LegendAlignmentVertical
            Public Property Antialiasing As Boolean
            Public Property Direction As LegendDirection
            Public Property EquallySpacedItems As Boolean
            Public Property MaxHorizontalPercentage As Double
            Public Property MaxVerticalPercentage As Double
            Public ReadOnly Property Border As New VisibleSetting
            Public ReadOnly Property Shadow As New VisibleSetting
        End Class

        Public Class VisibleSetting
            Public Property Visible As Boolean = True
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>While the control exists, its data is read again whenever the application goes idle; the chart is rebuilt only when the data changed.</summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler Application.Idle, AddressOf RefreshData
            RefreshData(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler Application.Idle, AddressOf RefreshData
            MyBase.OnHandleDestroyed(e)
        End Sub

        Private Sub RefreshData(sender As Object, e As EventArgs)
            Dim read As List(Of KeyValuePair(Of String, Double)) = ReadPoints()
            Dim key As String = String.Join(ChrW(1), read.Select(Function(p) p.Key & ChrW(2) & p.Value.ToString("R")))
            If key = shownData Then Return
            shownData = key
            points = read
            Invalidate()
        End Sub

        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(91, 155, 213), Color.FromArgb(237, 125, 49), Color.FromArgb(165, 165, 165), Color.FromArgb(255, 192, 0),
                                                      Color.FromArgb(68, 114, 196), Color.FromArgb(112, 173, 71), Color.FromArgb(38, 68, 120), Color.FromArgb(158, 72, 14)}

        ''' <summary>Titles on top, the pie with value labels, the legend below.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim top As Integer = 4
            For Each t In Titles
                Using f As New Font(Font.FontFamily, Font.Size * 1.4F, FontStyle.Bold)
                    TextRenderer.DrawText(g, t.Text, f, New Rectangle(0, top, Width, f.Height + 4), ForeColor, TextFormatFlags.HorizontalCenter)
                    top += f.Height + 6
                End Using
            Next
            Dim labelFormat As String = FormatOf(If(SeriesTemplate.Label Is Nothing, Nothing, SeriesTemplate.Label.PointOptions))
            Dim legendFormat As String = FormatOf(SeriesTemplate.LegendPointOptions)
            Dim total As Double = points.Sum(Function(p) Math.Abs(p.Value))
            Dim legendHeight As Integer = Math.Min(points.Count * (Font.Height + 2), CInt(Height * If(Legend.MaxVerticalPercentage > 0, Legend.MaxVerticalPercentage, 30) / 100))
            ' The 3D look is imitated by drawing 12 darker copies of the flat pie, each shifted
            ' down by one pixel. DevExpress renders a true 3D pie, whose view follows the
            ' diagram's rotation.
            Dim depth As Integer = If(Diagram Is Nothing, 0, 12)
            Dim room As New Rectangle(0, top, Width, Height - top - legendHeight - 8)
            Dim size As Integer = CInt(Math.Min(room.Width * 0.6, room.Height - depth - 2 * Font.Height) * (If(SeriesTemplate.View Is Nothing, 100, SeriesTemplate.View.SizeAsPercentage) / 100))
            If size > 10 AndAlso total > 0 Then
                Dim pie As New Rectangle(room.X + (room.Width - size) \ 2, room.Y + (room.Height - size - depth) \ 2, size, size)
                For d As Integer = depth To 1 Step -1
                    DrawSlices(g, New Rectangle(pie.X, pie.Y + d, pie.Width, pie.Height), total, 0.7)
                Next
                DrawSlices(g, pie, total, 1.0)
                Dim angle As Double = -90
                For Each p In points
                    Dim sweep As Double = Math.Abs(p.Value) / total * 360
                    Dim mid As Double = (angle + sweep / 2) * Math.PI / 180
                    Dim cx As Double = pie.X + pie.Width / 2.0 + Math.Cos(mid) * (pie.Width / 2.0 + 14)
                    Dim cy As Double = pie.Y + pie.Height / 2.0 + Math.Sin(mid) * (pie.Height / 2.0 + 14)
                    Dim text As String = Shown(p.Value, total, labelFormat)
                    Dim sz As Size = TextRenderer.MeasureText(text, Font)
                    TextRenderer.DrawText(g, text, Font, New Point(CInt(cx - If(Math.Cos(mid) < 0, sz.Width, 0)), CInt(cy - sz.Height / 2)), ForeColor)
                    angle += sweep
                Next
            End If
            Dim y As Integer = Height - legendHeight - 4
            For i As Integer = 0 To points.Count - 1
                If y + Font.Height > Height Then Exit For
                Using b As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillRectangle(b, 6, y + 2, 10, 10)
                End Using
                TextRenderer.DrawText(g, points(i).Key & ": " & Shown(points(i).Value, total, legendFormat), Font, New Point(20, y), ForeColor)
                y += Font.Height + 2
            Next
        End Sub

        Private Sub DrawSlices(g As Graphics, pie As Rectangle, total As Double, shade As Double)
            Dim angle As Single = -90
            For i As Integer = 0 To points.Count - 1
                Dim sweep As Single = CSng(Math.Abs(points(i).Value) / total * 360)
                Dim c As Color = Palette(i Mod Palette.Length)
                Using b As New SolidBrush(Color.FromArgb(CInt(c.R * shade), CInt(c.G * shade), CInt(c.B * shade)))
                    If sweep > 0 Then g.FillPie(b, pie, angle, sweep)
                End Using
                angle += sweep
            Next
        End Sub

        Private Shared Function FormatOf(options As PiePointOptions) As String
            If options Is Nothing Then Return "N2"
            If options.ValueNumericOptions.Format = NumericFormat.Percent Then Return "P"
            Return "C"
        End Function

        Private Shared Function Shown(value As Double, total As Double, format As String) As String
            If format = "P" Then Return If(total = 0, 0.0, Math.Abs(value) / total).ToString("P1")
            Return value.ToString(format)
        End Function

        ''' <summary>
        ''' Argument and value per point: from the template's data members when the source has them,
        ''' else (a pivot grid) its row-area field against the sum of its data-area field.
        ''' </summary>
        Private Function ReadPoints() As List(Of KeyValuePair(Of String, Double))
            Dim result As New List(Of KeyValuePair(Of String, Double))
            Dim table As DataTable = TableOf(DataSource)
            Dim argument As String = SeriesTemplate.ArgumentDataMember
            Dim value As String = SeriesTemplate.ValueDataMembersSerializable
            If table Is Nothing OrElse Not (table.Columns.Contains(argument) AndAlso table.Columns.Contains(value)) Then
                If DataSource Is Nothing OrElse TypeOf DataSource Is DataTable OrElse TypeOf DataSource Is DataView Then Return result
                ' A pivot grid (another part's type): its data table and field areas, late bound.
                Dim pivot As Object = DataSource
                table = TableOf(pivot.DataSource)
                If table Is Nothing Then Return result
                argument = Nothing : value = Nothing
                For Each f As Object In CType(pivot.Fields, IEnumerable)
                    Dim areaName As String = f.Area.ToString()
                    If areaName = "RowArea" AndAlso argument Is Nothing Then argument = CStr(f.FieldName)
                    If areaName = "DataArea" AndAlso value Is Nothing Then value = CStr(f.FieldName)
                Next
                If argument Is Nothing OrElse value Is Nothing OrElse Not table.Columns.Contains(argument) OrElse Not table.Columns.Contains(value) Then Return result
            End If
            Dim sums As New Dictionary(Of String, Double)
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim k As String = Convert.ToString(row(argument))
                Dim v As Double = If(TypeOf row(value) Is DBNull, 0.0, Convert.ToDouble(row(value)))
                Dim sum As Double = 0
                sums.TryGetValue(k, sum)
                sums(k) = sum + v
            Next
            result.AddRange(sums)
            Return result
        End Function

        Private Shared Function TableOf(source As Object) As DataTable
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable)
            If TypeOf source Is DataView Then Return DirectCast(source, DataView).ToTable()
            If TypeOf source Is DataSet AndAlso DirectCast(source, DataSet).Tables.Count > 0 Then Return DirectCast(source, DataSet).Tables(0)
            Return Nothing
        End Function

    End Class

End Namespace
