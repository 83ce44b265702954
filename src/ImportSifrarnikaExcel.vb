' Loads a spreadsheet into an embedded spreadsheet control, turns the user's selected range into a
' DataTable, and hands that table to a callback set through CallBackExcel. On save, the table is
' built from the selection with its first row as headers. Columns whose cells hold mixed value
' types become String, the values are exported, and then the callback runs. Without a callback,
' nothing is handed on and the form stays open.
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Export

Public Class ImportSifrarnikaExcel

    Dim _calBack As KnjizenjeDelegat
    ''' <summary>
    ''' Write-only; it must be assigned before save is clicked, or save does nothing visible.
    ''' </summary>
    Public WriteOnly Property CallBackExcel As KnjizenjeDelegat
        Set(value As KnjizenjeDelegat)
            _calBack = value
        End Set
    End Property

    Private Sub ImportSifrarnikaExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(16, 0)
        Text = "Excel Import"
        lbldatoteka.Text = LR(2078, -1)
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim worksheet As Worksheet = ExcelKontrola.Document.Worksheets.ActiveWorksheet
        Dim selectedRange As CellRange = worksheet.Selection
        Dim tabela As New DataTable("ExportPodataka")
        tabela = worksheet.CreateDataTable(selectedRange, True)
        ' Row 0 of the selection sets each column's reference type, and the first later cell of a
        ' different type makes the column String. For example, a text cell above a number gives
        ' String.
        For i As Integer = 0 To selectedRange.ColumnCount - 1
            Dim firstCellValueType As CellValueType = selectedRange(0, i).Value.Type
            For j As Integer = 1 To selectedRange.RowCount - 1
                If firstCellValueType <> selectedRange(j, i).Value.Type Then
                    tabela.Columns(i).DataType = GetType(String)
                    Exit For
                End If
            Next j
        Next i
        Dim exporter As DataTableExporter = worksheet.CreateDataTableExporter(selectedRange, tabela, True)
        ' Cells that fail conversion become null and the export continues instead of stopping.
        AddHandler exporter.CellValueConversionError, AddressOf exporter_CellValueConversionError
        exporter.Export()
        ' Set again because CreateDataTable replaced the table created above.
        tabela.TableName = "ExportPodataka"
        If _calBack IsNot Nothing Then
            _calBack.Invoke(tabela)
            ' On a modal form, setting OK closes the dialog.
            DialogResult = DialogResult.OK
            Sviraj("STAVKA")
        End If
    End Sub
    Private Sub exporter_CellValueConversionError(ByVal sender As Object, ByVal e As DevExpress.Spreadsheet.Export.CellValueConversionErrorEventArgs)
        e.DataTableValue = Nothing
        e.Action = DevExpress.Spreadsheet.Export.DataTableExporterAction.Continue
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ExcelKontrola.LoadDocument()
    End Sub
End Class
