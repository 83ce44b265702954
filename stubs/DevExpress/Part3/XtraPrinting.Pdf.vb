' Stand-in for the DevExpress PDF export: writes a printing system's pages as a real PDF file with PDFsharp.
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DevExpress.XtraPrinting

    Friend Module PdfWriter

        Public Sub Write(ps As PrintingSystem, path As String)
            FontFiles.Install()
            Using doc As New PdfDocument
                Dim o = ps.ExportOptions.Pdf.DocumentOptions
                If o.Title IsNot Nothing Then doc.Info.Title = o.Title
                If o.Author IsNot Nothing Then doc.Info.Author = o.Author
                If o.Subject IsNot Nothing Then doc.Info.Subject = o.Subject
                If o.Keywords IsNot Nothing Then doc.Info.Keywords = o.Keywords
                If o.Application IsNot Nothing Then doc.Info.Creator = o.Application
                Dim pages = If(ps.Document, New PageList)
                For i = 0 To pages.Count - 1
                    Dim p = pages(i)
                    Dim pp = doc.AddPage()
                    pp.Width = XUnit.FromPoint(p.Width)
                    pp.Height = XUnit.FromPoint(p.Height)
                    Using g = XGraphics.FromPdfPage(pp)
                        For Each it In p.Items
                            DrawItem(g, ps, i, p, it)
                        Next
                    End Using
                Next
                If pages.Count = 0 Then doc.AddPage()
                doc.Save(path)
            End Using
        End Sub

        Private Function ToXFont(f As Font) As XFont
            Dim style = XFontStyleEx.Regular
            If f.Bold Then style = style Or XFontStyleEx.Bold
            If f.Italic Then style = style Or XFontStyleEx.Italic
            Return New XFont(f.FontFamily.Name, Math.Max(1.0, f.SizeInPoints), style)
        End Function

        Private Function ToXColor(c As Color) As XColor
            Return XColor.FromArgb(c.A, c.R, c.G, c.B)
        End Function

        Private Sub DrawItem(g As XGraphics, ps As PrintingSystem, index As Integer, p As Page, it As PageItem)
            Select Case it.Kind
                Case ItemKind.Line
                    g.DrawLine(New XPen(ToXColor(it.ForeColor), it.LineWidth), it.LineFrom.X, it.LineFrom.Y, it.LineTo.X, it.LineTo.Y)
                    Return
                Case ItemKind.Image
                    If it.Image IsNot Nothing Then
                        Try
                            Using ms As New System.IO.MemoryStream
                                it.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                                ms.Position = 0
                                Dim r = PageRenderer.ImageRect(it)
                                g.DrawImage(XImage.FromStream(ms), r.X, r.Y, r.Width, r.Height)
                            End Using
                        Catch ex As Exception
                        End Try
                    End If
                Case Else
                    If it.BackColor.A > 0 Then g.DrawRectangle(New XSolidBrush(ToXColor(it.BackColor)), it.Bounds.X, it.Bounds.Y, it.Bounds.Width, it.Bounds.Height)
                    Dim text = PageRenderer.PageText(ps, index, p, it)
                    If Not String.IsNullOrEmpty(text) AndAlso it.Font IsNot Nothing Then DrawText(g, it, text)
            End Select
            If it.Borders <> BorderSide.None Then
                Dim pen As New XPen(ToXColor(it.BorderColor), it.BorderWidth)
                If it.DashStyle = Drawing2D.DashStyle.Dot Then pen.DashStyle = XDashStyle.Dot
                If it.DashStyle = Drawing2D.DashStyle.Dash Then pen.DashStyle = XDashStyle.Dash
                Dim r = it.Bounds
                If (it.Borders And BorderSide.Left) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom)
                If (it.Borders And BorderSide.Top) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top)
                If (it.Borders And BorderSide.Right) <> 0 Then g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom)
                If (it.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
            End If
        End Sub

        ''' <summary>Text wrapped to the item's width and placed by its alignment.</summary>
        Private Sub DrawText(g As XGraphics, it As PageItem, text As String)
            Dim font = ToXFont(it.Font)
            Dim box = it.Bounds
            Dim state = g.Save()
            g.IntersectClip(New XRect(box.X, box.Y, Math.Max(0, box.Width), Math.Max(0, box.Height)))
            If it.Angle <> 0 Then
                ' turned text is laid out in a box turned with it, around the control's centre
                g.TranslateTransform(box.X + box.Width / 2, box.Y + box.Height / 2)
                g.RotateTransform(-it.Angle)
                If CInt(Math.Abs(it.Angle)) Mod 180 = 90 Then box = New RectangleF(-box.Height / 2, -box.Width / 2, box.Height, box.Width) Else box = New RectangleF(-box.Width / 2, -box.Height / 2, box.Width, box.Height)
            End If
            Dim r As New RectangleF(box.X + it.PadLeft, box.Y + it.PadTop, box.Width - it.PadLeft - it.PadRight, box.Height - it.PadTop - it.PadBottom)
            Dim lines = PageRenderer.WrapLines(text, r.Width, it.WordWrap, Function(s) CSng(g.MeasureString(s, font).Width))
            Dim lineH As Single = CSng(font.GetHeight())
            Dim sf = PageRenderer.StringFormatFor(it.Alignment, it.WordWrap)
            Dim y As Single = r.Y
            If sf.LineAlignment = StringAlignment.Center Then y = r.Y + (r.Height - lineH * lines.Count) / 2
            If sf.LineAlignment = StringAlignment.Far Then y = r.Bottom - lineH * lines.Count
            Dim brush As New XSolidBrush(ToXColor(it.ForeColor))
            For Each line In lines
                Dim w = CSng(g.MeasureString(line, font).Width)
                Dim x As Single = r.X
                If sf.Alignment = StringAlignment.Center Then x = r.X + (r.Width - w) / 2
                If sf.Alignment = StringAlignment.Far Then x = r.Right - w
                g.DrawString(line, font, brush, x, y, XStringFormats.TopLeft)
                y += lineH
            Next
            g.Restore(state)
        End Sub
    End Module

    ''' <summary>Gives PDFsharp font files: the system's DejaVu faces (serif for Times-like families), else Windows' Arial/Times.</summary>
    Friend Class FontFiles
        Implements IFontResolver

        Private Shared _installed As Boolean

        Public Shared Sub Install()
            SyncLock GetType(FontFiles)
                If _installed Then Return
                _installed = True
                If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New FontFiles
            End SyncLock
        End Sub

        ''' <summary>
        ''' Any family whose name contains neither "Times" nor "Serif" resolves to a sans face
        ''' (DejaVu Sans, else Arial, else DejaVuSans.ttf). So a PDF from this stub can show a
        ''' different typeface than the item's font names, unlike DevExpress's PDF export, which
        ''' embeds the font the report uses.
        ''' </summary>
        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Dim serif = familyName.IndexOf("Times", StringComparison.OrdinalIgnoreCase) >= 0 OrElse familyName.IndexOf("Serif", StringComparison.OrdinalIgnoreCase) >= 0
            Return New FontResolverInfo(If(serif, "S", "A") & If(isBold, "B", "") & If(isItalic, "I", ""))
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Dim serif = faceName.StartsWith("S")
            Dim bold = faceName.Contains("B"), italic = faceName.Contains("I")
            Dim dejavu = "DejaVu" & If(serif, "Serif", "Sans") & If(bold AndAlso italic, If(serif, "-BoldItalic", "-BoldOblique"), If(bold, "-Bold", If(italic, If(serif, "-Italic", "-Oblique"), "")))
            Dim win = If(serif, "times", "arial") & If(bold AndAlso italic, "bi", If(bold, "bd", If(italic, "i", "")))
            If serif AndAlso (bold OrElse italic) Then win = "times" & If(bold AndAlso italic, "bi", If(bold, "bd", "i"))
            Dim candidates = {
                "/usr/share/fonts/truetype/dejavu/" & dejavu & ".ttf",
                "/usr/share/fonts/dejavu/" & dejavu & ".ttf",
                System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), win & ".ttf"),
                "/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf"}
            For Each c In candidates
                If Not String.IsNullOrEmpty(c) AndAlso System.IO.File.Exists(c) Then Return System.IO.File.ReadAllBytes(c)
            Next
            Return Nothing
        End Function
    End Class

End Namespace
