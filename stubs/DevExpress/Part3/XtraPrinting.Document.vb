' Stand-in for the DevExpress printing document: the pages a report or link lays out, drawn on a Graphics (preview window,
' printer) or written to PDF (PDFsharp) and CSV/XML spreadsheet files. Positions are in points.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Xml.Linq

Namespace DevExpress.XtraPrinting

    Friend Enum ItemKind
        Text
        Line
        Image
        Box
    End Enum

    ''' <summary>One thing drawn on a page.</summary>
    Friend Class PageItem
        Public Kind As ItemKind
        Public Bounds As RectangleF
        Public Text As String
        Public PageInfoFormat As Func(Of Integer, Integer, String)
        Public RunNumber, RunTotal As Integer
        Public Font As Font
        Public ForeColor As Color = Color.Black
        Public BackColor As Color = Color.Transparent
        Public Borders As BorderSide
        Public BorderColor As Color = Color.Black
        Public BorderWidth As Single = 0.75!
        Public DashStyle As DashStyle = DashStyle.Solid
        Public Alignment As TextAlignment
        Public Angle As Single
        Public WordWrap As Boolean = True
        Public PadLeft, PadRight, PadTop, PadBottom As Single
        Public Image As Image
        Public Sizing As ImageSizeMode
        Public LineFrom, LineTo As PointF
        Public LineWidth As Single = 0.75!
        Public RowKey As Integer = -1
        Public RunKey As Integer = -1

        ''' <summary>The text to print, page numbers filled in.</summary>
        Public Function TextFor(number As Integer, total As Integer) As String
            If PageInfoFormat Is Nothing Then Return Text
            If RunTotal > 0 Then Return PageInfoFormat(RunNumber, RunTotal)
            Return PageInfoFormat(number, total)
        End Function
    End Class

    ''' <summary>A laid-out page (size in points).</summary>
    Public Class Page
        Friend Width, Height As Single
        Friend ReadOnly Items As New List(Of PageItem)
        Friend Number, Total As Integer
    End Class

    Public Class PageList
        Inherits List(Of Page)
    End Class

    Friend Module PageRenderer

        Public Function PaperSize(kind As PaperKind, landscape As Boolean) As SizeF
            Dim s As SizeF
            Select Case kind
                Case PaperKind.A3 : s = New SizeF(1169, 1654)
                Case PaperKind.A5 : s = New SizeF(583, 827)
                Case PaperKind.Letter : s = New SizeF(850, 1100)
                Case PaperKind.Legal : s = New SizeF(850, 1400)
                Case Else : s = New SizeF(827, 1169)
            End Select
            If landscape Then s = New SizeF(s.Height, s.Width)
            Return s
        End Function

        Public Function PageText(ps As PrintingSystem, index As Integer, p As Page, item As PageItem) As String
            If ps IsNot Nothing AndAlso ps.ContinuousPageNumbering Then Return item.TextFor(index + 1, ps.Document.Count)
            Return item.TextFor(p.Number, p.Total)
        End Function

        Public Function StringFormatFor(a As TextAlignment, wrap As Boolean) As StringFormat
            Dim f As New StringFormat
            Select Case a
                Case TextAlignment.TopLeft, TextAlignment.MiddleLeft, TextAlignment.BottomLeft, TextAlignment.MiddleJustify : f.Alignment = StringAlignment.Near
                Case TextAlignment.TopCenter, TextAlignment.MiddleCenter, TextAlignment.BottomCenter : f.Alignment = StringAlignment.Center
                Case Else : f.Alignment = StringAlignment.Far
            End Select
            Select Case a
                Case TextAlignment.TopLeft, TextAlignment.TopCenter, TextAlignment.TopRight : f.LineAlignment = StringAlignment.Near
                Case TextAlignment.BottomLeft, TextAlignment.BottomCenter, TextAlignment.BottomRight : f.LineAlignment = StringAlignment.Far
                Case Else : f.LineAlignment = StringAlignment.Center
            End Select
            If Not wrap Then f.FormatFlags = StringFormatFlags.NoWrap
            Return f
        End Function

        ''' <summary>Draws a page on a Graphics in pixels: a point is scale pixels, the page's corner at (x0, y0).</summary>
        Public Sub DrawPage(g As Graphics, ps As PrintingSystem, index As Integer, p As Page, scale As Single, x0 As Single, y0 As Single)
            Dim toPx = Function(r As RectangleF) New RectangleF(x0 + r.X * scale, y0 + r.Y * scale, r.Width * scale, r.Height * scale)
            For Each it In p.Items
                Select Case it.Kind
                    Case ItemKind.Line
                        Using pen As New Pen(it.ForeColor, it.LineWidth * scale) With {.DashStyle = it.DashStyle}
                            g.DrawLine(pen, x0 + it.LineFrom.X * scale, y0 + it.LineFrom.Y * scale, x0 + it.LineTo.X * scale, y0 + it.LineTo.Y * scale)
                        End Using
                    Case ItemKind.Image
                        If it.Image IsNot Nothing Then g.DrawImage(it.Image, toPx(ImageRect(it)))
                        DrawBorders(g, it, toPx(it.Bounds), scale)
                    Case Else
                        If it.BackColor.A > 0 Then
                            Using b As New SolidBrush(it.BackColor)
                                g.FillRectangle(b, toPx(it.Bounds))
                            End Using
                        End If
                        Dim text = PageText(ps, index, p, it)
                        If Not String.IsNullOrEmpty(text) Then
                            Dim r = toPx(New RectangleF(it.Bounds.X + it.PadLeft, it.Bounds.Y + it.PadTop, it.Bounds.Width - it.PadLeft - it.PadRight, it.Bounds.Height - it.PadTop - it.PadBottom))
                            Using b As New SolidBrush(it.ForeColor), f = StringFormatFor(it.Alignment, it.WordWrap),
                                  font As New Font(it.Font.FontFamily, it.Font.SizeInPoints * scale, it.Font.Style, GraphicsUnit.Pixel)
                                If it.Angle = 0 Then
                                    g.DrawString(text, font, b, r, f)
                                Else
                                    ' turned text is laid out in a box turned with it, around the control's centre
                                    Dim state = g.Save()
                                    g.SetClip(toPx(it.Bounds), Drawing2D.CombineMode.Intersect)
                                    g.TranslateTransform(r.X + r.Width / 2, r.Y + r.Height / 2)
                                    g.RotateTransform(-it.Angle)
                                    Dim turned = CInt(Math.Abs(it.Angle)) Mod 180 = 90
                                    Dim w = If(turned, r.Height, r.Width), h = If(turned, r.Width, r.Height)
                                    g.DrawString(text, font, b, New RectangleF(-w / 2, -h / 2, w, h), f)
                                    g.Restore(state)
                                End If
                            End Using
                        End If
                        DrawBorders(g, it, toPx(it.Bounds), scale)
                End Select
            Next
        End Sub

        Private Sub DrawBorders(g As Graphics, it As PageItem, r As RectangleF, scale As Single)
            If it.Borders = BorderSide.None Then Return
            Using pen As New Pen(it.BorderColor, it.BorderWidth * scale) With {.DashStyle = it.DashStyle}
                If (it.Borders And BorderSide.Left) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom)
                If (it.Borders And BorderSide.Top) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top)
                If (it.Borders And BorderSide.Right) <> 0 Then g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom)
                If (it.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
            End Using
        End Sub

        ''' <summary>Where an image goes inside its box, by the box's sizing mode.</summary>
        Public Function ImageRect(it As PageItem) As RectangleF
            Dim r = it.Bounds
            Dim iw As Single = it.Image.Width * 72.0! / Math.Max(1.0!, it.Image.HorizontalResolution)
            Dim ih As Single = it.Image.Height * 72.0! / Math.Max(1.0!, it.Image.VerticalResolution)
            Select Case it.Sizing
                Case ImageSizeMode.StretchImage
                    Return r
                Case ImageSizeMode.ZoomImage, ImageSizeMode.Squeeze
                    Dim k = Math.Min(r.Width / iw, r.Height / ih)
                    If it.Sizing = ImageSizeMode.Squeeze Then k = Math.Min(k, 1.0!)
                    Return New RectangleF(r.X + (r.Width - iw * k) / 2, r.Y + (r.Height - ih * k) / 2, iw * k, ih * k)
                Case ImageSizeMode.CenterImage
                    Return New RectangleF(r.X + (r.Width - iw) / 2, r.Y + (r.Height - ih) / 2, iw, ih)
                Case Else
                    Return New RectangleF(r.X, r.Y, iw, ih)
            End Select
        End Function

        ''' <summary>A PrintDocument that prints the pages of a printing system, one per sheet.</summary>
        Public Function CreatePrintDocument(ps As PrintingSystem) As PrintDocument
            Dim doc As New PrintDocument
            Dim index As Integer = 0
            Dim pages = If(ps.Document, New PageList)
            If pages.Count > 0 Then
                Dim first = pages(0)
                doc.DefaultPageSettings.PaperSize = New PaperSize("Custom", CInt(first.Width * 100 / 72), CInt(first.Height * 100 / 72))
                doc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
            End If
            AddHandler doc.BeginPrint, Sub() index = 0
            AddHandler doc.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    If index >= pages.Count Then e.HasMorePages = False : Return
                    e.Graphics.PageUnit = GraphicsUnit.Pixel
                    DrawPage(e.Graphics, ps, index, pages(index), e.Graphics.DpiX / 72.0!, 0, 0)
                    index += 1
                    e.HasMorePages = index < pages.Count
                End Sub
            Return doc
        End Function

        ''' <summary>Shows the pages in a preview window; modeless unless asked for a dialog.</summary>
        Public Function ShowPreview(ps As PrintingSystem, modal As Boolean) As Form
            Dim f As New PreviewForm(ps)
            If modal Then f.ShowDialog() Else f.Show()
            Return f
        End Function

        ''' <summary>Splits text into the lines that fit a width, at spaces and line breaks.</summary>
        Public Function WrapLines(text As String, width As Single, wrap As Boolean, measure As Func(Of String, Single)) As List(Of String)
            Dim lines As New List(Of String)
            For Each para In text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
                If Not wrap OrElse measure(para) <= width Then lines.Add(para) : Continue For
                Dim line As String = ""
                For Each word In para.Split(" "c)
                    Dim trial = If(line = "", word, line & " " & word)
                    If line <> "" AndAlso measure(trial) > width Then
                        lines.Add(line)
                        line = word
                    Else
                        line = trial
                    End If
                Next
                lines.Add(line)
            Next
            Return lines
        End Function

        Private ReadOnly Measurer As Graphics = CreateMeasurer()
        Private Function CreateMeasurer() As Graphics
            Return Graphics.FromImage(New Bitmap(1, 1))
        End Function

        ''' <summary>Height in points that a text needs at a width in points.</summary>
        Public Function MeasureHeight(text As String, font As Font, width As Single, wrap As Boolean) As Single
            SyncLock Measurer
                Using f = StringFormatFor(TextAlignment.TopLeft, wrap)
                    Dim k = Measurer.DpiX / 72.0!
                    Using px As New Font(font.FontFamily, font.SizeInPoints * k, font.Style, GraphicsUnit.Pixel)
                        Return Measurer.MeasureString(text, px, New SizeF(Math.Max(1, width * k), 100000), f).Height / k
                    End Using
                End Using
            End SyncLock
        End Function
    End Module

    ''' <summary>A window that shows the pages one under the other, with Print and PDF export buttons.</summary>
    Friend Class PreviewForm
        Inherits Form

        Public Sub New(ps As PrintingSystem)
            Text = If(String.IsNullOrEmpty(ps.ExportOptions.PrintPreview.DefaultFileName), "Preview", ps.ExportOptions.PrintPreview.DefaultFileName)
            Size = New Size(900, 700)
            ' This preview's toolbar has only Print and PDF, and PagesView draws the pages at a
            ' fixed 96/72 scale. The DevExpress preview window also offers zoom, page navigation
            ' and the other export formats.
            Dim bar As New ToolStrip
            bar.Items.Add("Print", Nothing, Sub()
                                                Try
                                                    ps.Print()
                                                Catch ex As Exception
                                                    MessageBox.Show(ex.Message)
                                                End Try
                                            End Sub)
            bar.Items.Add("PDF", Nothing, Sub()
                                              Using dlg As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf", .FileName = Text & ".pdf"}
                                                  If dlg.ShowDialog() = DialogResult.OK Then PdfWriter.Write(ps, dlg.FileName)
                                              End Using
                                          End Sub)
            Controls.Add(New PagesView(ps) With {.Dock = DockStyle.Fill})
            Controls.Add(bar)
        End Sub
    End Class

    ''' <summary>Paints the pages that are in view, scrolled.</summary>
    Friend Class PagesView
        Inherits Panel
        Private Const Gap As Integer = 12
        Private ReadOnly _ps As PrintingSystem
        Private ReadOnly _pages As PageList

        Public Sub New(ps As PrintingSystem)
            _ps = ps
            _pages = If(ps.Document, New PageList)
            DoubleBuffered = True
            AutoScroll = True
            BackColor = Color.Gray
            Dim w = _pages.Select(Function(p) Px(p.Width)).DefaultIfEmpty(0).Max()
            AutoScrollMinSize = New Size(w + 2 * Gap, _pages.Sum(Function(p) Px(p.Height) + Gap) + Gap)
        End Sub

        Private Shared Function Px(points As Single) As Integer
            Return CInt(points * 96 / 72)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim top = Gap + AutoScrollPosition.Y
            For i = 0 To _pages.Count - 1
                Dim p = _pages(i)
                Dim r As New Rectangle(Gap + AutoScrollPosition.X, top, Px(p.Width), Px(p.Height))
                If r.IntersectsWith(e.ClipRectangle) Then
                    e.Graphics.FillRectangle(Brushes.White, r)
                    Dim state = e.Graphics.Save()
                    e.Graphics.SetClip(r)
                    PageRenderer.DrawPage(e.Graphics, _ps, i, p, 96.0! / 72.0!, r.X, r.Y)
                    e.Graphics.Restore(state)
                End If
                top += r.Height + Gap
            Next
        End Sub
    End Class

    ''' <summary>Rows and column headers of a printed control, as texts.</summary>
    Friend Class ComponentTable
        Public Headers As New List(Of String)
        Public Widths As New List(Of Single)
        Public Rows As New List(Of List(Of String))
        Public Plain As Boolean
        Public Picture As Image

        ''' <summary>The visible columns and rows of a grid's main view (its members, late bound), or else the table of its data source.</summary>
        Public Shared Function FromComponent(component As Object) As ComponentTable
            Dim t As New ComponentTable
            If component Is Nothing Then Return t
            Try
                Dim view As Object = component.MainView
                Dim cols As New List(Of Object)
                For Each c As Object In view.VisibleColumns
                    cols.Add(c)
                Next
                For Each c In cols
                    t.Headers.Add(If(CStr(c.Caption) <> "", CStr(c.Caption), CStr(c.FieldName)))
                    t.Widths.Add(Math.Max(1.0!, CSng(c.VisibleWidth)))
                Next
                For r As Integer = 0 To CInt(view.RowCount) - 1
                    Dim cells As New List(Of String)
                    For Each c In cols
                        cells.Add(CStr(view.GetRowCellDisplayText(r, c)))
                    Next
                    t.Rows.Add(cells)
                Next
                Return t
            Catch ex As Exception
                t = New ComponentTable
            End Try
            Dim src As Object = Nothing
            Try
                src = component.DataSource
            Catch ex As Exception
            End Try
            Dim table = DataAccess.ToTable(src, "")
            If table Is Nothing Then
                ' a control without rows (a scheduler, a chart) prints as it looks on screen
                Dim c = TryCast(component, Control)
                If c IsNot Nothing AndAlso c.Width > 0 AndAlso c.Height > 0 Then
                    t.Picture = New Bitmap(c.Width, c.Height)
                    c.DrawToBitmap(CType(t.Picture, Bitmap), New Rectangle(0, 0, c.Width, c.Height))
                End If
                Return t
            End If
            For Each c As DataColumn In table.Columns
                t.Headers.Add(If(c.Caption, c.ColumnName))
                t.Widths.Add(100)
            Next
            For Each row As DataRowView In table.DefaultView
                t.Rows.Add(table.Columns.Cast(Of DataColumn).Select(Function(c) DataAccess.Display(row(c.ColumnName))).ToList())
            Next
            Return t
        End Function
    End Class

    Friend Module DataAccess
        ''' <summary>The DataTable behind a data source and data member (DataSet, DataTable, DataView, BindingSource).</summary>
        Public Function ToTable(source As Object, member As String) As DataTable
            If TypeOf source Is BindingSource Then
                Dim bs = CType(source, BindingSource)
                Return ToTable(bs.DataSource, If(member <> "", member, bs.DataMember))
            End If
            If TypeOf source Is DataView Then Return CType(source, DataView).ToTable()
            If TypeOf source Is DataTable Then Return CType(source, DataTable)
            If TypeOf source Is DataSet Then
                Dim ds = CType(source, DataSet)
                Dim name = If(member, "").Split("."c)(0)
                If name <> "" AndAlso ds.Tables.Contains(name) Then Return ds.Tables(name)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
            End If
            Return Nothing
        End Function

        Public Function Display(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return Convert.ToString(v)
        End Function
    End Module

    ''' <summary>Lays a control's table out on pages under the link's header area, with page header/footer texts.</summary>
    Friend Module TableLayout
        Public Function Build(t As ComponentTable, size As SizeF, m As Margins, header As List(Of TextBrick), footer As List(Of TextBrick), hf As PageHeaderFooter) As PageList
            Const k As Single = 0.72!
            Dim pages As New PageList
            Dim font As New Font("Tahoma", 8.25!)
            Dim bold As New Font("Tahoma", 8.25!, FontStyle.Bold)
            Dim clientW As Single = size.Width - m.Left - m.Right
            Dim total As Single = Math.Max(1, t.Widths.Sum())
            Dim widths = t.Widths.Select(Function(w) w / total * clientW).ToList()
            Dim page As Page = Nothing
            Dim y As Single = 0
            Const rowH As Single = 18
            Dim bottom As Single = size.Height - m.Bottom - 20
            Dim newPage = Sub()
                              page = New Page With {.Width = size.Width * k, .Height = size.Height * k}
                              pages.Add(page)
                              AddArea(page, hf.Header, m.Left * k, (m.Top - 25) * k, clientW * k, size)
                              AddArea(page, hf.Footer, m.Left * k, (size.Height - m.Bottom + 5) * k, clientW * k, size)
                              y = m.Top
                          End Sub
            Dim addRow = Sub(cells As List(Of String), f As Font, back As Color)
                             If y + rowH > bottom Then newPage()
                             Dim x As Single = m.Left
                             For i = 0 To widths.Count - 1
                                 page.Items.Add(New PageItem With {.Kind = ItemKind.Text, .Bounds = New RectangleF(x * k, y * k, widths(i) * k, rowH * k), .Text = If(i < cells.Count, cells(i), ""), .Font = f, .BackColor = back,
                                                .Borders = If(t.Plain, BorderSide.None, BorderSide.All), .BorderColor = Color.Gray, .Alignment = TextAlignment.MiddleLeft, .WordWrap = False, .PadLeft = 2, .PadRight = 2})
                                 x += widths(i)
                             Next
                             y += rowH
                         End Sub
            newPage()
            Dim areaH As Single = 0
            For Each b In header
                page.Items.Add(BrickItem(b, m.Left, y, k))
                areaH = Math.Max(areaH, b.Rect.Bottom)
            Next
            y += areaH
            If t.Picture IsNot Nothing Then
                Dim h = Math.Min(bottom - y, clientW * t.Picture.Height / t.Picture.Width)
                page.Items.Add(New PageItem With {.Kind = ItemKind.Image, .Image = t.Picture, .Sizing = ImageSizeMode.ZoomImage, .Bounds = New RectangleF(m.Left * k, y * k, clientW * k, h * k)})
                y += h
            End If
            If Not t.Plain AndAlso t.Headers.Count > 0 Then addRow(t.Headers, bold, Color.LightGray)
            For Each r In t.Rows
                addRow(r, font, Color.Transparent)
            Next
            areaH = footer.Select(Function(b) b.Rect.Bottom).DefaultIfEmpty(0).Max()
            If y + areaH > bottom Then newPage()
            For Each b In footer
                page.Items.Add(BrickItem(b, m.Left, y, k))
            Next
            For i = 0 To pages.Count - 1
                pages(i).Number = i + 1 : pages(i).Total = pages.Count
            Next
            Return pages
        End Function

        Private Function BrickItem(b As TextBrick, x0 As Single, y0 As Single, k As Single) As PageItem
            Dim a = TextAlignment.TopLeft
            If b.StringFormat.Alignment = StringAlignment.Center Then a = TextAlignment.TopCenter
            If b.StringFormat.Alignment = StringAlignment.Far Then a = TextAlignment.TopRight
            Return New PageItem With {.Kind = ItemKind.Text, .Bounds = New RectangleF((x0 + b.Rect.X) * k, (y0 + b.Rect.Y) * k, b.Rect.Width * k, b.Rect.Height * k),
                                      .Text = b.Text, .Font = b.Font, .ForeColor = b.ForeColor, .Borders = b.Sides, .Alignment = a}
        End Function

        ''' <summary>Left, centre and right texts of a page area; [Page # of Pages #], [Page #], [Pages #], [Date Printed], [Time Printed], [User Name] are filled in.</summary>
        Private Sub AddArea(p As Page, area As PageArea, x As Single, y As Single, w As Single, size As SizeF)
            Dim aligns = {TextAlignment.TopLeft, TextAlignment.TopCenter, TextAlignment.TopRight}
            For i = 0 To Math.Min(2, area.Content.Count - 1)
                Dim text = area.Content(i)
                If String.IsNullOrEmpty(text) Then Continue For
                p.Items.Add(New PageItem With {.Kind = ItemKind.Text, .Bounds = New RectangleF(x, y, w, 14), .Font = New Font("Tahoma", 8.25!), .Alignment = aligns(i), .WordWrap = False,
                    .PageInfoFormat = Function(n, total) text.Replace("[Page # of Pages #]", n & " / " & total).Replace("[Page #]", CStr(n)).Replace("[Pages #]", CStr(total)).Replace("[Date Printed]", Date.Now.ToShortDateString()).Replace("[Time Printed]", Date.Now.ToShortTimeString()).Replace("[User Name]", Environment.UserName)})
            Next
        End Sub
    End Module

    ''' <summary>Writes exports: CSV text and an XML spreadsheet (SpreadsheetML, which Excel opens as .xls).</summary>
    Friend Module ExportWriter
        Public Sub WriteCsv(path As String, rows As IEnumerable(Of List(Of String)), separator As String, encoding As System.Text.Encoding)
            Using w As New IO.StreamWriter(path, False, encoding)
                For Each r In rows
                    w.WriteLine(String.Join(separator, r.Select(Function(c) If(c.Contains(separator) OrElse c.Contains("""") OrElse c.Contains(vbLf), """" & c.Replace("""", """""") & """", c))))
                Next
            End Using
        End Sub

        ''' <summary>
        ''' DevExpress's XLS export writes a binary Excel workbook; this writes an XML spreadsheet
        ''' with one sheet named Sheet1 instead. Headers go in as ordinary first-row cells, and any
        ''' cell that parses as a decimal in the current culture is typed Number and rewritten with
        ''' invariant formatting.
        ''' </summary>
        Public Sub WriteSpreadsheet(path As String, headers As List(Of String), rows As List(Of List(Of String)))
            Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
            Dim toRow = Function(cells As List(Of String)) New XElement(ss + "Row", cells.Select(Function(c)
                                                                                                 Dim d As Decimal
                                                                                                 Dim isNum = Decimal.TryParse(c, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, d)
                                                                                                 Return New XElement(ss + "Cell", New XElement(ss + "Data", New XAttribute(ss + "Type", If(isNum, "Number", "String")), If(isNum, d.ToString(Globalization.CultureInfo.InvariantCulture), c)))
                                                                                             End Function))
            Dim doc As New XDocument(New XDeclaration("1.0", "utf-8", Nothing), New XProcessingInstruction("mso-application", "progid=""Excel.Sheet"""),
                New XElement(ss + "Workbook", New XAttribute(XNamespace.Xmlns + "ss", ss.NamespaceName),
                    New XElement(ss + "Worksheet", New XAttribute(ss + "Name", "Sheet1"),
                        New XElement(ss + "Table", toRow(headers), rows.Select(toRow)))))
            doc.Save(path)
        End Sub
    End Module

End Namespace
