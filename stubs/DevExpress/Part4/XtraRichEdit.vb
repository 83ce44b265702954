' Stand-in for the DevExpress namespace DevExpress.XtraRichEdit: only the types and members that LineWin uses, on Windows Forms.
' RichEditControl is a RichTextBox that shows its document. The document is kept as the RTF text it
' was given (until the user edits it), so text replaced in RtfText comes back unchanged. It loads and
' saves rtf, txt and docx files; docx goes through the Open XML SDK that ClosedXML brings: paragraph
' text in, changed paragraphs written back.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports W = DocumentFormat.OpenXml.Wordprocessing

Namespace DevExpress.XtraRichEdit

    Public Class RichEditControl
        Inherits RichTextBox

        Private fileName As String
        Private documentRtf As String
        Private edited As Boolean
        Private showing As Boolean
        Private updateDepth As Integer

        Public Sub New()
            Options = New ControlOptions(Me)
            Document = New DocumentModel()
        End Sub

        ''' <summary>The document as RTF; while merged data is shown, still the template with its fields.</summary>
        Public Property RtfText As String
            Get
                If edited AndAlso Not Options.MailMerge.ViewMergedData Then Return Rtf
                Return If(documentRtf, Rtf)
            End Get
            Set(value As String)
                documentRtf = value
                edited = False
                ShowDocument()
            End Set
        End Property

        Public ReadOnly Property Options As ControlOptions

        Public ReadOnly Property Document As DocumentModel

        Public Sub BeginUpdate()
            updateDepth += 1
        End Sub

        Public Sub EndUpdate()
            If updateDepth > 0 Then updateDepth -= 1
            If updateDepth = 0 Then ShowDocument()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not showing Then edited = True
            MyBase.OnTextChanged(e)
        End Sub

#Region "Files"

        ''' <summary>Loads an rtf, docx or plain text file; SaveDocument writes back to it.</summary>
        Public Sub LoadDocument(path As String)
            Select Case IO.Path.GetExtension(path).ToLowerInvariant()
                Case ".rtf"
                    RtfText = File.ReadAllText(path, Encoding.Default)
                Case ".docx"
                    Using doc = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Open(path, False)
                        RtfText = MakeRtf(doc.MainDocumentPart.Document.Body.Descendants(Of W.Paragraph)().Select(Function(p) p.InnerText))
                    End Using
                ' Any other extension, .doc and .html included, is read here as plain text,
                ' whereas DevExpress loads those formats with their formatting.
                Case Else
                    RtfText = MakeRtf(File.ReadAllText(path).Replace(vbCr, "").Split(ControlChars.Lf))
            End Select
            fileName = path
        End Sub

        ''' <summary>Writes the document back to the file it was loaded from, in that file's format.</summary>
        Public Sub SaveDocument()
            If String.IsNullOrEmpty(fileName) Then
                Using dlg As New SaveFileDialog()
                    dlg.Filter = "Rich Text (*.rtf)|*.rtf"
                    If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                    fileName = dlg.FileName
                End Using
            End If
            Select Case Path.GetExtension(fileName).ToLowerInvariant()
                Case ".rtf"
                    File.WriteAllText(fileName, RtfText, Encoding.Default)
                Case ".docx"
                    SaveDocx(PlainText(RtfText).Split(ControlChars.Lf))
                Case Else
                    File.WriteAllText(fileName, PlainText(RtfText).Replace(vbLf, vbCrLf))
            End Select
        End Sub

        ''' <summary>
        ''' Paragraphs whose text changed get the new text in their first run (keeping its formatting);
        ''' when the paragraph count no longer matches, the body is written anew, one paragraph per line.
        ''' </summary>
        Private Sub SaveDocx(lines As String())
            Using doc = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Open(fileName, True)
                Dim body As W.Body = doc.MainDocumentPart.Document.Body
                Dim paragraphs As List(Of W.Paragraph) = body.Descendants(Of W.Paragraph)().ToList()
                If paragraphs.Count = lines.Length Then
                    For i As Integer = 0 To lines.Length - 1
                        If paragraphs(i).InnerText = lines(i) Then Continue For
                        Dim runs As List(Of W.Run) = paragraphs(i).Descendants(Of W.Run)().ToList()
                        Dim first As W.Run = runs.FirstOrDefault()
                        For Each r In runs.Skip(1)
                            r.Remove()
                        Next
                        If first Is Nothing Then
                            first = New W.Run()
                            paragraphs(i).AppendChild(first)
                        End If
                        For Each t In first.Elements(Of W.Text)().ToList()
                            t.Remove()
                        Next
                        first.AppendChild(New W.Text(lines(i)) With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve})
                    Next
                Else
                    Dim sectPr = body.Elements(Of W.SectionProperties)().FirstOrDefault()
                    body.RemoveAllChildren()
                    For Each line In lines
                        body.AppendChild(New W.Paragraph(New W.Run(New W.Text(line) With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve})))
                    Next
                    If sectPr IsNot Nothing Then body.AppendChild(sectPr)
                End If
                doc.MainDocumentPart.Document.Save()
            End Using
        End Sub

#End Region

#Region "Showing the document"

        ''' <summary>Turning merged data on takes the shown document (with the user's edits) as the template.</summary>
        Friend Sub MergeViewChanged(nowOn As Boolean)
            If nowOn AndAlso (edited OrElse documentRtf Is Nothing) Then documentRtf = Rtf
            edited = False
            [ReadOnly] = nowOn
            ShowDocument()
        End Sub

        ''' <summary>Shows the document; with merged data on, its «FIELD» results replaced by the first data row.</summary>
        Friend Sub ShowDocument()
            If updateDepth > 0 OrElse documentRtf Is Nothing Then Return
            Dim shown As String = documentRtf
            ' Only the first data row is ever shown here, whereas DevExpress shows the active
            ' record of the data source.
            Dim row As DataRow = If(Options.MailMerge.ViewMergedData, FirstRow(Options.MailMerge.DataSource), Nothing)
            If row IsNot Nothing Then
                For Each col As DataColumn In row.Table.Columns
                    ' Fields are found here as «Name» text matched to column names without regard
                    ' to case, whereas DevExpress merges MERGEFIELD fields.
                    Dim pattern As String = "(«|\\'ab|\\u171\s?\??)\s*" & Regex.Escape(col.ColumnName) & "\s*(»|\\'bb|\\u187\s?\??)"
                    Dim value As String = EscapeRtf(Convert.ToString(row(col)))
                    shown = Regex.Replace(shown, pattern, Function(m) value, RegexOptions.IgnoreCase)
                Next
            End If
            showing = True
            Try
                If shown.StartsWith("{\rtf", StringComparison.Ordinal) Then Rtf = EscapeNonAscii(shown) Else Text = shown
            Finally
                showing = False
            End Try
        End Sub

        Private Shared Function FirstRow(source As Object) As DataRow
            Dim table As DataTable = TryCast(source, DataTable)
            If table Is Nothing AndAlso TypeOf source Is DataView Then table = DirectCast(source, DataView).ToTable()
            If table Is Nothing AndAlso TypeOf source Is DataSet AndAlso DirectCast(source, DataSet).Tables.Count > 0 Then table = DirectCast(source, DataSet).Tables(0)
            If table Is Nothing OrElse table.Rows.Count = 0 Then Return Nothing
            Return table.Rows(0)
        End Function

#End Region

#Region "RTF text"

        Private Shared Function MakeRtf(paragraphs As IEnumerable(Of String)) As String
            Return "{\rtf1\ansi\ansicpg1252\deff0{\fonttbl{\f0 Calibri;}}\f0\fs22 " & String.Join("\par" & vbCrLf, paragraphs.Select(AddressOf EscapeRtf)) & "}"
        End Function

        Private Shared Function EscapeRtf(s As String) As String
            Dim sb As New StringBuilder()
            For Each ch As Char In s
                Select Case ch
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(ch)
                    Case ControlChars.Lf : sb.Append("\line ")
                    Case ControlChars.Cr
                    Case ControlChars.Tab : sb.Append("\tab ")
                    Case Else
                        If AscW(ch) > 127 Then sb.Append("\u").Append(CShort(AscW(ch))).Append("?") Else sb.Append(ch)
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Characters above 127 written straight into the RTF (as replaced text is) become \u escapes.</summary>
        Private Shared Function EscapeNonAscii(rtf As String) As String
            If Not rtf.Any(Function(ch) AscW(ch) > 127) Then Return rtf
            Dim sb As New StringBuilder(rtf.Length + 16)
            For Each ch As Char In rtf
                If AscW(ch) > 127 Then sb.Append("\u").Append(CShort(AscW(ch))).Append("?") Else sb.Append(ch)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The text of an RTF document, paragraphs separated by line feeds.</summary>
        Friend Shared Function PlainText(rtf As String) As String
            If rtf Is Nothing OrElse Not rtf.StartsWith("{\rtf", StringComparison.Ordinal) Then Return If(rtf, "")
            Dim sb As New StringBuilder()
            Dim skip As New Stack(Of Boolean)
            Dim skipping As Boolean = False
            Dim pendingSkip As Integer = 0
            Dim ansi As Encoding = Encoding.GetEncoding(1252)
            Dim i As Integer = 0
            While i < rtf.Length
                Dim ch As Char = rtf(i)
                Select Case ch
                    Case "{"c
                        skip.Push(skipping)
                        i += 1
                        If i + 1 < rtf.Length AndAlso rtf(i) = "\"c AndAlso rtf(i + 1) = "*"c Then skipping = True : i += 2
                        Continue While
                    Case "}"c
                        If skip.Count > 0 Then skipping = skip.Pop()
                    Case "\"c
                        i += 1
                        If i >= rtf.Length Then Exit While
                        Dim c As Char = rtf(i)
                        If c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                            If Not skipping Then sb.Append(c)
                        ElseIf c = "'"c AndAlso i + 2 < rtf.Length Then
                            Dim b As Byte = Convert.ToByte(rtf.Substring(i + 1, 2), 16)
                            i += 2
                            If pendingSkip > 0 Then
                                pendingSkip -= 1
                            ElseIf Not skipping Then
                                sb.Append(ansi.GetString({b}))
                            End If
                        ElseIf Char.IsLetter(c) Then
                            Dim start As Integer = i
                            While i < rtf.Length AndAlso Char.IsLetter(rtf(i))
                                i += 1
                            End While
                            Dim word As String = rtf.Substring(start, i - start)
                            Dim numStart As Integer = i
                            If i < rtf.Length AndAlso rtf(i) = "-"c Then i += 1
                            While i < rtf.Length AndAlso Char.IsDigit(rtf(i))
                                i += 1
                            End While
                            Dim num As String = rtf.Substring(numStart, i - numStart)
                            If i < rtf.Length AndAlso rtf(i) = " "c Then i += 1
                            Select Case word
                                Case "par", "line" : If Not skipping Then sb.Append(ControlChars.Lf)
                                Case "tab" : If Not skipping Then sb.Append(ControlChars.Tab)
                                Case "u"
                                    Dim n As Integer = If(num = "", 0, Integer.Parse(num))
                                    If Not skipping Then sb.Append(ChrW(If(n < 0, n + 65536, n)))
                                    pendingSkip = 1
                                Case "fonttbl", "colortbl", "stylesheet", "info", "pict", "header", "footer", "headerl", "headerr", "footerl", "footerr"
                                    skipping = True
                            End Select
                            Continue While
                        End If
                    Case ControlChars.Cr, ControlChars.Lf
                    Case Else
                        If pendingSkip > 0 Then
                            pendingSkip -= 1
                        ElseIf Not skipping Then
                            sb.Append(ch)
                        End If
                End Select
                i += 1
            End While
            Return sb.ToString()
        End Function

#End Region

        Public Class ControlOptions
            Friend Sub New(owner As RichEditControl)
                MailMerge = New MailMergeOptions(owner)
            End Sub

            Public ReadOnly Property MailMerge As MailMergeOptions
        End Class

        Public Class MailMergeOptions
            Private ReadOnly owner As RichEditControl
            Private mySource As Object
            Private myView As Boolean

            Friend Sub New(owner As RichEditControl)
                Me.owner = owner
            End Sub

            ''' <summary>The table whose first row fills the document's fields.</summary>
            Public Property DataSource As Object
                Get
                    Return mySource
                End Get
                Set(value As Object)
                    mySource = value
                    If myView Then owner.ShowDocument()
                End Set
            End Property

            Public Property ViewMergedData As Boolean
                Get
                    Return myView
                End Get
                Set(value As Boolean)
                    If value = myView Then Return
                    myView = value
                    owner.MergeViewChanged(value)
                End Set
            End Property
        End Class

        Public Class DocumentModel
            Public ReadOnly Property Sections As New List(Of DocumentSection) From {New DocumentSection()}
        End Class

        Public Class DocumentSection
            Public ReadOnly Property Page As New SectionPage
        End Class

        Public Class SectionPage
            ''' <summary>
            ''' PaperKind is only stored in this stub and changes neither layout nor printing,
            ''' whereas in DevExpress it sets the section's page size.
            ''' </summary>
            Public Property PaperKind As PaperKind = PaperKind.A4
        End Class

    End Class

End Namespace
