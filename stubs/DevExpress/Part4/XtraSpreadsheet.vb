' Stand-in for the DevExpress namespace DevExpress.XtraSpreadsheet: only the types and members that LineWin uses, on Windows Forms.
' The control shows the active sheet of its Workbook on a DataGridView, with a tab per sheet below.
Imports DevExpress.Spreadsheet

Namespace DevExpress.XtraSpreadsheet

    Public Enum ClipboardPasteFormat
        [PlainText]
    End Enum

    Public Class SpreadsheetControl
        Inherits UserControl

        Private ReadOnly grid As New DataGridView()
        Private ReadOnly tabs As New TabControl()
        Private WithEvents book As New Workbook()
        Private updateDepth As Integer
        Private shownSheet As Worksheet
        Private syncing As Boolean
        Private userSelecting As Boolean
        Private refreshPending As Boolean

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.VirtualMode = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.SelectionMode = DataGridViewSelectionMode.CellSelect
            grid.RowHeadersWidth = 56
            tabs.Dock = DockStyle.Bottom
            tabs.Alignment = TabAlignment.Bottom
            tabs.Height = 24
            Controls.Add(grid)
            Controls.Add(tabs)
            AddHandler grid.CellValueNeeded, AddressOf Grid_CellValueNeeded
            AddHandler grid.CellValuePushed, AddressOf Grid_CellValuePushed
            AddHandler grid.SelectionChanged, AddressOf Grid_SelectionChanged
            AddHandler grid.RowPostPaint, AddressOf Grid_RowPostPaint
            AddHandler grid.KeyDown, AddressOf Grid_KeyDown
            AddHandler grid.MouseDown, Sub() userSelecting = True
            AddHandler grid.MouseUp, Sub() userSelecting = False
            AddHandler grid.KeyUp, Sub() userSelecting = False
            AddHandler tabs.SelectedIndexChanged, AddressOf Tabs_SelectedIndexChanged
            ShowSheet()
        End Sub

        Public ReadOnly Property Document As Workbook
            Get
                Return book
            End Get
        End Property

        Public ReadOnly Property ActiveWorksheet As Worksheet
            Get
                Return book.Worksheets.ActiveWorksheet
            End Get
        End Property

        Public ReadOnly Property Options As New ControlOptions(Me)

        Public Class ControlOptions
            Private ReadOnly owner As SpreadsheetControl

            Friend Sub New(owner As SpreadsheetControl)
                Me.owner = owner
            End Sub

            ''' <summary>The document's save options (file name and format of the next save).</summary>
            Public ReadOnly Property Save As Workbook.SaveOptions
                Get
                    Return owner.book.Options.Save
                End Get
            End Property

            Public ReadOnly Property Clipboard As New ClipboardOptions
        End Class

        Public Class ClipboardOptions
            Public Property PasteFormat As ClipboardPasteFormat
        End Class

#Region "Files"

        ''' <summary>Asks for a file and loads it.</summary>
        Public Sub LoadDocument()
            Using dlg As New OpenFileDialog()
                dlg.Filter = "Excel (*.xlsx;*.xls;*.csv)|*.xlsx;*.xlsm;*.xls;*.csv|All files (*.*)|*.*"
                If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                LoadDocument(dlg.FileName)
            End Using
        End Sub

        Public Sub LoadDocument(fileName As String)
            book.LoadDocument(fileName)
            ShowSheet()
        End Sub

        ''' <summary>Saves to the current file; asks for one when the document has none yet.</summary>
        Public Sub SaveDocument()
            Dim current As String = book.Options.Save.CurrentFileName
            If String.IsNullOrEmpty(current) OrElse Not IO.Path.IsPathRooted(current) OrElse IO.Path.GetExtension(current) = "" Then
                SaveDocumentAs()
            Else
                SaveDocument(current)
            End If
        End Sub

        Public Sub SaveDocument(fileName As String)
            book.SaveDocument(fileName, book.Options.Save.DefaultFormat)
        End Sub

        ''' <summary>Asks where to save, suggesting the current file name in the default format.</summary>
        Public Sub SaveDocumentAs()
            Using dlg As New SaveFileDialog()
                Select Case book.Options.Save.DefaultFormat
                    Case Spreadsheet.DocumentFormat.Xls : dlg.Filter = "Excel 97-2003 (*.xls)|*.xls" : dlg.DefaultExt = "xls"
                    Case Spreadsheet.DocumentFormat.Csv : dlg.Filter = "CSV (*.csv)|*.csv" : dlg.DefaultExt = "csv"
                    Case Else : dlg.Filter = "Excel (*.xlsx)|*.xlsx" : dlg.DefaultExt = "xlsx"
                End Select
                dlg.AddExtension = True
                Dim current As String = book.Options.Save.CurrentFileName
                If Not String.IsNullOrEmpty(current) Then dlg.FileName = IO.Path.GetFileNameWithoutExtension(current)
                If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                SaveDocument(dlg.FileName)
            End Using
        End Sub

#End Region

#Region "Display"

        Public Sub BeginUpdate()
            updateDepth += 1
        End Sub

        Public Sub EndUpdate()
            If updateDepth > 0 Then updateDepth -= 1
            If updateDepth = 0 Then ShowSheet()
        End Sub

        ''' <summary>Changes are shown once the calls that made them are done (one repaint for many cell writes).</summary>
        Private Sub Book_Changed(sender As Object, e As EventArgs) Handles book.Changed
            If updateDepth > 0 OrElse refreshPending OrElse Not IsHandleCreated Then Return
            refreshPending = True
            BeginInvoke(New MethodInvoker(Sub()
                                              refreshPending = False
                                              If updateDepth = 0 Then ShowSheet()
                                          End Sub))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowSheet()
        End Sub

        ''' <summary>
        ''' A sheet selection larger than 5000 cells leaves the grid with no highlighted cells in
        ''' this stub, while the DevExpress control highlights a selected range of any size.
        ''' </summary>
        Private Sub Book_SelectionSet(sender As Object, e As EventArgs) Handles book.SelectionSet
            If sender IsNot shownSheet OrElse syncing Then Return
            Dim range As CellRange = shownSheet.Selection
            syncing = True
            Try
                grid.ClearSelection()
                If range.RowCount * range.ColumnCount > 5000 Then Return    ' too many grid cells to mark one by one; the sheet keeps the range
                For r As Integer = range.TopRow To Math.Min(range.TopRow + range.RowCount, grid.RowCount) - 1
                    For c As Integer = range.LeftColumn To Math.Min(range.LeftColumn + range.ColumnCount, grid.ColumnCount) - 1
                        grid(c, r).Selected = True
                    Next
                Next
            Finally
                syncing = False
            End Try
        End Sub

        ''' <summary>Sizes the grid to the active sheet's used cells (plus a margin) and repaints it.</summary>
        Private Sub ShowSheet()
            Dim sheet As Worksheet = book.Worksheets.ActiveWorksheet
            Dim names As List(Of String) = book.Worksheets.Select(Function(w) w.Name).ToList()
            If tabs.TabPages.Count <> names.Count OrElse Enumerable.Range(0, names.Count).Any(Function(i) tabs.TabPages(i).Text <> names(i)) Then
                tabs.TabPages.Clear()
                For Each n In names
                    tabs.TabPages.Add(n)
                Next
            End If
            Dim index As Integer = book.Worksheets.ToList().IndexOf(sheet)
            If index >= 0 AndAlso tabs.SelectedIndex <> index Then tabs.SelectedIndex = index

            ' The grid covers only the active sheet's used cells plus ten rows and two columns,
            ' and at least 50 rows by 26 columns; for example, data ending in row 50 gives 60
            ' rows. The DevExpress control instead lets the user scroll over the whole worksheet.
            Dim rows As Integer = 50, cols As Integer = 26
            If sheet IsNot Nothing AndAlso sheet.Values.Count > 0 Then
                Dim range As CellRange = sheet.GetDataRange()
                rows = Math.Max(rows, range.TopRow + range.RowCount + 10)
                cols = Math.Max(cols, range.LeftColumn + range.ColumnCount + 2)
            End If
            syncing = True
            Try
                If sheet IsNot shownSheet Then grid.RowCount = 0
                shownSheet = sheet
                If grid.ColumnCount <> cols Then
                    grid.ColumnCount = cols
                    For c As Integer = 0 To cols - 1
                        grid.Columns(c).HeaderText = Worksheet.ColumnName(c)
                        grid.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
                    Next
                End If
                If grid.RowCount <> rows Then grid.RowCount = rows
                grid.GridColor = If(sheet IsNot Nothing AndAlso Not sheet.ActiveView.ShowGridlines, grid.DefaultCellStyle.BackColor, SystemColors.ControlDark)
            Finally
                syncing = False
            End Try
            grid.Invalidate()
        End Sub

        Private Sub Grid_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            If shownSheet Is Nothing Then Return
            Dim raw As Object = shownSheet.GetRaw(e.RowIndex, e.ColumnIndex)
            e.Value = If(raw Is Nothing, "", New CellValue(raw).ToString())
        End Sub

        ''' <summary>An edited cell keeps a number as a number and anything else as text.</summary>
        Private Sub Grid_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            If shownSheet Is Nothing Then Return
            shownSheet.SetRaw(e.RowIndex, e.ColumnIndex, Typed(Convert.ToString(e.Value)))
        End Sub

        ''' <summary>
        ''' An edit or paste here can only produce a number or plain text, so input such as a
        ''' formula starting with an equals sign or a date stays text. The DevExpress control turns
        ''' such input into a formula or a date value.
        ''' </summary>
        Private Shared Function Typed(text As String) As Object
            Dim d As Double
            If Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, d) Then Return d
            Return text
        End Function

        ''' <summary>The sheet's Selection follows the cells the user selects in the grid (not selection changes the grid makes itself).</summary>
        Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs)
            If syncing OrElse Not userSelecting OrElse shownSheet Is Nothing OrElse grid.SelectedCells.Count = 0 Then Return
            Dim cells = grid.SelectedCells.Cast(Of DataGridViewCell)()
            Dim top As Integer = cells.Min(Function(c) c.RowIndex), left As Integer = cells.Min(Function(c) c.ColumnIndex)
            Dim bottom As Integer = cells.Max(Function(c) c.RowIndex), right As Integer = cells.Max(Function(c) c.ColumnIndex)
            syncing = True
            Try
                shownSheet.Selection = New CellRange(shownSheet, top, left, bottom - top + 1, right - left + 1)
                ' the grid marks the whole rectangle that the sheet took (a Shift+arrow walk marks only the cells passed)
                If (bottom - top + 1) * (right - left + 1) <= 5000 Then
                    For r As Integer = top To bottom
                        For c As Integer = left To right
                            If Not grid(c, r).Selected Then grid(c, r).Selected = True
                        Next
                    Next
                End If
            Finally
                syncing = False
            End Try
        End Sub

        Private Sub Grid_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            Dim bounds As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, grid.RowHeadersWidth, e.RowBounds.Height)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), grid.RowHeadersDefaultCellStyle.Font, bounds,
                                  grid.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)
        End Sub

        ''' <summary>Ctrl+V puts clipboard text (tab-separated columns, one row per line) from the current cell on.</summary>
        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            userSelecting = True
            If Not (e.Control AndAlso e.KeyCode = Keys.V) OrElse shownSheet Is Nothing OrElse grid.CurrentCell Is Nothing OrElse Not Clipboard.ContainsText() Then Return
            e.Handled = True
            Dim top As Integer = grid.CurrentCell.RowIndex, left As Integer = grid.CurrentCell.ColumnIndex
            Dim lines As String() = Clipboard.GetText().Replace(vbCr, "").TrimEnd(ControlChars.Lf).Split(ControlChars.Lf)
            book.BeginChange()
            Try
                For r As Integer = 0 To lines.Length - 1
                    Dim fields As String() = lines(r).Split(ControlChars.Tab)
                    For c As Integer = 0 To fields.Length - 1
                        shownSheet.SetRaw(top + r, left + c, Typed(fields(c)))
                    Next
                Next
            Finally
                book.EndChange()
            End Try
        End Sub

        Private Sub Tabs_SelectedIndexChanged(sender As Object, e As EventArgs)
            Dim i As Integer = tabs.SelectedIndex
            If syncing OrElse i < 0 OrElse i >= book.Worksheets.Count() Then Return
            If book.Worksheets(i) IsNot book.Worksheets.ActiveWorksheet Then book.Worksheets.ActiveWorksheet = book.Worksheets(i)
        End Sub

#End Region

    End Class

End Namespace
