' Exports the visible data rows of a DevExpress GridView either to an Excel workbook or to CSV
' text, then lets the user choose where to save the result. The Excel path first builds a
' temporary workbook in the temp folder through OLE DB. It creates one table whose columns come
' from the grid's visible columns, inserts one parameterised row per data row, and only after
' closing the connection copies that file to the chosen place. The two CSV paths build the whole
' text in memory and write it in one step once the save dialog returns OK. SafeCap produces the
' column names in every path, ExcelType supplies the Excel column types, and CsvUNavodnicima
' quotes CSV cells.
Imports System.IO

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' VrstaAce picks the OLE DB provider: 0 uses ACE 14, 1 uses ACE 12 and 2 uses Jet 4.0. A
    ''' failed delete, open or insert shows a message box and ends the export, while a failed CREATE
    ''' TABLE is rethrown to the caller.
    ''' </summary>
    Friend Sub Export_GV_Excel_Specific(ByVal GV As DevExpress.XtraGrid.Views.Grid.GridView, Optional ByVal DefaultFileNameWithoutExtension As String = "Export", Optional ByVal VrstaAce As Short = 1)
        Dim FileLoc As String = System.IO.Path.GetTempPath()
        If FileLoc.EndsWith("\") Then
            FileLoc = FileLoc & DefaultFileNameWithoutExtension & ".xls"
        Else
            FileLoc = FileLoc & "\" & DefaultFileNameWithoutExtension & ".xls"
        End If
        ' VrstaAce 0 and 1 get an .xlsx file to match the Excel 12 providers, while 2 keeps .xls
        ' for Jet. For example, a temp folder "C:\Temp\" with the default name and VrstaAce 1
        ' gives "C:\Temp\Export.xlsx".
        If VrstaAce <= 1 Then
            FileLoc = FileLoc & "x"
        End If

        Dim Oledb40_Conn_String As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FileLoc & ";Extended Properties=""Excel 8.0;"""
        Dim Oledb_Ace12_Conn_String As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & FileLoc & ";Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        Dim Oledb_Ace14_Conn_String As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & FileLoc & ";Extended Properties=""Excel 12.0;HDR=YES;"""
        Dim oledb_conn As System.Data.OleDb.OleDbConnection = Nothing
        Dim sSql As String = ""
        Dim oledb_command As System.Data.OleDb.OleDbCommand
        Dim LoopCtr As Integer
        Dim ParamCtr As Integer
        Dim oledb_parameter As System.Data.OleDb.OleDbParameter
        Dim sParamName As String = ""
        ' The loop runs backwards so RemoveAt does not shift the indexes of columns not yet
        ' checked. The removal acts on the caller's view, so its hidden columns are gone after the
        ' export.
        For LoopCtr = GV.Columns.Count - 1 To 0 Step -1
            If GV.Columns(LoopCtr).Visible = False Then
                GV.Columns.RemoveAt(LoopCtr)
            End If
        Next
        ' The temp file has the same name on every call. If the delete fails, the export stops
        ' with its message.
        If File.Exists(FileLoc) Then
            Try
                System.IO.File.Delete(FileLoc)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If

        ' Each branch returns before anything is written if Open fails, so an unopened connection
        ' never reaches the CREATE TABLE step.
        Select Case VrstaAce
            Case 0
                Try
                    oledb_conn = New System.Data.OleDb.OleDbConnection(Oledb_Ace14_Conn_String)
                    oledb_conn.Open()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            Case 1
                Try
                    oledb_conn = New System.Data.OleDb.OleDbConnection(Oledb_Ace12_Conn_String)
                    oledb_conn.Open()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            Case 2
                Try
                    oledb_conn = New System.Data.OleDb.OleDbConnection(Oledb40_Conn_String)
                    oledb_conn.Open()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
        End Select


        ' Builds one bracketed column per visible column. For example, a String column captioned
        ' "Šifra artikla" adds " [Sifraartikla] VARCHAR(255),".
        sSql = "CREATE TABLE ExportedData ( "
        For LoopCtr = 0 To GV.VisibleColumns.Count - 1
            ' If the cleaned caption is empty, the cleaned FieldName is used instead. The CREATE
            ' and INSERT column lists both apply this same rule so the names match.
            If SafeCap(GV.VisibleColumns(LoopCtr).Caption) = "" Then
                sSql = sSql & " [" & SafeCap(GV.VisibleColumns(LoopCtr).FieldName) & "] " & ExcelType(GV.VisibleColumns(LoopCtr).ColumnType.ToString) & ","
            Else
                sSql = sSql & " [" & SafeCap(GV.VisibleColumns(LoopCtr).Caption) & "] " & ExcelType(GV.VisibleColumns(LoopCtr).ColumnType.ToString) & ","
            End If
        Next
        ' Cuts the trailing comma left by the last loop pass before the closing parenthesis is
        ' added.
        sSql = sSql.Substring(0, sSql.Length - 1)
        sSql = sSql & ")"
        oledb_command = New System.Data.OleDb.OleDbCommand(sSql, oledb_conn)
        ' Unlike the other steps, this one closes and disposes the connection and then rethrows.
        ' The caller therefore sees the OLE DB error and no message box is shown.
        Try
            oledb_command.ExecuteNonQuery()
        Catch
            oledb_conn.Close()
            oledb_conn.Dispose()
            Throw
        Finally
            oledb_command.Dispose()
        End Try

        sSql = ""
        sSql = "INSERT INTO ExportedData ( "
        ' The column names must come out in the same order and spelling as in CREATE TABLE, so the
        ' same caption-or-FieldName choice is repeated here.
        For LoopCtr = 0 To GV.VisibleColumns.Count - 1
            If SafeCap(GV.VisibleColumns(LoopCtr).Caption) = "" Then
                sSql = sSql & " [" & SafeCap(GV.VisibleColumns(LoopCtr).FieldName) & "],"
            Else
                sSql = sSql & " [" & SafeCap(GV.VisibleColumns(LoopCtr).Caption) & "],"
            End If
        Next
        sSql = sSql.Substring(0, sSql.Length - 1)
        sSql = sSql & ") VALUES ("
        ' Adds one "?" placeholder per visible column. OleDb binds these by position, so the
        ' parameters added below must follow the same column order.
        For LoopCtr = 0 To GV.VisibleColumns.Count - 1
            sSql = sSql & "?,"
        Next
        sSql = sSql.Substring(0, sSql.Length - 1)
        sSql = sSql & ")"
        Try
            ' Walks row handles 0 to DataRowCount-1 and reads each cell through the view. A new
            ' command is created for every row and disposed once that row is inserted.
            For LoopCtr = 0 To GV.DataRowCount - 1
                oledb_command = New System.Data.OleDb.OleDbCommand(sSql, oledb_conn)
                For ParamCtr = 0 To GV.VisibleColumns.Count - 1
                    ' Holds the row/column position currently being bound, for example "3/2:
                    ' Cijena, System.Decimal". The error message below uses it to show where the
                    ' export stopped.
                    sParamName = LoopCtr & "/" & ParamCtr & ": " & SafeCap(GV.VisibleColumns(ParamCtr).Caption) & ", " & GV.VisibleColumns(ParamCtr).ColumnType.ToString
                    oledb_parameter = New System.Data.OleDb.OleDbParameter("@" & SafeCap(GV.VisibleColumns(ParamCtr).Caption) & ",", OleType(GV.VisibleColumns(ParamCtr).ColumnType.ToString))
                    ' The type name from ColumnType picks how the cell value is bound. Strings and
                    ' unlisted types go through NullToPrazno, numbers and Booleans through
                    ' NullToNula, and dates are handled on their own.
                    Select Case GV.VisibleColumns(ParamCtr).ColumnType.ToString
                        Case "System.String"
                            oledb_parameter.Value = NullToPrazno(GV.GetRowCellValue(LoopCtr, GV.VisibleColumns(ParamCtr)))
                        Case "System.Decimal", "System.Double", "System.Single", "System.Int16", "System.Int32"
                            oledb_parameter.Value = NullToNula(GV.GetRowCellValue(LoopCtr, GV.VisibleColumns(ParamCtr)))
                        Case "System.Boolean"
                            oledb_parameter.Value = NullToNula(GV.GetRowCellValue(LoopCtr, GV.VisibleColumns(ParamCtr)))
                        Case "System.DateTime"
                            ' An empty or missing date is sent as DBNull, so the Excel cell is
                            ' left empty instead of receiving a text value in a Date column.
                            If NullToPrazno(GV.GetRowCellValue(LoopCtr, GV.VisibleColumns(ParamCtr))) = "" Then
                                oledb_parameter.Value = DBNull.Value
                            Else
                                oledb_parameter.Value = GV.GetRowCellValue(LoopCtr, GV.VisibleColumns(ParamCtr))
                            End If
                        Case Else
                            oledb_parameter.Value = NullToPrazno(GV.GetRowCellValue(LoopCtr, GV.VisibleColumns(ParamCtr)))
                    End Select
                    ' Only parameters typed AnsiString are cut to 254 characters. Only the bound
                    ' value is shortened; the grid row keeps its full text.
                    If oledb_parameter.DbType = DbType.AnsiString Then
                        If NullToPrazno(oledb_parameter.Value) <> "" Then
                            If oledb_parameter.Value.ToString.Length > 254 Then
                                oledb_parameter.Value = oledb_parameter.Value.ToString.Substring(0, 254)
                            End If
                        End If
                    End If
                    oledb_command.Parameters.Add(oledb_parameter)
                Next
                oledb_command.ExecuteNonQuery()
                oledb_command.Dispose()
            Next
        Catch ex As Exception
            ' The first failing row stops all remaining inserts. Rows already written stay in the
            ' temp file, but the method exits before the save dialog, so nothing is copied out.
            MsgBox(sParamName & ": " & ex.ToString)
            oledb_conn.Close()
            oledb_conn.Dispose()
            Exit Sub
        End Try
        ' The connection is closed before the save dialog; only the finished temp file is copied
        ' after this point.
        oledb_conn.Close()
        oledb_conn.Dispose()

        Dim ToLoc As String = ""
        Dim SaveFileDialog1 As New SaveFileDialog()
        SaveFileDialog1.DefaultExt = "XLS"
        SaveFileDialog1.Filter = "XLS files (*.xls;*.xlsx)|*.xls;*.xlsx|XLS Files (*.xls)|*.xls|XLSX Files (*.xlsx)|*.xlsx"
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.OverwritePrompt = True
        ' Suggests the temp file's own name, such as "Export.xlsx", so the default extension
        ' matches the provider that was used.
        SaveFileDialog1.FileName = System.IO.Path.GetFileName(FileLoc)

        ' Resets any wait cursor the caller may have set, so the dialog shows a normal pointer.
        Cursor.Current = Cursors.Default
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ToLoc = SaveFileDialog1.FileName
            Try
                ' The temp file is left in place. The next call with the same name deletes it at
                ' the start.
                FileSystem.FileCopy(FileLoc, ToLoc)
            Catch ex As Exception
                ' Any copy failure shows this one fixed message, whatever the real cause was.
                MsgBox("Snimanje fajla sa ovim imenom nije moguće jer fajl sa istim imenom postoji i trenutno je otvoren. Zatvorite stari fajl prije snimanja")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the rows with a chosen delimiter, encoded as UTF-8. The desktop path only supplies
    ''' the suggested file name; the file is written wherever the dialog points.
    ''' </summary>
    Friend Sub Export_GV_CSV(ByVal GV As DevExpress.XtraGrid.Views.Grid.GridView, Optional ByVal DefaultFileNameWithoutExtension As String = "Export", Optional ByVal Deli As String = ";", Optional Head As Boolean = True)
        Dim FileLoc As String = My.Computer.FileSystem.SpecialDirectories.Desktop
        If FileLoc.EndsWith("\") Then
            FileLoc = FileLoc & DefaultFileNameWithoutExtension & ".csv"
        Else
            FileLoc = FileLoc & "\" & DefaultFileNameWithoutExtension & ".csv"
        End If
        Dim sResult As String = ""
        Dim sHead As String = ""
        Dim sHelp As String = ""
        Dim Sb As New System.Text.StringBuilder
        Dim naslovKolone As String = ""
        Dim MyData As Byte()
        ' If GV is Nothing or has no rows, Sb stays empty and sHead stays "". With Head set to
        ' True, the output is then just a line break.
        If GV Is Nothing = False Then
            If GV.RowCount > 0 Then
                ' The header uses the same caption-or-FieldName rule as the Excel export, joined
                ' with Deli and left unquoted.
                For CtrCol As Integer = 0 To GV.VisibleColumns.Count - 1
                    naslovKolone = SafeCap(GV.VisibleColumns(CtrCol).Caption)
                    If naslovKolone = "" Then
                        naslovKolone = SafeCap(GV.VisibleColumns(CtrCol).FieldName)
                    End If
                    If sHead = "" Then
                        sHead = naslovKolone
                    Else
                        sHead = sHead & Deli & naslovKolone
                    End If
                Next
                For CtrRow As Integer = 0 To GV.DataRowCount - 1
                    sResult = ""
                    For CtrCol As Integer = 0 To GV.VisibleColumns.Count - 1
                        ' An empty sResult marks the first column. An empty first cell becomes " "
                        ' so that later columns take the Else branch and add their delimiter. For
                        ' example, the cells Nothing, "a", "b" with ";" give " ;a;b".
                        If sResult = "" Then
                            If NullToPrazno(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol))) <> "" Then
                                sResult = CsvUNavodnicima(PromjeniEnteruPrazno(CStr(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol)))), Deli)
                                If sResult = "" Then
                                    sResult = " "
                                End If
                            Else
                                sResult = " "
                            End If
                        Else
                            If NullToPrazno(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol))) <> "" Then
                                sResult = sResult & Deli & CsvUNavodnicima(PromjeniEnteruPrazno(CStr(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol)))), Deli)
                            Else
                                sResult = sResult & Deli
                            End If
                        End If
                    Next
                    ' The last row is appended without a line break, so the file does not end with
                    ' an empty line.
                    If CtrRow = GV.DataRowCount - 1 Then
                        Sb.Append(sResult)
                    Else
                        Sb.AppendLine(sResult)
                    End If
                Next
            End If
        End If
        If Head Then
            sHelp = sHead & vbCrLf & Sb.ToString
        Else
            sHelp = Sb.ToString
        End If
        ' Encoding.GetBytes adds no byte-order mark, so the file starts directly with the header
        ' or the first row.
        MyData = System.Text.Encoding.UTF8.GetBytes(sHelp)
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = "Save CSV File"
        SaveFileDialog1.FilterIndex = 0
        SaveFileDialog1.DefaultExt = "csv"
        SaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.FileName = System.IO.Path.GetFileName(FileLoc)
        ' Cancelling the dialog writes nothing, and the built text is discarded.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            System.IO.File.WriteAllBytes(SaveFileDialog1.FileName, MyData)
        End If
    End Sub

    ''' <summary>
    ''' Same row building as Export_GV_CSV, but the delimiter is always a comma, the header is
    ''' optional and off by default, and the output is encoded as ASCII.
    ''' </summary>
    Friend Sub Export_GV_CSV_UF(ByVal GV As DevExpress.XtraGrid.Views.Grid.GridView, Optional ByVal DefaultFileNameWithoutExtension As String = "Export", Optional ByVal saZaglavljem As Boolean = False)
        Dim FileLoc As String = My.Computer.FileSystem.SpecialDirectories.Desktop
        If FileLoc.EndsWith("\") Then
            FileLoc = FileLoc & DefaultFileNameWithoutExtension & ".csv"
        Else
            FileLoc = FileLoc & "\" & DefaultFileNameWithoutExtension & ".csv"
        End If
        Dim sResult As String = ""
        Dim sHead As String = ""
        Dim sHelp As String = ""
        Dim Sb As New System.Text.StringBuilder
        Dim naslovKolone As String = ""
        Dim MyData As Byte()
        If GV Is Nothing = False Then
            If GV.RowCount > 0 Then
                ' The header is built only when saZaglavljem is True, and it is prepended only in
                ' that case.
                If saZaglavljem = True Then
                    For CtrCol As Integer = 0 To GV.VisibleColumns.Count - 1
                        naslovKolone = SafeCap(GV.VisibleColumns(CtrCol).Caption)
                        If naslovKolone = "" Then
                            naslovKolone = SafeCap(GV.VisibleColumns(CtrCol).FieldName)
                        End If
                        If sHead = "" Then
                            sHead = naslovKolone
                        Else
                            sHead = sHead & "," & naslovKolone
                        End If
                    Next
                End If
                For CtrRow As Integer = 0 To GV.DataRowCount - 1
                    sResult = ""
                    For CtrCol As Integer = 0 To GV.VisibleColumns.Count - 1
                        If sResult = "" Then
                            If NullToPrazno(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol))) <> "" Then
                                sResult = CsvUNavodnicima(PromjeniEnteruPrazno(CStr(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol)))), ",")
                                If sResult = "" Then
                                    sResult = " "
                                End If
                            Else
                                sResult = " "
                            End If
                        Else
                            If NullToPrazno(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol))) <> "" Then
                                sResult = sResult & "," & CsvUNavodnicima(PromjeniEnteruPrazno(CStr(GV.GetRowCellValue(CtrRow, GV.VisibleColumns(CtrCol)))), ",")
                            Else
                                sResult = sResult & ","
                            End If
                        End If
                    Next
                    If CtrRow = GV.DataRowCount - 1 Then
                        Sb.Append(sResult)
                    Else
                        Sb.AppendLine(sResult)
                    End If
                Next
            End If
        End If
        If saZaglavljem Then
            sHelp = sHead & vbCrLf & Sb.ToString
        Else
            sHelp = Sb.ToString
        End If
        ' ASCII encoding turns every non-ASCII character into "?". SafeCap transliterates the
        ' header letters, but data cells such as "Čačak" still come out as "?a?ak".
        MyData = System.Text.Encoding.ASCII.GetBytes(sHelp)
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = "Save CSV File"
        SaveFileDialog1.FilterIndex = 0
        SaveFileDialog1.DefaultExt = "csv"
        SaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.FileName = System.IO.Path.GetFileName(FileLoc)
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            System.IO.File.WriteAllBytes(SaveFileDialog1.FileName, MyData)
        End If
    End Sub

    ''' <summary>
    ''' A value holding the separator is written in double quotes, its own quotes doubled, so a reader keeps it in one
    ''' column: 12,5 with "," gives "12,5".
    ''' </summary>
    Private Function CsvUNavodnicima(ByVal Vrijednost As String, ByVal Deli As String) As String
        ' A value with quotes but no separator is returned unchanged, and so are its quotes.
        If Vrijednost.Contains(Deli) Then Return """" & Vrijednost.Replace("""", """""") & """"
        Return Vrijednost
    End Function

    ''' <summary>
    ''' Strips spaces and the punctuation listed below and transliterates the local letters, so each
    ''' caption becomes a plain bracketed column name. For example, "Cijena (KM)" gives "CijenaKM"
    ''' and "Đak" gives "DJak". Two captions that differ only in removed characters end up with the
    ''' same name.
    ''' </summary>
    Private Function SafeCap(ByVal Ulaz As String) As String
        Return NullToPrazno(Ulaz) _
            .Replace(" ", "") _
            .Replace(".", "") _
            .Replace("%", "") _
            .Replace("#", "") _
            .Replace("(", "") _
            .Replace(")", "") _
            .Replace("/", "") _
            .Replace("\", "") _
            .Replace("š", "s") _
            .Replace("Š", "S") _
            .Replace("č", "c") _
            .Replace("Č", "C") _
            .Replace("ć", "c") _
            .Replace("Ć", "C") _
            .Replace("ž", "z") _
            .Replace("Ž", "Z") _
            .Replace("đ", "dj") _
            .Replace("Đ", "DJ")
    End Function

    ''' <summary>
    ''' Maps the ColumnType name text to an Excel column type for CREATE TABLE. Unlisted names fall
    ''' back to VARCHAR(255). For example, "System.Int64" gives Integer and "System.Guid" gives
    ''' VARCHAR(255).
    ''' </summary>
    Private Function ExcelType(ByVal Tip As String) As String
        Dim ExcelT As String = ""
        Select Case Tip.Trim
            Case "System.String"
                ExcelT = "VARCHAR(255)"
            Case "System.Decimal", "System.Double", "System.Single"
                ExcelT = "Double"
            Case "System.DateTime"
                ExcelT = "Date"
            Case "System.Int16", "System.Int32", "System.Int64", "System.Integer", "System.UInt16", "System.UInt32", "System.UInt64", "System.UInteger"
                ExcelT = "Integer"
            Case "System.Boolean"
                ExcelT = "YesNo"
            Case "System.Byte()", "System.Byte[]"
                ExcelT = "VarBinary(8000)"
            Case Else
                ExcelT = "VARCHAR(255)"
        End Select
        Return ExcelT
    End Function

End Module
