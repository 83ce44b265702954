' Stand-in for the DevExpress report engine: lays an XtraReport out on pages from its own bands, controls and data.
' Report header once, page header/footer on every page, group headers/footers where group field values change,
' a detail band per row of the data member, detail reports per master row, summaries, page numbers; a label's own
' [FIELD] text filled from the row, barcodes drawn by ZXing.Net, pivot grids as a table of sums.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Friend Class ReportLayout

        ''' <summary>The rows of one report level (the report or a detail report) and where printing is in them.</summary>
        Friend Class Level
            Public Owner As XtraReportBase
            Public Rows As New List(Of Object)
            Public Index As Integer = -1
            Public PageFirst As Integer = -1, PageLast As Integer = -1
            Public ReadOnly GroupStart As New Dictionary(Of GroupHeaderBand, Integer)
            Public ReadOnly GroupEnd As New Dictionary(Of GroupHeaderBand, Integer)

            Public Function TryGet(field As String, ByRef value As Object) As Boolean
                If Index < 0 OrElse Index >= Rows.Count Then Return False
                Return ReportLayout.TryGetValue(Rows(Index), field, value)
            End Function
        End Class

        Private ReadOnly R As XtraReport
        Private ReadOnly levels As List(Of Level)
        Private ReadOnly pages As New PageList
        Private k, pageW, pageH, mL, mR, mT, mB As Single
        Private page As Page
        Private y, contentTop As Single
        Private pageHeader As PageHeaderBand, pageFooter As PageFooterBand
        Private topMargin As TopMarginBand, bottomMargin As BottomMarginBand
        Private rowKey As Integer
        Private nextRun As Integer
        Private breakPending As Boolean
        Private reportHeaderOnFirstPage As Boolean
        Private ReadOnly repeating As New List(Of GroupHeaderBand)
        Private ReadOnly runKeys As New Dictionary(Of Band, Integer)
        Private ReadOnly entries As New Dictionary(Of Band, Integer)
        Private ReadOnly opened As New Dictionary(Of GroupHeaderBand, Integer)
        Private pageHeaderItems As New List(Of PageItem)
        Private cancelled As New HashSet(Of XRControl)
        ' multi-column detail: current column, top and height of the current line of columns;
        ' down then across: whether columns are being filled and how far down the current one is
        Private colIndex As Integer, colTop, colHeight, colY As Single, downActive As Boolean

        Public Sub New(report As XtraReport)
            R = report
            levels = report.CurrentRows
        End Sub

        Public Function Run() As PageList
            levels.Clear()
            If Not R.OnBeforePrint() Then Return pages
            ' Any unit other than tenths of a millimetre is read as hundredths of an inch here, so
            ' a report set to ReportUnit.Pixels is laid out at 100 units per inch, while
            ' DevExpress lays out pixel units at 96 per inch.
            Dim upi As Single = If(R.ReportUnit = ReportUnit.TenthsOfAMillimeter, 254.0!, 100.0!)
            k = 72.0! / upi
            pageW = R.PageWidth : pageH = R.PageHeight
            If R.Landscape AndAlso pageW < pageH Then pageW = R.PageHeight : pageH = R.PageWidth
            mL = R.Margins.Left : mR = R.Margins.Right : mT = R.Margins.Top : mB = R.Margins.Bottom
            pageHeader = R.Bands.OfType(Of PageHeaderBand).FirstOrDefault()
            pageFooter = R.Bands.OfType(Of PageFooterBand).FirstOrDefault()
            topMargin = R.Bands.OfType(Of TopMarginBand).FirstOrDefault()
            bottomMargin = R.Bands.OfType(Of BottomMarginBand).FirstOrDefault()
            Dim rh = R.Bands.OfType(Of ReportHeaderBand).FirstOrDefault()
            reportHeaderOnFirstPage = rh IsNot Nothing AndAlso rh.Visible
            Dim rows = TopRows()
            PrintLevel(R, rows)
            EndPage()
            NumberRuns()
            For i = 0 To pages.Count - 1
                pages(i).Number = i + 1 : pages(i).Total = pages.Count
            Next
            levels.Clear()
            Return pages
        End Function

#Region "data"

        Friend Shared Function TryGetValue(row As Object, field As String, ByRef value As Object) As Boolean
            If row Is Nothing Then Return False
            If TypeOf row Is DataRowView Then row = CType(row, DataRowView).Row
            If TypeOf row Is DataRow Then
                Dim dr = CType(row, DataRow)
                If Not dr.Table.Columns.Contains(field) Then Return False
                value = dr(field)
                Return True
            End If
            Dim pd = TypeDescriptor.GetProperties(row).Find(field, True)
            If pd Is Nothing Then Return False
            value = pd.GetValue(row)
            Return True
        End Function

        Private Shared Function FieldOf(member As String) As String
            If member Is Nothing Then Return ""
            Return member.Substring(member.LastIndexOf("."c) + 1).Trim("["c, "]"c)
        End Function

        ''' <summary>A field of the row being printed, innermost report level first.</summary>
        Private Function Lookup(field As String) As Object
            For i = levels.Count - 1 To 0 Step -1
                Dim v As Object = Nothing
                If levels(i).TryGet(field, v) Then Return v
            Next
            Return Nothing
        End Function

        Private Shared Function RowsOf(table As DataTable, filter As String) As List(Of Object)
            Dim view As New DataView(table)
            If Not String.IsNullOrWhiteSpace(filter) Then
                Try
                    view.RowFilter = filter
                Catch ex As Exception
                End Try
            End If
            Return view.Cast(Of Object).ToList()
        End Function

        Private Function TopRows() As List(Of Object)
            If R.DataSource Is Nothing Then Return Enumerable.Repeat(Of Object)(Nothing, Math.Max(0, R.ReportPrintOptions.DetailCountOnEmptyDataSource)).ToList()
            Dim table = DataAccess.ToTable(R.DataSource, R.DataMember)
            If table IsNot Nothing Then Return RowsOf(table, R.FilterString)
            If TypeOf R.DataSource Is IEnumerable Then Return CType(R.DataSource, IEnumerable).Cast(Of Object).ToList()
            Return New List(Of Object)
        End Function

        ''' <summary>Rows of a detail report: the master row's child rows through the relation its data member names, or its own table.</summary>
        Private Function DetailRows(dr As DetailReportBand, master As Level) As List(Of Object)
            ' with neither data source nor data member it prints once per master row, with that row's values
            If dr.DataSource Is Nothing AndAlso String.IsNullOrEmpty(dr.DataMember) Then
                If master.Index < 0 OrElse master.Index >= master.Rows.Count Then Return New List(Of Object)
                Return New List(Of Object) From {master.Rows(master.Index)}
            End If
            Dim src = dr.DataSource
            If src Is Nothing Then src = levels.Select(Function(l) l.Owner.DataSource).LastOrDefault(Function(s) s IsNot Nothing)
            If TypeOf src Is BindingSource Then src = CType(src, BindingSource).DataSource
            Dim member = If(dr.DataMember, "")
            Dim ds = TryCast(src, DataSet)
            If ds IsNot Nothing AndAlso member.Contains(".") Then
                Dim rel = FieldOf(member)
                If ds.Relations.Contains(rel) Then
                    Dim relation = ds.Relations(rel)
                    Dim mrow As Object = If(master.Index >= 0 AndAlso master.Index < master.Rows.Count, master.Rows(master.Index), Nothing)
                    If TypeOf mrow Is DataRowView Then mrow = CType(mrow, DataRowView).Row
                    Dim all = RowsOf(relation.ChildTable, dr.FilterString)
                    If TypeOf mrow Is DataRow AndAlso CType(mrow, DataRow).Table Is relation.ParentTable Then
                        Dim children = New HashSet(Of DataRow)(CType(mrow, DataRow).GetChildRows(relation))
                        Return all.Where(Function(v) children.Contains(CType(v, DataRowView).Row)).ToList()
                    End If
                    Return all
                End If
            End If
            Dim table = DataAccess.ToTable(src, member)
            If table Is Nothing Then Return New List(Of Object)
            Return RowsOf(table, dr.FilterString)
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an = a Is Nothing OrElse TypeOf a Is DBNull, bn = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            Try
                Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            Catch ex As Exception
                Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
            End Try
        End Function

        Private Function SortRows(rows As List(Of Object), fields As List(Of GroupField)) As List(Of Object)
            If fields.Count = 0 Then Return rows
            Dim indexed = rows.Select(Function(r, i) New KeyValuePair(Of Integer, Object)(i, r)).ToList()
            indexed.Sort(Function(p, q)
                             For Each f In fields
                                 If f.SortOrder = XRColumnSortOrder.None Then Continue For
                                 Dim a As Object = Nothing, b As Object = Nothing
                                 TryGetValue(p.Value, f.FieldName, a)
                                 TryGetValue(q.Value, f.FieldName, b)
                                 Dim c = CompareValues(a, b)
                                 If c <> 0 Then Return If(f.SortOrder = XRColumnSortOrder.Descending, -c, c)
                             Next
                             Return p.Key.CompareTo(q.Key)
                         End Function)
            Return indexed.Select(Function(p) p.Value).ToList()
        End Function

        Private Shared Function GroupKey(g As GroupHeaderBand, row As Object) As String
            Dim parts As New List(Of String)
            For Each f In g.GroupFields
                Dim v As Object = Nothing
                TryGetValue(row, f.FieldName, v)
                parts.Add(DataAccess.Display(v))
            Next
            Return String.Join(ChrW(1), parts)
        End Function

#End Region

#Region "levels and bands"

        Private Sub PrintLevel(owner As XtraReportBase, rows As List(Of Object))
            Dim lvl As New Level With {.Owner = owner}
            Dim detail = owner.Bands.OfType(Of DetailBand).FirstOrDefault()
            Dim groups = owner.Bands.OfType(Of GroupHeaderBand).OrderByDescending(Function(g) g.Level).ToList()
            Dim footers = owner.Bands.OfType(Of GroupFooterBand).ToList()
            Dim details = owner.Bands.OfType(Of DetailReportBand).OrderBy(Function(d) d.Level).ToList()
            Dim sortFields = groups.SelectMany(Function(g) g.GroupFields).ToList()
            If detail IsNot Nothing Then sortFields.AddRange(detail.SortFields)
            lvl.Rows = SortRows(rows, sortFields)
            levels.Add(lvl)
            Dim n = lvl.Rows.Count
            ' the report header and the first page header print with the first row's values
            If n > 0 Then lvl.Index = 0
            If owner Is R Then NewPage()
            PrintBand(owner.Bands.OfType(Of ReportHeaderBand).FirstOrDefault())
            For i = 0 To n - 1
                lvl.Index = i
                Dim changeAt = -1
                For gi = 0 To groups.Count - 1
                    If i = 0 OrElse GroupKey(groups(gi), lvl.Rows(i)) <> GroupKey(groups(gi), lvl.Rows(i - 1)) Then changeAt = gi : Exit For
                Next
                If changeAt >= 0 Then
                    If i > 0 Then
                        lvl.Index = i - 1
                        For gi = groups.Count - 1 To changeAt Step -1
                            PrintBand(FooterOf(footers, groups(gi)), False)
                        Next
                        lvl.Index = i
                    End If
                    For gi = changeAt To groups.Count - 1
                        Dim g = groups(gi)
                        Dim last = i
                        While last + 1 < n AndAlso Enumerable.Range(0, gi + 1).All(Function(o) GroupKey(groups(o), lvl.Rows(last + 1)) = GroupKey(groups(o), lvl.Rows(i)))
                            last += 1
                        End While
                        lvl.GroupStart(g) = i : lvl.GroupEnd(g) = last
                        ' a page break before a group footer starts each group after the first on a new page
                        ' (GKObrJed3Report sets it when each group is to print separately)
                        Dim count As Integer = 0
                        opened.TryGetValue(g, count)
                        opened(g) = count + 1
                        Dim f = FooterOf(footers, g)
                        If f IsNot Nothing AndAlso f.Visible AndAlso (f.PageBreak = PageBreak.BeforeBand OrElse (f.PageBreak = PageBreak.BeforeBandExceptFirstEntry AndAlso count > 0)) Then
                            FlushColumns()
                            If y > contentTop Then BreakPage()
                        End If
                        runKeys(g) = nextRun : nextRun += 1
                        repeating.Remove(g)
                        PrintBand(g)
                        If g.RepeatEveryPage Then repeating.Add(g)
                    Next
                End If
                ' the level's last row is the band's last entry (PageBreak.AfterBandExceptLastEntry)
                PrintBand(detail, i = n - 1)
                For Each d In details
                    If d.Visible Then
                        If d.OnBeforePrint() AndAlso d.Visible Then
                            Dim childRows = DetailRows(d, lvl)
                            If childRows.Count > 0 Then PrintLevel(d, childRows)
                        End If
                    End If
                Next
            Next
            lvl.Index = n - 1
            If n > 0 Then
                For gi = groups.Count - 1 To 0 Step -1
                    PrintBand(FooterOf(footers, groups(gi)), True)
                    repeating.Remove(groups(gi))
                Next
                For Each f In footers.Where(Function(x) Not groups.Any(Function(g) g.Level = x.Level))
                    PrintBand(f, True)
                Next
            End If
            Dim rf = owner.Bands.OfType(Of ReportFooterBand).FirstOrDefault()
            PrintBand(rf, atBottom:=rf IsNot Nothing AndAlso rf.PrintAtBottom)
            If owner Is R AndAlso rf IsNot Nothing AndAlso rf.Visible AndAlso pageHeader IsNot Nothing AndAlso pageHeader.PrintOn = PrintOnPages.NotWithReportFooter Then
                page.Items.RemoveAll(Function(it) pageHeaderItems.Contains(it))
            End If
            ' the report's own rows stay for the last page footer
            If owner IsNot R Then levels.Remove(lvl)
        End Sub

        Private Shared Function FooterOf(footers As List(Of GroupFooterBand), g As GroupHeaderBand) As GroupFooterBand
            Return footers.FirstOrDefault(Function(f) f.Level = g.Level)
        End Function

        Private ReadOnly Property Bottom As Single
            Get
                Return pageH - mB - If(pageFooter IsNot Nothing AndAlso pageFooter.Visible, pageFooter.HeightF, 0)
            End Get
        End Property

        Private Sub NewPage()
            page = New Page With {.Width = pageW * k, .Height = pageH * k}
            pageHeaderItems = New List(Of PageItem)
            pages.Add(page)
            For Each l In levels
                l.PageFirst = -1 : l.PageLast = -1
            Next
            colIndex = 0
            y = mT
            If topMargin IsNot Nothing AndAlso topMargin.Controls.Count > 0 Then PlaceAt(topMargin, 0, 0)
            If pageHeader IsNot Nothing AndAlso Not (pageHeader.PrintOn = PrintOnPages.NotWithReportHeader AndAlso pages.Count = 1 AndAlso reportHeaderOnFirstPage) Then
                Dim before = page.Items.Count
                If pageHeader.Visible AndAlso pageHeader.OnBeforePrint() AndAlso pageHeader.Visible Then y += PlaceAt(pageHeader, 0, y)
                pageHeaderItems = page.Items.Skip(before).ToList()
            End If
            For Each g In repeating.ToList()
                y += PlaceAt(g, 0, y)
            Next
            contentTop = y
        End Sub

        Private Sub EndPage()
            FlushColumns()
            ' The page footer prints on every page here whatever its PrintOn is set to, while
            ' DevExpress leaves it off the pages that hold the report header or report footer when
            ' PrintOn asks for that.
            If pageFooter IsNot Nothing AndAlso pageFooter.Visible AndAlso pageFooter.OnBeforePrint() AndAlso pageFooter.Visible Then PlaceAt(pageFooter, 0, pageH - mB - pageFooter.HeightF)
            If bottomMargin IsNot Nothing AndAlso bottomMargin.Controls.Count > 0 Then PlaceAt(bottomMargin, 0, pageH - mB)
        End Sub

        Private Sub BreakPage()
            EndPage()
            NewPage()
        End Sub

        Private Sub FlushColumns()
            If colIndex > 0 OrElse downActive Then y = colTop + colHeight
            colIndex = 0
            downActive = False
        End Sub

        ''' <summary>Columns of a multi-column detail band, and their width.</summary>
        Private Function Columns(d As DetailBand, ByRef width As Single) As Integer
            Dim mc = d.MultiColumn
            Dim usable = pageW - mL - mR
            If mc.Mode = MultiColumnMode.UseColumnCount AndAlso mc.ColumnCount > 1 Then
                width = (usable - mc.ColumnSpacing * (mc.ColumnCount - 1)) / mc.ColumnCount
                Return mc.ColumnCount
            End If
            If mc.Mode = MultiColumnMode.UseColumnWidth AndAlso mc.ColumnWidth > 0 Then
                width = mc.ColumnWidth
                Return Math.Max(1, CInt(Math.Floor((usable + mc.ColumnSpacing) / (mc.ColumnWidth + mc.ColumnSpacing))))
            End If
            Return 1
        End Function

        ''' <summary>Prints a band where the page has got to, starting a new page when it does not fit or its page break asks.</summary>
        Private Sub PrintBand(b As Band, Optional lastEntry As Boolean = False, Optional atBottom As Boolean = False)
            If b Is Nothing OrElse Not b.Visible Then Return
            ' the band's own BeforePrint may read its summaries' GetResult()
            For Each c In b.Controls
                EvaluateSummaries(c, b)
            Next
            If Not b.OnBeforePrint() OrElse Not b.Visible Then Return
            Dim count As Integer = 0
            entries.TryGetValue(b, count)
            entries(b) = count + 1
            Dim colW As Single
            Dim cols = If(TypeOf b Is DetailBand, Columns(CType(b, DetailBand), colW), 1)
            If cols = 1 Then FlushColumns()
            ' A before-band page break set on a group footer is not taken where the footer prints;
            ' it is taken before the group's header instead (see PrintLevel), while DevExpress
            ' breaks the page just before the footer itself.
            If Not TypeOf b Is GroupFooterBand AndAlso ((b.PageBreak = PageBreak.BeforeBand AndAlso y > contentTop) OrElse (b.PageBreak = PageBreak.BeforeBandExceptFirstEntry AndAlso count > 0)) Then
                FlushColumns()
                BreakPage()
            End If
            Dim items As New List(Of PageItem)
            Dim h = RenderBand(b, items)
            If cols > 1 AndAlso CType(b, DetailBand).MultiColumn.Layout = ColumnLayout.DownThenAcross Then
                ' down the first column to the foot of the page, then down the next
                Dim spacing = CType(b, DetailBand).MultiColumn.ColumnSpacing
                If Not downActive Then colTop = y : colY = y : colHeight = 0 : colIndex = 0 : downActive = True
                If colY + h > Bottom AndAlso colY > colTop Then
                    colIndex += 1
                    colY = colTop
                    If colIndex >= cols Then
                        BreakPage()
                        colTop = y : colY = y : colHeight = 0 : colIndex = 0 : downActive = True
                    End If
                End If
                Place(items, colIndex * (colW + spacing), colY)
                colY += h
                colHeight = Math.Max(colHeight, colY - colTop)
            ElseIf cols > 1 Then
                Dim spacing = CType(b, DetailBand).MultiColumn.ColumnSpacing
                If colIndex = 0 Then
                    If y + h > Bottom AndAlso y > contentTop Then BreakPage()
                    colTop = y : colHeight = 0
                End If
                Place(items, colIndex * (colW + spacing), colTop)
                colHeight = Math.Max(colHeight, h)
                colIndex += 1
                If colIndex >= cols Then FlushColumns()
            Else
                If y + h > Bottom AndAlso y > contentTop Then BreakPage()
                If atBottom AndAlso y < Bottom - h Then y = Bottom - h
                Place(items, 0, y)
                y += h
            End If
            If TypeOf b Is DetailBand Then
                Dim lvl = levels.LastOrDefault(Function(l) l.Owner Is b.Parent)
                If lvl IsNot Nothing Then
                    If lvl.PageFirst < 0 Then lvl.PageFirst = lvl.Index
                    lvl.PageLast = lvl.Index
                End If
            End If
            b.OnAfterPrint()
            If breakPending OrElse b.PageBreak = PageBreak.AfterBand OrElse (b.PageBreak = PageBreak.AfterBandExceptLastEntry AndAlso Not lastEntry) Then
                breakPending = False
                BreakPage()
            End If
        End Sub

        ''' <summary>Places a band at a fixed position (page header/footer, margins); returns its height.</summary>
        Private Function PlaceAt(b As Band, x As Single, top As Single) As Single
            Dim items As New List(Of PageItem)
            Dim h = RenderBand(b, items)
            Place(items, x, top)
            b.OnAfterPrint()
            breakPending = False
            Return h
        End Function

        ''' <summary>Moves items made relative to a band (in report units) onto the page (in points).</summary>
        Private Sub Place(items As List(Of PageItem), x As Single, top As Single)
            Dim ox = (mL + x) * k, oy = top * k
            For Each it In items
                it.Bounds.Offset(ox, oy)
                it.LineFrom = New PointF(it.LineFrom.X + ox, it.LineFrom.Y + oy)
                it.LineTo = New PointF(it.LineTo.X + ox, it.LineTo.Y + oy)
                page.Items.Add(it)
            Next
        End Sub

        ''' <summary>Renders a band's controls (binding values, summaries, BeforePrint) and returns the band's height after growing.</summary>
        Private Function RenderBand(b As Band, items As List(Of PageItem)) As Single
            rowKey += 1
            For Each c In b.Controls
                Evaluate(c, b)
            Next
            ' every control's BeforePrint runs before any is drawn, so a handler may change another control's text
            Dim saved = cancelled
            cancelled = New HashSet(Of XRControl)
            For Each c In b.Controls.ToList()
                RaiseBeforePrint(c)
            Next
            ' a multi-column detail band is as wide as one of its columns
            Dim boxW As Single = pageW - mL - mR, colW As Single
            If TypeOf b Is DetailBand AndAlso Columns(CType(b, DetailBand), colW) > 1 Then boxW = colW
            If b.BackColor.A > 0 Then items.Add(New PageItem With {.Kind = ItemKind.Box, .Bounds = New RectangleF(0, 0, boxW * k, b.HeightF * k), .BackColor = b.BackColor, .RowKey = rowKey})
            Dim placed As New List(Of Tuple(Of XRControl, List(Of PageItem), Single))
            For Each c In b.Controls.ToList()
                Dim own As New List(Of PageItem)
                Dim grow = RenderControl(c, 0, 0, own)
                If grow >= 0 Then placed.Add(Tuple.Create(c, own, grow))
            Next
            ' controls below a control that grew move down with it
            Dim height As Single = b.HeightF
            Dim shifts As New Dictionary(Of XRControl, Single)
            For Each p In placed.OrderBy(Function(t) t.Item1.Y)
                Dim c = p.Item1
                Dim shift As Single = 0
                For Each q In placed
                    If shifts.ContainsKey(q.Item1) AndAlso q.Item1.Y + q.Item1.HeightF <= c.Y + 0.01 Then shift = Math.Max(shift, shifts(q.Item1) + q.Item3)
                Next
                shifts(c) = shift
                For Each it In p.Item2
                    it.Bounds.Offset(0, shift * k)
                    it.LineFrom = New PointF(it.LineFrom.X, it.LineFrom.Y + shift * k)
                    it.LineTo = New PointF(it.LineTo.X, it.LineTo.Y + shift * k)
                    it.RowKey = rowKey
                    items.Add(it)
                Next
                If p.Item3 > 0 OrElse shift > 0 Then height = Math.Max(height, c.Y + c.HeightF + shift + p.Item3)
            Next
            ' controls anchored to the bottom follow a band that grew: anchored top and bottom they stretch, else they move down
            Dim grown = (height - b.HeightF) * k
            If grown > 0 Then
                For Each p In placed.Where(Function(t) (t.Item1.AnchorVertical And VerticalAnchorStyles.Bottom) <> 0)
                    Dim stretch = (p.Item1.AnchorVertical And VerticalAnchorStyles.Top) <> 0
                    For Each it In p.Item2
                        If it.Kind = ItemKind.Line Then
                            it.LineTo = New PointF(it.LineTo.X, it.LineTo.Y + grown)
                            If Not stretch OrElse it.LineFrom.X <> it.LineTo.X Then it.LineFrom = New PointF(it.LineFrom.X, it.LineFrom.Y + grown)
                        ElseIf stretch Then
                            it.Bounds.Height += grown
                        Else
                            it.Bounds.Offset(0, grown)
                        End If
                    Next
                Next
            End If
            cancelled = saved
            Return height
        End Function

        Private Sub RaiseBeforePrint(c As XRControl)
            If Not c.OnBeforePrint() Then cancelled.Add(c)
            For Each child In c.Controls.ToList()
                RaiseBeforePrint(child)
            Next
        End Sub

#End Region

#Region "controls"

        Private Shared Function Format(v As Object, fs As String, nullText As String) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return nullText
            If String.IsNullOrEmpty(fs) Then Return Convert.ToString(v)
            Try
                Return String.Format(Globalization.CultureInfo.CurrentCulture, fs, v)
            Catch ex As FormatException
                Return Convert.ToString(v)
            End Try
        End Function

        ''' <summary>Sets a control's text (and other bound properties) from its bindings, expressions and summary, for the row being printed.</summary>
        Private Sub Evaluate(c As XRControl, band As Band)
            Dim label = TryCast(c, XRLabel)
            Dim nullText = If(label IsNot Nothing, label.NullValueText, "")
            Dim textFormat = If(label IsNot Nothing, label.TextFormatString, "")
            For Each bnd In c.DataBindings
                Dim field = FieldOf(bnd.DataMember)
                ' Only bindings to Text, Rtf, Html, Image or ImageSource, and CheckState or
                ' Checked have an effect in this stub; a binding to any other property, such as
                ' Tag or NavigateUrl, is ignored, while DevExpress sets whichever bindable
                ' property the binding names.
                Select Case bnd.PropertyName
                    Case "Text"
                        If label IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None Then
                            Dim result = Summarize(label, band, label.Summary.Running, label.Summary.Func, field)
                            label.Summary.LastResult = result
                            c.Text = Format(result, If(label.Summary.FormatString <> "", label.Summary.FormatString, If(bnd.FormatString <> "", bnd.FormatString, textFormat)), nullText)
                        Else
                            c.Text = Format(Lookup(field), If(bnd.FormatString <> "", bnd.FormatString, textFormat), nullText)
                        End If
                    Case "Rtf"
                        If TypeOf c Is XRRichText Then CType(c, XRRichText).Rtf = DataAccess.Display(Lookup(field))
                    Case "Html"
                        If TypeOf c Is XRRichText Then CType(c, XRRichText).Html = DataAccess.Display(Lookup(field))
                    Case "Image", "ImageSource"
                        If TypeOf c Is XRPictureBox Then CType(c, XRPictureBox).Image = ToImage(Lookup(field))
                    Case "CheckState", "Checked"
                        If TypeOf c Is XRCheckBox Then
                            Dim v = Lookup(field)
                            CType(c, XRCheckBox).Checked = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso (Convert.ToString(v) = "1" OrElse Convert.ToString(v).Equals("True", StringComparison.OrdinalIgnoreCase) OrElse Convert.ToString(v) = "Checked")
                        End If
                End Select
            Next
            ' Only expression bindings on Text are applied here; one on another property, such as
            ' Visible or ForeColor, changes nothing, while DevExpress evaluates expression
            ' bindings for any bindable property of the control.
            For Each e In c.ExpressionBindings
                If e.PropertyName = "Text" Then c.Text = Format(EvaluateExpression(e.Expression, label, band), textFormat, nullText)
            Next
            If label IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None AndAlso c.DataBindings.Count = 0 AndAlso c.ExpressionBindings.Count = 0 AndAlso label.Summary.Func = SummaryFunc.Custom Then
                label.Summary.LastResult = Summarize(label, band, label.Summary.Running, SummaryFunc.Custom, "")
                c.Text = Format(label.Summary.LastResult, label.Summary.FormatString, nullText)
            End If
            ' with no field to sum, a record number or running sum numbers the rows
            If label IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None AndAlso c.DataBindings.Count = 0 AndAlso c.ExpressionBindings.Count = 0 AndAlso (label.Summary.Func = SummaryFunc.RecordNumber OrElse label.Summary.Func = SummaryFunc.RunningSum) Then
                label.Summary.LastResult = Summarize(label, band, label.Summary.Running, SummaryFunc.RecordNumber, "")
                c.Text = Format(label.Summary.LastResult, label.Summary.FormatString, nullText)
            End If
            For Each child In c.Controls
                Evaluate(child, band)
            Next
        End Sub

        Private Sub EvaluateSummaries(c As XRControl, band As Band)
            Dim label = TryCast(c, XRLabel)
            If label IsNot Nothing AndAlso (label.Summary.Running <> SummaryRunning.None OrElse label.ExpressionBindings.Any(Function(e) e.Expression.TrimStart().StartsWith("sum"))) Then
                Evaluate(c, band)
                Return
            End If
            For Each child In c.Controls
                EvaluateSummaries(child, band)
            Next
        End Sub

        ''' <summary>A label's own text with each bracketed field name filled from the row being printed ([FIELD] or [FIELD!format]);
        ''' a name that is no field of the row stays as written. Bound text is printed as it is.</summary>
        Private Function MailMerge(c As XRControl) As String
            Dim text = c.Text
            If String.IsNullOrEmpty(text) OrElse Not text.Contains("[") Then Return text
            If c.DataBindings.Any(Function(b) b.PropertyName = "Text") OrElse c.ExpressionBindings.Any(Function(e) e.PropertyName = "Text") Then Return text
            Dim label = TryCast(c, XRLabel)
            Dim nullText = If(label IsNot Nothing, label.NullValueText, "")
            Return System.Text.RegularExpressions.Regex.Replace(text, "\[([^\[\]!]+)(?:!([^\[\]]*))?\]",
                Function(m)
                    Dim v As Object = Nothing, found = False
                    For i = levels.Count - 1 To 0 Step -1
                        If levels(i).TryGet(m.Groups(1).Value.Trim(), v) Then found = True : Exit For
                    Next
                    If Not found Then Return m.Value
                    Dim fs = m.Groups(2).Value
                    If fs <> "" AndAlso Not fs.Contains("{") Then fs = "{0:" & fs & "}"
                    If fs = "" AndAlso label IsNot Nothing Then fs = label.TextFormatString
                    Return Format(v, fs, nullText)
                End Function)
        End Function

        Private Shared Function ToImage(v As Object) As Image
            If TypeOf v Is Image Then Return CType(v, Image)
            If TypeOf v Is Byte() Then
                Try
                    Return Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                Catch ex As Exception
                End Try
            End If
            Return Nothing
        End Function

        ''' <summary>The expressions the reports use: [Field], numbers, + and -, sumSum/sumCount/sumAvg/sumRecordNumber([Field]).</summary>
        Private Function EvaluateExpression(expr As String, label As XRLabel, band As Band) As Object
            Dim s = expr.Trim()
            Dim m = System.Text.RegularExpressions.Regex.Match(s, "^sum(\w+)\(\[([^\]]+)\]\)$")
            If m.Success Then
                ' Any name after "sum" other than Count, Avg, Median or RecordNumber is computed
                ' as a plain sum here. For example, sumMax([Qty]) over 2, 5 and 3 gives 10, while
                ' DevExpress gives the named aggregate, 5.
                Dim func = SummaryFunc.Sum
                Select Case m.Groups(1).Value.ToLowerInvariant()
                    Case "count" : func = SummaryFunc.Count
                    Case "avg" : func = SummaryFunc.Avg
                    Case "median" : func = SummaryFunc.Median
                    Case "recordnumber" : func = SummaryFunc.RecordNumber
                End Select
                Dim running = If(label IsNot Nothing, label.Summary.Running, SummaryRunning.None)
                If running = SummaryRunning.None Then running = If(TypeOf band Is GroupHeaderBand OrElse TypeOf band Is GroupFooterBand, SummaryRunning.Group, SummaryRunning.Report)
                Dim result = Summarize(label, band, running, func, FieldOf(m.Groups(2).Value))
                If label IsNot Nothing Then label.Summary.LastResult = result
                Return result
            End If
            ' Only field references, numbers, + and - are evaluated. An expression with another
            ' operator or function, such as Iif(...) or [A] * 2, is returned as its own text. One
            ' that begins and ends with a bracket, such as [A] * [B], finds no field and prints
            ' the null text. DevExpress evaluates its full expression language instead.
            Dim terms = System.Text.RegularExpressions.Regex.Split(s, "(?<=[\]\d])\s*([+-])\s*(?=[\[\d])")
            If terms.Length = 1 Then
                Dim t = terms(0).Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then Return Lookup(FieldOf(t))
                Return t
            End If
            Dim total As Decimal = 0, sign As Integer = 1
            For Each t In terms
                Select Case t.Trim()
                    Case "+" : sign = 1
                    Case "-" : sign = -1
                    Case Else
                        Dim v As Object = If(t.Trim().StartsWith("["), Lookup(FieldOf(t.Trim())), CObj(t.Trim()))
                        If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then total += sign * Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture)
                End Select
            Next
            Return total
        End Function

        ''' <summary>The rows a summary covers, by where its label is printed and how it runs.</summary>
        Private Function SummaryRange(band As Band, running As SummaryRunning, ByRef lvl As Level) As Tuple(Of Integer, Integer)
            Dim owner = TryCast(band.Parent, XtraReportBase)
            lvl = levels.LastOrDefault(Function(l) l.Owner Is owner)
            If lvl Is Nothing Then lvl = levels.LastOrDefault()
            If lvl Is Nothing Then Return Tuple.Create(0, -1)
            Dim cur = lvl.Index
            Dim last = lvl.Rows.Count - 1
            Dim pageFirst = If(lvl.PageFirst >= 0, lvl.PageFirst, cur)
            Dim group As GroupHeaderBand = Nothing
            If TypeOf band Is GroupHeaderBand Then group = CType(band, GroupHeaderBand)
            If TypeOf band Is GroupFooterBand Then group = lvl.GroupStart.Keys.FirstOrDefault(Function(g) g.Level = CType(band, GroupFooterBand).Level AndAlso g.Parent Is owner)
            Dim lvlOwner = lvl.Owner
            Dim inner = lvl.GroupStart.Keys.Where(Function(g) g.Parent Is lvlOwner).OrderBy(Function(g) g.Level).FirstOrDefault()
            ' a report's total in the page header is the whole report's, as in its header
            If TypeOf band Is PageHeaderBand AndAlso running = SummaryRunning.Report Then Return Tuple.Create(0, last)
            If TypeOf band Is PageHeaderBand OrElse TypeOf band Is PageFooterBand Then
                cur = lvl.PageLast
                Select Case running
                    Case SummaryRunning.Page : Return Tuple.Create(pageFirst, cur)
                    Case SummaryRunning.Group : Return Tuple.Create(If(inner IsNot Nothing, lvl.GroupStart(inner), 0), cur)
                    Case Else : Return Tuple.Create(0, cur)
                End Select
            End If
            If running = SummaryRunning.Page Then Return Tuple.Create(pageFirst, cur)
            If TypeOf band Is ReportHeaderBand OrElse TypeOf band Is ReportFooterBand Then Return Tuple.Create(0, last)
            If group IsNot Nothing Then
                If running = SummaryRunning.Group Then Return Tuple.Create(lvl.GroupStart(group), lvl.GroupEnd(group))
                Return Tuple.Create(0, lvl.GroupEnd(group))
            End If
            If running = SummaryRunning.Group AndAlso inner IsNot Nothing Then Return Tuple.Create(lvl.GroupStart(inner), cur)
            Return Tuple.Create(0, cur)
        End Function

        ''' <summary>Computes a summary of a field over the rows its label covers (Custom: the label's summary events).</summary>
        Private Function Summarize(label As XRLabel, band As Band, running As SummaryRunning, func As SummaryFunc, field As String) As Object
            Dim lvl As Level = Nothing
            Dim range = SummaryRange(band, running, lvl)
            If lvl Is Nothing Then Return Nothing
            Dim a = Math.Max(0, range.Item1), b = Math.Min(lvl.Rows.Count - 1, range.Item2)
            If func = SummaryFunc.Custom Then
                Dim saved = lvl.Index
                label.OnSummaryReset()
                For i = a To b
                    lvl.Index = i
                    label.OnSummaryRowChanged()
                Next
                lvl.Index = saved
                Dim e As New SummaryGetResultEventArgs
                label.OnSummaryGetResult(e)
                Return e.Result
            End If
            If func = SummaryFunc.RecordNumber Then Return Math.Max(0, b - a + 1)
            Dim values As New List(Of Decimal)
            For i = a To b
                Dim v As Object = Nothing
                TryGetValue(lvl.Rows(i), field, v)
                If v Is Nothing OrElse TypeOf v Is DBNull Then
                    If label Is Nothing OrElse Not label.Summary.IgnoreNullValues Then values.Add(0)
                    Continue For
                End If
                Dim d As Decimal
                If Decimal.TryParse(Convert.ToString(v), d) OrElse TypeOf v Is IConvertible AndAlso Decimal.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then values.Add(d) Else values.Add(0)
            Next
            Select Case func
                Case SummaryFunc.Count : Return values.Count
                Case SummaryFunc.Avg : Return If(values.Count = 0, 0D, values.Sum() / values.Count)
                Case SummaryFunc.Median
                    If values.Count = 0 Then Return 0D
                    Dim s = values.OrderBy(Function(x) x).ToList()
                    Return If(s.Count Mod 2 = 1, s(s.Count \ 2), (s(s.Count \ 2 - 1) + s(s.Count \ 2)) / 2)
                ' Any other summary function, such as Min, Max or DCount, gives the sum of the
                ' values here. For example, Max over 4 and 7 prints 11, while DevExpress computes
                ' the function the summary names.
                Case Else : Return values.Sum()
            End Select
        End Function

        ''' <summary>Plain text of rich text: RTF through a RichTextBox, HTML without its tags.</summary>
        Private Shared Function PlainText(rt As XRRichText) As String
            If Not String.IsNullOrEmpty(rt.Html) AndAlso rt.Html.Contains("<") Then
                Return System.Net.WebUtility.HtmlDecode(System.Text.RegularExpressions.Regex.Replace(System.Text.RegularExpressions.Regex.Replace(rt.Html, "<br\s*/?>|</p>", vbLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase), "<[^>]*>", ""))
            End If
            Dim rtf = If(Not String.IsNullOrEmpty(rt.Rtf), rt.Rtf, rt.SerializableRtfString)
            If String.IsNullOrEmpty(rtf) Then Return rt.Text
            If Not rtf.TrimStart().StartsWith("{\rtf") Then Return rtf
            Try
                Using box As New RichTextBox
                    box.Rtf = rtf
                    Return box.Text
                End Using
            Catch ex As Exception
                Return System.Text.RegularExpressions.Regex.Replace(rtf, "\\[a-z]+-?\d* ?|[{}]", "")
            End Try
        End Function

        Private Function TextItem(c As XRControl, text As String, r As RectangleF) As PageItem
            Dim pad = c.Padding
            Dim pk = 72.0! / Math.Max(1.0!, pad.Dpi)
            Dim dash = DashStyle.Solid
            If c.BorderDashStyle = BorderDashStyle.Dot Then dash = DashStyle.Dot
            If c.BorderDashStyle = BorderDashStyle.Dash Then dash = DashStyle.Dash
            Return New PageItem With {.Kind = ItemKind.Text, .Bounds = New RectangleF(r.X * k, r.Y * k, r.Width * k, r.Height * k), .Text = text, .Font = c.Font,
                .ForeColor = c.ForeColor, .BackColor = c.BackColor, .Borders = c.Borders, .BorderColor = c.BorderColor, .BorderWidth = c.BorderWidth * 0.75!, .DashStyle = dash,
                .Alignment = c.TextAlignment, .WordWrap = c.WordWrap, .Angle = If(TypeOf c Is XRLabel, CType(c, XRLabel).Angle, 0), .PadLeft = pad.Left * pk, .PadRight = pad.Right * pk, .PadTop = pad.Top * pk, .PadBottom = pad.Bottom * pk}
        End Function

        ''' <summary>Renders a control at an offset (report units) into items; returns how much it grew, or -1 when it does not print.</summary>
        Private Function RenderControl(c As XRControl, ox As Single, oy As Single, items As List(Of PageItem)) As Single
            If cancelled.Contains(c) OrElse Not c.Visible Then Return -1
            Dim r As New RectangleF(ox + c.X, oy + c.Y, c.WidthF, c.HeightF)
            Dim grow As Single = 0
            Select Case True
                Case TypeOf c Is XRLine
                    Dim ln = CType(c, XRLine)
                    Dim it As New PageItem With {.Kind = ItemKind.Line, .ForeColor = c.ForeColor, .LineWidth = ln.LineWidth * 0.75!, .DashStyle = ln.LineStyle}
                    Select Case ln.LineDirection
                        Case LineDirection.Vertical : it.LineFrom = New PointF(r.X + r.Width / 2, r.Y) : it.LineTo = New PointF(r.X + r.Width / 2, r.Bottom)
                        Case LineDirection.Slant : it.LineFrom = New PointF(r.X, r.Bottom) : it.LineTo = New PointF(r.Right, r.Y)
                        Case LineDirection.BackSlant : it.LineFrom = New PointF(r.X, r.Y) : it.LineTo = New PointF(r.Right, r.Bottom)
                        Case Else : it.LineFrom = New PointF(r.X, r.Y + r.Height / 2) : it.LineTo = New PointF(r.Right, r.Y + r.Height / 2)
                    End Select
                    it.LineFrom = New PointF(it.LineFrom.X * k, it.LineFrom.Y * k) : it.LineTo = New PointF(it.LineTo.X * k, it.LineTo.Y * k)
                    items.Add(it)
                Case TypeOf c Is XRShape
                    Dim sh = CType(c, XRShape)
                    ' Only a rectangle is drawn as a shape, as an unfilled bordered box. Every
                    ' other shape, such as an ellipse, arrow or star, becomes one straight line
                    ' through the middle of the control: vertical when its Angle is 90 or 270,
                    ' else horizontal. DevExpress draws the shape itself.
                    If TypeOf sh.Shape Is DevExpress.XtraPrinting.Shape.ShapeRectangle Then
                        items.Add(New PageItem With {.Kind = ItemKind.Box, .Bounds = New RectangleF(r.X * k, r.Y * k, r.Width * k, r.Height * k), .Borders = BorderSide.All, .BorderColor = c.ForeColor, .BorderWidth = sh.LineWidth * 0.75!})
                    Else
                        Dim vertical = (sh.Angle Mod 180) = 90
                        items.Add(New PageItem With {.Kind = ItemKind.Line, .ForeColor = c.ForeColor, .LineWidth = sh.LineWidth * 0.75!,
                            .LineFrom = If(vertical, New PointF((r.X + r.Width / 2) * k, r.Y * k), New PointF(r.X * k, (r.Y + r.Height / 2) * k)),
                            .LineTo = If(vertical, New PointF((r.X + r.Width / 2) * k, r.Bottom * k), New PointF(r.Right * k, (r.Y + r.Height / 2) * k))})
                    End If
                Case TypeOf c Is XRPictureBox
                    Dim pb = CType(c, XRPictureBox)
                    Dim it = TextItem(c, "", r)
                    it.Kind = ItemKind.Image : it.Image = pb.Image : it.Sizing = pb.Sizing
                    items.Add(it)
                Case TypeOf c Is XRPageInfo
                    Dim pi = CType(c, XRPageInfo)
                    Dim it = TextItem(c, "", r)
                    ' Only PageInfo.Number prints the page number alone. Every other kind,
                    ' including DateTime, UserName and the Roman-numeral kinds, prints as "number
                    ' / total" here, while DevExpress prints the date, user name or numerals that
                    ' the kind names.
                    If pi.PageInfo = PageInfo.Number Then it.PageInfoFormat = Function(n, t) CStr(n) Else it.PageInfoFormat = Function(n, t) n & " / " & t
                    If pi.RunningBand IsNot Nothing AndAlso runKeys.ContainsKey(pi.RunningBand) Then it.RunKey = runKeys(pi.RunningBand)
                    items.Add(it)
                Case TypeOf c Is XRPanel
                    items.Add(TextItem(c, "", r))
                    For Each child In c.Controls
                        RenderControl(child, r.X, r.Y, items)
                    Next
                Case TypeOf c Is XRTable
                    Dim rows = c.Controls.OfType(Of XRTableRow).Where(Function(x) x.Visible).ToList()
                    Dim rowWeights = Math.Max(0.0001, rows.Sum(Function(x) x.Weight))
                    Dim rowY = r.Y
                    For Each row In rows
                        Dim rh = CSng(r.Height * row.Weight / rowWeights)
                        Dim cells = row.Controls.OfType(Of XRTableCell).ToList()
                        Dim cellWeights = Math.Max(0.0001, cells.Sum(Function(x) x.Weight))
                        Dim cellX = r.X
                        For Each cell In cells
                            Dim cw = CSng(r.Width * cell.Weight / cellWeights)
                            If Not cancelled.Contains(cell) AndAlso cell.Visible Then
                                ' Table cells never grow here. Each row's height is its weighted
                                ' share of the table's height, and each cell's text is placed in
                                ' that fixed rectangle, so text that does not fit is not given
                                ' room. DevExpress instead grows a row to fit a cell whose CanGrow
                                ' is set.
                                items.Add(TextItem(cell, MailMerge(cell), New RectangleF(cellX, rowY, cw, rh)))
                                For Each child In cell.Controls
                                    RenderControl(child, cellX, rowY, items)
                                Next
                                cell.OnAfterPrint()
                            End If
                            cellX += cw
                        Next
                        row.OnAfterPrint()
                        rowY += rh
                    Next
                Case TypeOf c Is XRRichText
                    ' Rich text is printed here as one plain text item in the control's own font
                    ' and colour, so the fonts, colours, tables and images inside the RTF or HTML
                    ' are lost, while DevExpress renders the formatted content.
                    grow = AddText(c, PlainText(CType(c, XRRichText)), r, items)
                Case TypeOf c Is XRCheckBox
                    ' A check box prints here only as the text "X" when checked and as nothing
                    ' otherwise, while DevExpress draws a check box glyph beside the control's own
                    ' text.
                    Dim it = TextItem(c, If(CType(c, XRCheckBox).Checked, "X", ""), r)
                    items.Add(it)
                Case TypeOf c Is XRBarCode
                    BarCodeItems(CType(c, XRBarCode), r, items)
                Case TypeOf c Is XRPageBreak
                    breakPending = True
                Case TypeOf c Is XRPivotGrid
                    grow = PivotItems(CType(c, XRPivotGrid), r, items)
                Case Else
                    grow = AddText(c, MailMerge(c), r, items)
            End Select
            c.OnAfterPrint()
            Return grow
        End Function

        ''' <summary>A barcode drawn by ZXing.Net in the symbology the control names (Code 128 when none), its text below
        ''' when ShowText; text the symbology cannot encode is printed as text.</summary>
        Private Sub BarCodeItems(bc As XRBarCode, r As RectangleF, items As List(Of PageItem))
            ' Only EAN-13, Codabar and QR code are told apart. Every other symbology, such as Code
            ' 39 or Interleaved 2 of 5, is drawn as Code 128 here, while DevExpress draws the
            ' symbology the control sets.
            Dim format = ZXing.BarcodeFormat.CODE_128
            Select Case True
                Case TypeOf bc.Symbology Is DevExpress.XtraPrinting.BarCode.EAN13Generator : format = ZXing.BarcodeFormat.EAN_13
                Case TypeOf bc.Symbology Is DevExpress.XtraPrinting.BarCode.CodabarGenerator : format = ZXing.BarcodeFormat.CODABAR
                Case TypeOf bc.Symbology Is DevExpress.XtraPrinting.BarCode.QRCodeGenerator : format = ZXing.BarcodeFormat.QR_CODE
            End Select
            Dim text = If(bc.Text, "").Trim()
            Dim bars As Bitmap = Nothing
            ' EAN-13 takes twelve digits and adds its check digit (a thirteenth is worked out again)
            Dim tries = If(format = ZXing.BarcodeFormat.EAN_13 AndAlso text.Length = 13, {text, text.Substring(0, 12)}, {text})
            If format = ZXing.BarcodeFormat.CODABAR AndAlso text <> "" AndAlso Not "ABCD".Contains(Char.ToUpperInvariant(text(0))) Then tries = {"A" & text & "B"}
            For Each t In tries
                If t = "" Then Exit For
                Try
                    Dim writer As New ZXing.BarcodeWriter With {.Format = format,
                        .Options = New ZXing.Common.EncodingOptions With {.PureBarcode = True, .Margin = If(format = ZXing.BarcodeFormat.QR_CODE, 1, 0), .Height = If(format = ZXing.BarcodeFormat.QR_CODE, 0, 50)}}
                    bars = writer.Write(t)
                    Exit For
                Catch ex As Exception
                End Try
            Next
            If bars Is Nothing Then
                items.Add(TextItem(bc, text, r))
                Return
            End If
            ' the text line below the bars, as high as the control's font (report units)
            Dim textH As Single = 0
            If bc.ShowText Then textH = Math.Min(r.Height / 2, bc.Font.SizeInPoints * 1.2! / k)
            Dim img = TextItem(bc, "", New RectangleF(r.X, r.Y, r.Width, r.Height - textH))
            img.Kind = ItemKind.Image : img.Image = bars
            img.Sizing = If(format = ZXing.BarcodeFormat.QR_CODE, ImageSizeMode.ZoomImage, ImageSizeMode.StretchImage)
            items.Add(img)
            If textH > 0 Then
                Dim t = TextItem(bc, text, New RectangleF(r.X, r.Bottom - textH, r.Width, textH))
                t.Alignment = TextAlignment.TopCenter : t.Borders = BorderSide.None
                items.Add(t)
            End If
        End Sub

        ''' <summary>A pivot table of the rows of its data member: a line per combination of the row fields' values, a column per
        ''' column field value and data field, each cell the sum of its rows, grand totals last. Returns how much it grew.</summary>
        Private Function PivotItems(pg As XRPivotGrid, r As RectangleF, items As List(Of PageItem)) As Single
            Dim src As Object = Nothing
            Dim ctl As XRControl = pg
            While ctl IsNot Nothing AndAlso src Is Nothing
                If TypeOf ctl Is XtraReportBase Then src = CType(ctl, XtraReportBase).DataSource
                ctl = ctl.Parent
            End While
            Dim table = DataAccess.ToTable(src, pg.DataMember)
            If table Is Nothing Then Return 0
            Dim rows = RowsOf(table, "")
            Dim byArea = Function(a As DevExpress.XtraPivotGrid.PivotArea) pg.Fields.Where(Function(f) f.Area = a AndAlso table.Columns.Contains(f.FieldName)).OrderBy(Function(f) f.AreaIndex).Select(Function(f) f.FieldName).ToList()
            Dim rowF = byArea(DevExpress.XtraPivotGrid.PivotArea.RowArea), colF = byArea(DevExpress.XtraPivotGrid.PivotArea.ColumnArea), dataF = byArea(DevExpress.XtraPivotGrid.PivotArea.DataArea)
            Dim keyOf = Function(row As Object, fs As List(Of String)) String.Join(ChrW(1), fs.Select(Function(f)
                                                                                                           Dim v As Object = Nothing
                                                                                                           TryGetValue(row, f, v)
                                                                                                           Return DataAccess.Display(v)
                                                                                                       End Function))
            Dim firstOf = Function(fs As List(Of String))
                              Dim keys As New List(Of KeyValuePair(Of String, Object))
                              For Each row In SortRows(rows, fs.Select(Function(f) New GroupField(f, XRColumnSortOrder.Ascending)).ToList())
                                  Dim key = keyOf(row, fs)
                                  If Not keys.Any(Function(x) x.Key = key) Then keys.Add(New KeyValuePair(Of String, Object)(key, row))
                              Next
                              Return keys.Select(Function(x) x.Key).ToList()
                          End Function
            Dim rowKeys = firstOf(rowF), colKeys = firstOf(colF)
            Dim sum = Function(rk As String, ck As String, f As String)
                          Dim total As Decimal = 0
                          For Each row In rows
                              If (rk Is Nothing OrElse keyOf(row, rowF) = rk) AndAlso (ck Is Nothing OrElse keyOf(row, colF) = ck) Then
                                  Dim v As Object = Nothing
                                  TryGetValue(row, f, v)
                                  If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then total += Convert.ToDecimal(v)
                              End If
                          Next
                          ' Every data cell is a sum formatted with two decimals, whatever summary
                          ' type or format its data field has. DevExpress's pivot grid instead
                          ' applies each data field's summary type, such as Count or Average, and
                          ' that field's own formatting.
                          Return total.ToString("n2")
                      End Function
            Dim lines As New List(Of List(Of String))
            Dim head = New List(Of String)(rowF)
            For Each ck In colKeys
                head.AddRange(dataF.Select(Function(f) ck.Replace(ChrW(1), " | ") & If(dataF.Count > 1, " " & f, "")))
            Next
            head.AddRange(dataF.Select(Function(f) "Grand Total" & If(dataF.Count > 1, " " & f, "")))
            lines.Add(head)
            For Each rk In rowKeys.Concat({Nothing})
                Dim line = If(rk Is Nothing, rowF.Select(Function(f, i) If(i = 0, "Grand Total", "")).ToList(), rk.Split(ChrW(1)).ToList())
                For Each ck In colKeys
                    line.AddRange(dataF.Select(Function(f) sum(rk, ck, f)))
                Next
                line.AddRange(dataF.Select(Function(f) sum(rk, Nothing, f)))
                lines.Add(line)
            Next
            Dim u = pg.Dpi / 100.0!
            Dim lineH = 20 * u, headW = 100 * u, cellW = 80 * u
            Dim top = r.Y
            For Each line In lines
                For i = 0 To line.Count - 1
                    Dim x = r.X + If(i < rowF.Count, i * headW, rowF.Count * headW + (i - rowF.Count) * cellW)
                    Dim it = TextItem(pg, line(i), New RectangleF(x, top, If(i < rowF.Count, headW, cellW), lineH))
                    it.Borders = BorderSide.All : it.BorderWidth = 0.75! : it.PadLeft = 2 : it.PadRight = 2
                    it.Alignment = If(i < rowF.Count OrElse line Is head, TextAlignment.MiddleLeft, TextAlignment.MiddleRight)
                    items.Add(it)
                Next
                top += lineH
            Next
            Return Math.Max(0, top - r.Y - r.Height)
        End Function

        ''' <summary>A text item; a growing control gets the height its text needs.</summary>
        Private Function AddText(c As XRControl, text As String, r As RectangleF, items As List(Of PageItem)) As Single
            Dim it = TextItem(c, text, r)
            Dim grow As Single = 0
            ' CanShrink is never looked at, so a short or empty text keeps the control's full
            ' height, while DevExpress shrinks a CanShrink control to its content. Rotated text,
            ' where Angle is not 0, never grows here either.
            If c.CanGrow AndAlso Not String.IsNullOrEmpty(text) AndAlso it.Angle = 0 Then
                Dim need = PageRenderer.MeasureHeight(text, it.Font, it.Bounds.Width - it.PadLeft - it.PadRight, c.WordWrap) + it.PadTop + it.PadBottom
                If need > it.Bounds.Height + 0.5 Then
                    grow = (need - it.Bounds.Height) / k
                    it.Bounds.Height = need
                End If
            End If
            items.Add(it)
            Return grow
        End Function

        ''' <summary>Page numbers counted within each running group.</summary>
        Private Sub NumberRuns()
            Dim runPages As New Dictionary(Of Integer, List(Of Integer))
            For i = 0 To pages.Count - 1
                For Each it In pages(i).Items.Where(Function(x) x.RunKey >= 0)
                    If Not runPages.ContainsKey(it.RunKey) Then runPages(it.RunKey) = New List(Of Integer)
                    If Not runPages(it.RunKey).Contains(i) Then runPages(it.RunKey).Add(i)
                Next
            Next
            For i = 0 To pages.Count - 1
                For Each it In pages(i).Items.Where(Function(x) x.RunKey >= 0)
                    it.RunNumber = runPages(it.RunKey).IndexOf(i) + 1
                    it.RunTotal = runPages(it.RunKey).Count
                Next
            Next
        End Sub

#End Region

    End Class

End Namespace
