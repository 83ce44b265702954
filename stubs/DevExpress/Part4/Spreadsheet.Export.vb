' Stand-in for the DevExpress namespace DevExpress.Spreadsheet.Export: only the types and members that LineWin uses, on Windows Forms.
Imports System.Globalization

Namespace DevExpress.Spreadsheet.Export

    Public Class CellValueConversionErrorEventArgs
        Inherits EventArgs

        ''' <summary>What goes into the table instead (Nothing leaves the field empty).</summary>
        Public Property DataTableValue As Object
        Public Property Action As DataTableExporterAction = DataTableExporterAction.Continue
    End Class

    ''' <summary>Copies the rows of a sheet range into a DataTable, converting each cell to its column's type.</summary>
    Public Class DataTableExporter
        Private ReadOnly range As CellRange
        Private ReadOnly table As DataTable
        Private ReadOnly rangeHasHeaders As Boolean

        Public Event CellValueConversionError As EventHandler(Of CellValueConversionErrorEventArgs)

        Friend Sub New(range As CellRange, table As DataTable, rangeHasHeaders As Boolean)
            Me.range = range
            Me.table = table
            Me.rangeHasHeaders = rangeHasHeaders
        End Sub

        ''' <summary>
        ''' Adds one table row per range row (the header row excepted). A cell that does not convert
        ''' raises CellValueConversionError: Continue puts the handler's DataTableValue in its place,
        ''' SkipRow leaves the whole row out.
        ''' </summary>
        Public Sub Export()
            Dim columns As Integer = Math.Min(range.ColumnCount, table.Columns.Count)
            table.BeginLoadData()
            Try
                For r As Integer = If(rangeHasHeaders, 1, 0) To range.RowCount - 1
                    Dim row As DataRow = table.NewRow()
                    Dim skip As Boolean = False
                    For c As Integer = 0 To columns - 1
                        Dim raw As Object = range.Sheet.GetRaw(range.TopRow + r, range.LeftColumn + c)
                        Dim value As Object = Nothing
                        If Not TryConvert(raw, table.Columns(c).DataType, value) Then
                            Dim e As New CellValueConversionErrorEventArgs()
                            RaiseEvent CellValueConversionError(Me, e)
                            If e.Action = DataTableExporterAction.SkipRow Then skip = True : Exit For
                            value = e.DataTableValue
                        End If
                        row(c) = If(value, DBNull.Value)
                    Next
                    If Not skip Then table.Rows.Add(row)
                Next
            Finally
                table.EndLoadData()
            End Try
        End Sub

        Private Shared Function TryConvert(raw As Object, type As Type, ByRef value As Object) As Boolean
            value = Nothing
            If raw Is Nothing Then Return True
            Try
                If type Is GetType(Object) OrElse type Is raw.GetType() Then
                    value = raw
                ElseIf type Is GetType(String) Then
                    value = Convert.ToString(raw, CultureInfo.CurrentCulture)
                ElseIf type Is GetType(Date) AndAlso TypeOf raw Is Double Then
                    value = Date.FromOADate(CDbl(raw))
                ElseIf TypeOf raw Is Exception Then
                    Return False
                Else
                    value = Convert.ChangeType(raw, type, CultureInfo.CurrentCulture)
                End If
                Return True
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
        End Function
    End Class

    Public Enum DataTableExporterAction
        [Continue]
        [SkipRow]
    End Enum

End Namespace
