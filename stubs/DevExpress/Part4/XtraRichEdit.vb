' Stand-in for the DevExpress namespace DevExpress.XtraRichEdit: only the types and members that LineWin uses, on Windows Forms.
' RichEditControl is a RichTextBox that loads and saves rtf, txt and docx files (docx through the
' Open XML SDK that ClosedXML brings: paragraph text in, changed paragraphs written back).
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions
Imports W = DocumentFormat.OpenXml.Wordprocessing

Namespace DevExpress.XtraRichEdit

    Public Class RichEditControl
        Inherits RichTextBox

        Private fileName As String
        Private templateRtf As String
        Private updateDepth As Integer

        Public Sub New()
            Options = New ControlOptions(Me)
            Document = New DocumentModel()
        End Sub

        ''' <summary>The document as RTF. While merged data is shown this is still the template with its fields.</summary>
        Public Property RtfText As String
            Get
                If ShowsMergedData() Then Return templateRtf
                Return Rtf
            End Get
            Set(value As String)
                templateRtf = value
                If Options.MailMerge.ViewMergedData Then ShowDocument() Else Show(value)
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

#Region "Files"

        ''' <summary>Loads an rtf, docx or plain text file; SaveDocument writes back to it.</summary>
        Public Sub LoadDocument(path As String)
            Dim paragraphs As List(Of String)
            Select Case IO.Path.GetExtension(path).ToLowerInvariant()
                Case ".rtf"
                    RtfText = File.ReadAllText(path, System.Text.Encoding.Default)
                Case ".docx"
                    Using doc = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Open(path, False)
                        paragraphs = doc.MainDocumentPart.Document.Body.Descendants(Of W.Paragraph)().Select(Function(p) p.InnerText).ToList()
                    End Using
                    RtfText = String.Join(vbLf, paragraphs)
                Case Else
                    RtfText = File.ReadAllText(path)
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
                    File.WriteAllText(fileName, RtfText, System.Text.Encoding.Default)
                Case ".docx"
                    SaveDocx()
                Case Else
                    File.WriteAllText(fileName, Text)
            End Select
        End Sub

        ''' <summary>
        ''' Paragraphs whose text changed get the new text in their first run (keeping its formatting);
        ''' when the paragraph count no longer matches, the body is written anew, one paragraph per line.
        ''' </summary>
        Private Sub SaveDocx()
            Dim lines As String() = Text.Replace(vbCr, "").Split(ControlChars.Lf)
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

#Region "Mail merge"

        Private Function ShowsMergedData() As Boolean
            Return Options.MailMerge.ViewMergedData AndAlso templateRtf IsNot Nothing
        End Function

        ''' <summary>Turning merged data on keeps the shown document as the template; turning it off shows the template again.</summary>
        Friend Sub MergeViewChanged(nowOn As Boolean)
            If nowOn Then
                templateRtf = Rtf
            ElseIf templateRtf IsNot Nothing Then
                Show(templateRtf)
            End If
            [ReadOnly] = nowOn
            ShowDocument()
        End Sub

        ''' <summary>With merged data on, shows the template with its «FIELD» results replaced by the first data row.</summary>
        Friend Sub ShowDocument()
            If updateDepth > 0 OrElse Not ShowsMergedData() Then Return
            Dim shown As String = templateRtf
            Dim row As DataRow = FirstRow(Options.MailMerge.DataSource)
            If row IsNot Nothing Then
                For Each col As DataColumn In row.Table.Columns
                    Dim pattern As String = "(«|\\'ab|\\u171\s?\??)\s*" & Regex.Escape(col.ColumnName) & "\s*(»|\\'bb|\\u187\s?\??)"
                    Dim value As String = EscapeRtf(Convert.ToString(row(col)))
                    shown = Regex.Replace(shown, pattern, Function(m) value, RegexOptions.IgnoreCase)
                Next
            End If
            Show(shown)
        End Sub

        Private Sub Show(document As String)
            If document IsNot Nothing AndAlso document.StartsWith("{\rtf", StringComparison.Ordinal) Then Rtf = document Else Text = document
        End Sub

        Private Shared Function FirstRow(source As Object) As DataRow
            Dim table As DataTable = TryCast(source, DataTable)
            If table Is Nothing AndAlso TypeOf source Is DataView Then table = DirectCast(source, DataView).ToTable()
            If table Is Nothing AndAlso TypeOf source Is DataSet AndAlso DirectCast(source, DataSet).Tables.Count > 0 Then table = DirectCast(source, DataSet).Tables(0)
            If table Is Nothing OrElse table.Rows.Count = 0 Then Return Nothing
            Return table.Rows(0)
        End Function

        Private Shared Function EscapeRtf(s As String) As String
            Dim sb As New System.Text.StringBuilder()
            For Each ch As Char In s
                Select Case ch
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(ch)
                    Case ControlChars.Lf : sb.Append("\par ")
                    Case ControlChars.Cr
                    Case Else
                        If AscW(ch) > 127 Then sb.Append("\u").Append(CShort(AscW(ch))).Append("?") Else sb.Append(ch)
                End Select
            Next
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
                    owner.ShowDocument()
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
            Public Property PaperKind As PaperKind = PaperKind.A4
        End Class

    End Class

End Namespace
