' Stand-in for the DevExpress namespace DevExpress.Spreadsheet: only the types and members that LineWin uses, on Windows Forms.
' A workbook keeps its sheets and cell values in memory. xlsx files are read and written through
' ClosedXML, xls files are read through ExcelDataReader; xls is written (and read back) as an Excel
' 2003 XML workbook, which Excel opens; csv files are read and written here.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace DevExpress.Spreadsheet

    Public Enum CellValueType
        None
        [Boolean]
        [Error]
        Numeric
        [DateTime]
        Text
    End Enum

    ''' <summary>
    ''' DocumentFormat has only these three values in this stub, while DevExpress's DocumentFormat
    ''' also has others, such as Xlsm and Text, so code that names any other format will not compile
    ''' against this stub.
    ''' </summary>
    Public Enum DocumentFormat
        [Xlsx]
        [Xls]
        [Csv]
    End Enum

    ''' <summary>A cell's value as read: the stored value and its kind.</summary>
    Public Class CellValue
        Friend ReadOnly Raw As Object

        Friend Sub New(raw As Object)
            Me.Raw = raw
        End Sub

        Public ReadOnly Property Type As CellValueType
            Get
                Return Worksheet.KindOf(Raw)
            End Get
        End Property

        Public Overrides Function ToString() As String
            If Raw Is Nothing Then Return ""
            If TypeOf Raw Is Date AndAlso CDate(Raw).TimeOfDay = TimeSpan.Zero Then Return CDate(Raw).ToShortDateString()
            Return Convert.ToString(Raw, CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class Cell
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row As Integer
        Private ReadOnly column As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.column = column
        End Sub

        ''' <summary>Reads as a CellValue; takes a plain value (text, number, date, boolean).</summary>
        Public Property Value As Object
            Get
                Return New CellValue(sheet.GetRaw(row, column))
            End Get
            Set(value As Object)
                If TypeOf value Is CellValue Then value = DirectCast(value, CellValue).Raw
                sheet.SetRaw(row, column, value)
            End Set
        End Property

        Public Sub SetValue(value As Object)
            Me.Value = value
        End Sub
    End Class

    ''' <summary>A rectangle of cells on one sheet; items are addressed relative to its top-left cell.</summary>
    Public Class CellRange
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly TopRow As Integer
        Friend ReadOnly LeftColumn As Integer
        Private ReadOnly rows As Integer
        Private ReadOnly columns As Integer

        Friend Sub New(sheet As Worksheet, topRow As Integer, leftColumn As Integer, rowCount As Integer, columnCount As Integer)
            Me.Sheet = sheet
            Me.TopRow = topRow
            Me.LeftColumn = leftColumn
            rows = rowCount
            columns = columnCount
        End Sub

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(Sheet, TopRow + row, LeftColumn + column)
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return rows
            End Get
        End Property

        Public ReadOnly Property ColumnCount As Integer
            Get
                Return columns
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Dictionary(Of Long, Object)
        Friend ReadOnly Book As Workbook
        Private sheetName As String
        Private mySelection As CellRange

        Friend Sub New(book As Workbook, name As String)
            Me.Book = book
            sheetName = name
        End Sub

        Public Property Name As String
            Get
                Return sheetName
            End Get
            Set(value As String)
                sheetName = value
                Book.OnChanged()
            End Set
        End Property

        Public ReadOnly Property ActiveView As New SheetView

        Public ReadOnly Property PrintOptions As New SheetPrintOptions

        ''' <summary>The cell at an A1-style reference.</summary>
        Public ReadOnly Property Cells(reference As String) As Cell
            Get
                Dim row, column As Integer
                ParseReference(reference, row, column)
                Return New Cell(Me, row, column)
            End Get
        End Property

        ''' <summary>The cells the user selected in the control; the first cell when nothing was selected.</summary>
        Public Property Selection As CellRange
            Get
                If mySelection Is Nothing Then mySelection = New CellRange(Me, 0, 0, 1, 1)
                Return mySelection
            End Get
            Set(value As CellRange)
                mySelection = value
                Book.OnSelectionSet(Me)
            End Set
        End Property

        ''' <summary>The smallest range that holds every cell with a value.</summary>
        Public Function GetDataRange() As CellRange
            If Values.Count = 0 Then Return New CellRange(Me, 0, 0, 1, 1)
            Dim top As Integer = Integer.MaxValue, left As Integer = Integer.MaxValue, bottom As Integer = 0, right As Integer = 0
            For Each key In Values.Keys
                Dim r As Integer = CInt(key \ ColumnLimit), c As Integer = CInt(key Mod ColumnLimit)
                top = Math.Min(top, r) : left = Math.Min(left, c)
                bottom = Math.Max(bottom, r) : right = Math.Max(right, c)
            Next
            Return New CellRange(Me, top, left, bottom - top + 1, right - left + 1)
        End Function

        ''' <summary>
        ''' An empty table with one column per range column. Names come from the first row when
        ''' rangeHasHeaders, else Column1, Column2, ...; types from the first data row, or all String
        ''' when allText.
        ''' </summary>
        Public Function CreateDataTable(range As CellRange, rangeHasHeaders As Boolean, Optional allText As Boolean = False) As DataTable
            Dim table As New DataTable()
            Dim dataRow As Integer = If(rangeHasHeaders, 1, 0)
            For c As Integer = 0 To range.ColumnCount - 1
                Dim name As String = ""
                If rangeHasHeaders Then name = range(0, c).Value.ToString().Trim()
                If name = "" Then name = "Column" & (c + 1).ToString()
                Dim unique As String = name, n As Integer = 1
                While table.Columns.Contains(unique)
                    n += 1
                    unique = name & n.ToString()
                End While
                Dim type As Type = GetType(String)
                If Not allText AndAlso dataRow < range.RowCount Then
                    Select Case Worksheet.KindOf(GetRaw(range.TopRow + dataRow, range.LeftColumn + c))
                        Case CellValueType.Numeric : type = GetType(Double)
                        Case CellValueType.DateTime : type = GetType(Date)
                        Case CellValueType.Boolean : type = GetType(Boolean)
                    End Select
                End If
                table.Columns.Add(unique, type)
            Next
            Return table
        End Function

        Public Function CreateDataTableExporter(range As CellRange, table As DataTable, rangeHasHeaders As Boolean) As Export.DataTableExporter
            Return New Export.DataTableExporter(range, table, rangeHasHeaders)
        End Function

        ''' <summary>Writes the table from the given cell on, with a row of column names first when addHeader.</summary>
        Public Sub Import(table As DataTable, addHeader As Boolean, firstRowIndex As Integer, firstColumnIndex As Integer)
            Dim r As Integer = firstRowIndex
            Book.BeginChange()
            Try
                If addHeader Then
                    For c As Integer = 0 To table.Columns.Count - 1
                        SetRaw(r, firstColumnIndex + c, table.Columns(c).ColumnName)
                    Next
                    r += 1
                End If
                For Each row As DataRow In table.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    For c As Integer = 0 To table.Columns.Count - 1
                        SetRaw(r, firstColumnIndex + c, row(c))
                    Next
                    r += 1
                Next
            Finally
                Book.EndChange()
            End Try
        End Sub

        Public Class SheetView
            Public Property ShowGridlines As Boolean = True
        End Class

        Public Class SheetPrintOptions
            Public Property FitToPage As Boolean
        End Class

#Region "Cell store"

        Friend Const ColumnLimit As Long = 16384

        Friend Function GetRaw(row As Integer, column As Integer) As Object
            Dim v As Object = Nothing
            Values.TryGetValue(row * ColumnLimit + column, v)
            Return v
        End Function

        Friend Sub SetRaw(row As Integer, column As Integer, value As Object)
            If TypeOf value Is DBNull OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then value = Nothing
            Dim key As Long = row * ColumnLimit + column
            If value Is Nothing Then Values.Remove(key) Else Values(key) = value
            Book.OnChanged()
        End Sub

        Friend Shared Function KindOf(raw As Object) As CellValueType
            If raw Is Nothing OrElse TypeOf raw Is DBNull Then Return CellValueType.None
            If TypeOf raw Is String OrElse TypeOf raw Is Char Then Return CellValueType.Text
            If TypeOf raw Is Boolean Then Return CellValueType.Boolean
            If TypeOf raw Is Date Then Return CellValueType.DateTime
            If TypeOf raw Is Exception Then Return CellValueType.Error
            Select Case Type.GetTypeCode(raw.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return CellValueType.Numeric
            End Select
            Return CellValueType.Text
        End Function

        ''' <summary>"B7" gives row 6, column 1 (both from 0).</summary>
        Friend Shared Sub ParseReference(reference As String, ByRef row As Integer, ByRef column As Integer)
            Dim s As String = reference.Trim().Replace("$", "").ToUpperInvariant()
            Dim i As Integer = 0
            column = 0
            While i < s.Length AndAlso Char.IsLetter(s(i))
                column = column * 26 + (AscW(s(i)) - AscW("A"c) + 1)
                i += 1
            End While
            If i = 0 OrElse i = s.Length Then Throw New ArgumentException("Invalid cell reference: " & reference)
            row = Integer.Parse(s.Substring(i), CultureInfo.InvariantCulture) - 1
            column -= 1
        End Sub

        Friend Shared Function ColumnName(column As Integer) As String
            Dim s As String = ""
            column += 1
            While column > 0
                Dim m As Integer = (column - 1) Mod 26
                s = ChrW(AscW("A"c) + m) & s
                column = (column - 1) \ 26
            End While
            Return s
        End Function

#End Region

    End Class

    Public Class WorksheetCollection
        Implements IEnumerable(Of Worksheet)

        Private ReadOnly book As Workbook
        Friend ReadOnly List As New List(Of Worksheet)
        Private active As Worksheet

        Friend Sub New(book As Workbook)
            Me.book = book
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return List(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Dim ws As Worksheet = Find(name)
                If ws Is Nothing Then Throw New ArgumentException("Worksheet not found: " & name)
                Return ws
            End Get
        End Property

        Public Function Add(name As String) As Worksheet
            Dim ws As New Worksheet(book, name)
            List.Add(ws)
            book.OnChanged()
            Return ws
        End Function

        Public Function Contains(name As String) As Boolean
            Return Find(name) IsNot Nothing
        End Function

        Public Property ActiveWorksheet As Worksheet
            Get
                If active Is Nothing OrElse Not List.Contains(active) Then active = List.FirstOrDefault()
                Return active
            End Get
            Set(value As Worksheet)
                active = value
                book.OnChanged()
            End Set
        End Property

        Private Function Find(name As String) As Worksheet
            Return List.FirstOrDefault(Function(w) String.Equals(w.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return List.ToList().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>The document of a SpreadsheetControl: its sheets and the file it came from.</summary>
    Public Class Workbook
        Private changeDepth As Integer
        Private changedWhileHeld As Boolean

        Friend Event Changed As EventHandler
        Friend Event SelectionSet As EventHandler

        Friend Sub New()
            Worksheets = New WorksheetCollection(Me)
            Worksheets.List.Add(New Worksheet(Me, "Sheet1"))
        End Sub

        Public ReadOnly Property Worksheets As WorksheetCollection

        Public ReadOnly Property Options As New DocumentOptions

        Public Class DocumentOptions
            Public ReadOnly Property Save As New SaveOptions
            Public ReadOnly Property Export As New ExportOptions
        End Class

        Public Class SaveOptions
            Public Property CurrentFileName As String = ""
            Public Property DefaultFormat As DocumentFormat = DocumentFormat.Xlsx
        End Class

        Public Class ExportOptions
            Public ReadOnly Property Csv As New CsvOptions
        End Class

        Public Class CsvOptions
            Public Property ValueSeparator As Char = ","c
            Public Property Encoding As Encoding = Encoding.UTF8
        End Class

#Region "Change notification"

        Friend Sub BeginChange()
            changeDepth += 1
        End Sub

        Friend Sub EndChange()
            changeDepth -= 1
            If changeDepth = 0 AndAlso changedWhileHeld Then
                changedWhileHeld = False
                RaiseEvent Changed(Me, EventArgs.Empty)
            End If
        End Sub

        Friend Sub OnChanged()
            If changeDepth > 0 Then changedWhileHeld = True Else RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnSelectionSet(sheet As Worksheet)
            RaiseEvent SelectionSet(sheet, EventArgs.Empty)
        End Sub

#End Region

#Region "Files"

        Friend Shared Function FormatOf(path As String, fallback As DocumentFormat) As DocumentFormat
            Select Case System.IO.Path.GetExtension(path).ToLowerInvariant()
                Case ".xlsx", ".xlsm" : Return DocumentFormat.Xlsx
                Case ".xls" : Return DocumentFormat.Xls
                Case ".csv", ".txt" : Return DocumentFormat.Csv
            End Select
            Return fallback
        End Function

        ''' <summary>Replaces the sheets with those of the file; the first sheet (or the file's active one) becomes active.</summary>
        Friend Sub LoadDocument(path As String)
            Dim sheets As New List(Of Worksheet)
            Dim activeIndex As Integer = 0
            Dim format As DocumentFormat = FormatOf(path, DocumentFormat.Xlsx)
            Dim kind As String = If(format = DocumentFormat.Xls, XlsKind(path), "")
            If kind = "zip" Then format = DocumentFormat.Xlsx
            Select Case format
                Case DocumentFormat.Xlsx
                    Using stream As FileStream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), wb As New ClosedXML.Excel.XLWorkbook(stream)
                        For Each xs In wb.Worksheets
                            Dim ws As New Worksheet(Me, xs.Name)
                            If xs.TabActive Then activeIndex = sheets.Count
                            For Each xc In xs.CellsUsed()
                                Dim raw As Object = Nothing
                                Dim v = xc.Value
                                Select Case v.Type
                                    Case ClosedXML.Excel.XLDataType.Text : raw = v.GetText()
                                    Case ClosedXML.Excel.XLDataType.Number : raw = v.GetNumber()
                                    Case ClosedXML.Excel.XLDataType.Boolean : raw = v.GetBoolean()
                                    Case ClosedXML.Excel.XLDataType.DateTime : raw = v.GetDateTime()
                                    Case ClosedXML.Excel.XLDataType.TimeSpan : raw = v.GetTimeSpan().ToString()
                                    Case ClosedXML.Excel.XLDataType.Error : raw = New InvalidOperationException(v.ToString())
                                End Select
                                If raw IsNot Nothing Then ws.Values(CLng(xc.Address.RowNumber - 1) * Worksheet.ColumnLimit + xc.Address.ColumnNumber - 1) = raw
                            Next
                            sheets.Add(ws)
                        Next
                    End Using
                Case DocumentFormat.Xls
                    If kind = "xml" Then
                        sheets = ReadSpreadsheetMl(path)
                        Exit Select
                    End If
                    Using stream As FileStream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                        Using reader = ExcelDataReader.ExcelReaderFactory.CreateBinaryReader(stream)
                            Do
                                Dim ws As New Worksheet(Me, reader.Name)
                                Dim r As Integer = 0
                                While reader.Read()
                                    For c As Integer = 0 To reader.FieldCount - 1
                                        Dim raw As Object = reader.GetValue(c)
                                        If raw IsNot Nothing AndAlso Not (TypeOf raw Is String AndAlso CStr(raw) = "") Then ws.Values(r * Worksheet.ColumnLimit + c) = raw
                                    Next
                                    r += 1
                                End While
                                sheets.Add(ws)
                            Loop While reader.NextResult()
                        End Using
                    End Using
                Case DocumentFormat.Csv
                    Dim ws As New Worksheet(Me, System.IO.Path.GetFileNameWithoutExtension(path))
                    Dim sep As Char = Options.Export.Csv.ValueSeparator
                    Dim r As Integer = 0
                    For Each fields In ReadCsv(File.ReadAllText(path, Options.Export.Csv.Encoding), sep)
                        For c As Integer = 0 To fields.Count - 1
                            If fields(c) = "" Then Continue For
                            Dim d As Double
                            If Double.TryParse(fields(c), NumberStyles.Float, CultureInfo.CurrentCulture, d) Then
                                ws.Values(r * Worksheet.ColumnLimit + c) = d
                            Else
                                ws.Values(r * Worksheet.ColumnLimit + c) = fields(c)
                            End If
                        Next
                        r += 1
                    Next
                    sheets.Add(ws)
            End Select
            If sheets.Count = 0 Then sheets.Add(New Worksheet(Me, "Sheet1"))
            Worksheets.List.Clear()
            Worksheets.List.AddRange(sheets)
            Worksheets.ActiveWorksheet = sheets(activeIndex)
            Options.Save.CurrentFileName = path
        End Sub

        ''' <summary>Writes every sheet to path; the format follows the file's extension, else the given one.</summary>
        Friend Sub SaveDocument(path As String, format As DocumentFormat)
            Select Case FormatOf(path, format)
                Case DocumentFormat.Xlsx
                    Using wb As New ClosedXML.Excel.XLWorkbook()
                        For Each ws In Worksheets.List
                            Dim xs = wb.Worksheets.Add(ws.Name)
                            xs.ShowGridLines = ws.ActiveView.ShowGridlines
                            If ws.PrintOptions.FitToPage Then xs.PageSetup.FitToPages(1, 1)
                            If ws Is Worksheets.ActiveWorksheet Then xs.SetTabActive()
                            For Each kv In ws.Values
                                Dim xc = xs.Cell(CInt(kv.Key \ Worksheet.ColumnLimit) + 1, CInt(kv.Key Mod Worksheet.ColumnLimit) + 1)
                                If TypeOf kv.Value Is Exception Then
                                    xc.Value = DirectCast(kv.Value, Exception).Message
                                Else
                                    xc.Value = ClosedXML.Excel.XLCellValue.FromObject(kv.Value, CultureInfo.CurrentCulture)
                                End If
                            Next
                        Next
                        Using stream As FileStream = File.Create(path)
                            wb.SaveAs(stream)
                        End Using
                    End Using
                Case DocumentFormat.Xls
                    WriteSpreadsheetMl(path)
                Case DocumentFormat.Csv
                    Dim sep As Char = Options.Export.Csv.ValueSeparator
                    Dim ws As Worksheet = Worksheets.ActiveWorksheet
                    Dim sb As New StringBuilder()
                    If ws.Values.Count > 0 Then
                        Dim range As CellRange = ws.GetDataRange()
                        For r As Integer = 0 To range.TopRow + range.RowCount - 1
                            For c As Integer = 0 To range.LeftColumn + range.ColumnCount - 1
                                If c > 0 Then sb.Append(sep)
                                Dim s As String = New CellValue(ws.GetRaw(r, c)).ToString()
                                If s.IndexOfAny({sep, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                                sb.Append(s)
                            Next
                            sb.Append(ControlChars.CrLf)
                        Next
                    End If
                    File.WriteAllText(path, sb.ToString(), Options.Export.Csv.Encoding)
            End Select
            Options.Save.CurrentFileName = path
        End Sub

        Private Const SpreadsheetMlNs As String = "urn:schemas-microsoft-com:office:spreadsheet"

        ''' <summary>What an .xls file really holds: "zip" (an xlsx), "xml" (an Excel 2003 XML sheet) or "biff".</summary>
        Private Shared Function XlsKind(path As String) As String
            Dim head(3) As Byte
            Using s As FileStream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                s.Read(head, 0, 4)
            End Using
            If head(0) = &H50 AndAlso head(1) = &H4B Then Return "zip"
            If head(0) = AscW("<"c) OrElse (head(0) = &HEF AndAlso head(1) = &HBB AndAlso head(2) = &HBF) Then Return "xml"
            Return "biff"
        End Function

        ''' <summary>The sheets of an Excel 2003 XML workbook (the form in which xls is saved here).</summary>
        Private Function ReadSpreadsheetMl(path As String) As List(Of Worksheet)
            Dim ss As Xml.Linq.XNamespace = SpreadsheetMlNs
            Dim sheets As New List(Of Worksheet)
            For Each xs In Xml.Linq.XDocument.Load(path).Root.Elements(ss + "Worksheet")
                Dim ws As New Worksheet(Me, CStr(xs.Attribute(ss + "Name")))
                Dim r As Integer = -1
                For Each xr In xs.Descendants(ss + "Row")
                    Dim ri = xr.Attribute(ss + "Index")
                    r = If(ri Is Nothing, r + 1, CInt(ri.Value) - 1)
                    Dim c As Integer = -1
                    For Each xc In xr.Elements(ss + "Cell")
                        Dim ci = xc.Attribute(ss + "Index")
                        c = If(ci Is Nothing, c + 1, CInt(ci.Value) - 1)
                        Dim data = xc.Element(ss + "Data")
                        If data Is Nothing OrElse data.Value = "" Then Continue For
                        Dim raw As Object = data.Value
                        Select Case CStr(data.Attribute(ss + "Type"))
                            Case "Number" : raw = Double.Parse(data.Value, CultureInfo.InvariantCulture)
                            Case "DateTime" : raw = Date.Parse(data.Value, CultureInfo.InvariantCulture)
                            Case "Boolean" : raw = data.Value = "1"
                        End Select
                        ws.Values(r * Worksheet.ColumnLimit + c) = raw
                    Next
                Next
                sheets.Add(ws)
            Next
            Return sheets
        End Function

        Private Sub WriteSpreadsheetMl(path As String)
            Dim ss As Xml.Linq.XNamespace = SpreadsheetMlNs
            Dim book As New Xml.Linq.XElement(ss + "Workbook", New Xml.Linq.XAttribute(Xml.Linq.XNamespace.Xmlns + "ss", SpreadsheetMlNs))
            For Each ws In Worksheets.List
                Dim table As New Xml.Linq.XElement(ss + "Table")
                For Each rowGroup In ws.Values.GroupBy(Function(kv) kv.Key \ Worksheet.ColumnLimit).OrderBy(Function(g) g.Key)
                    Dim row As New Xml.Linq.XElement(ss + "Row", New Xml.Linq.XAttribute(ss + "Index", rowGroup.Key + 1))
                    For Each kv In rowGroup.OrderBy(Function(x) x.Key)
                        Dim type As String = "String", text As String = New CellValue(kv.Value).ToString()
                        Select Case Worksheet.KindOf(kv.Value)
                            Case CellValueType.Numeric : type = "Number" : text = Convert.ToString(kv.Value, CultureInfo.InvariantCulture)
                            Case CellValueType.DateTime : type = "DateTime" : text = CDate(kv.Value).ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
                            Case CellValueType.Boolean : type = "Boolean" : text = If(CBool(kv.Value), "1", "0")
                        End Select
                        row.Add(New Xml.Linq.XElement(ss + "Cell", New Xml.Linq.XAttribute(ss + "Index", kv.Key Mod Worksheet.ColumnLimit + 1),
                                                      New Xml.Linq.XElement(ss + "Data", New Xml.Linq.XAttribute(ss + "Type", type), text)))
                    Next
                    table.Add(row)
                Next
                book.Add(New Xml.Linq.XElement(ss + "Worksheet", New Xml.Linq.XAttribute(ss + "Name", ws.Name), table))
            Next
            Dim doc As New Xml.Linq.XDocument(New Xml.Linq.XDeclaration("1.0", "utf-8", Nothing),
                                              New Xml.Linq.XProcessingInstruction("mso-application", "progid=""Excel.Sheet"""), book)
            doc.Save(path)
        End Sub

        Private Shared Iterator Function ReadCsv(text As String, sep As Char) As IEnumerable(Of List(Of String))
            Dim fields As New List(Of String)
            Dim field As New StringBuilder()
            Dim quoted As Boolean = False
            Dim i As Integer = 0
            While i < text.Length
                Dim ch As Char = text(i)
                If quoted Then
                    If ch = """"c Then
                        If i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                            field.Append(""""c) : i += 1
                        Else
                            quoted = False
                        End If
                    Else
                        field.Append(ch)
                    End If
                ElseIf ch = """"c Then
                    quoted = True
                ElseIf ch = sep Then
                    fields.Add(field.ToString()) : field.Clear()
                ElseIf ch = ControlChars.Cr OrElse ch = ControlChars.Lf Then
                    If ch = ControlChars.Cr AndAlso i + 1 < text.Length AndAlso text(i + 1) = ControlChars.Lf Then i += 1
                    fields.Add(field.ToString()) : field.Clear()
                    Yield fields
                    fields = New List(Of String)
                Else
                    field.Append(ch)
                End If
                i += 1
            End While
            If field.Length > 0 OrElse fields.Count > 0 Then
                fields.Add(field.ToString())
                Yield fields
            End If
        End Function

#End Region

    End Class

    Public NotInheritable Class DataTableExporterExtensions
        Private Sub New()
        End Sub

        Public Shared Sub Export(exporter As Export.DataTableExporter)
            exporter.Export()
        End Sub
    End Class

End Namespace
