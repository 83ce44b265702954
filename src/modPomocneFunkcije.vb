' Exports a DataTable to an Excel workbook in three ways. Two routines write an .xls in the temp
' folder through OLE DB: they drop hidden or unmatched grid columns from the caller's table,
' delete any old temp file and open a Jet or ACE connection. They then create the sheet table
' ExportedData from column names and ExcelType, insert each row with parameters typed by OleType,
' close the connection and offer a save dialog that copies the temp file. The third routine loads
' the table into a DevExpress spreadsheet control and lets it save the workbook.
#Region " Imports "

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Spreadsheet
Imports System.IO
Imports DevExpress.Utils
#End Region

Partial Module modPomocneFunkcije


#Region " Metode "


    ''' <summary>
    ''' Builds the workbook in a fixed temp path named after DefaultFileNameWithoutExtension, so two
    ''' exports with the same name share one temp file; PrvoJet only chooses which provider is tried
    ''' first.
    ''' </summary>
    Friend Sub Export_DT_Excel(DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export", Optional ByVal GVColums As GridColumnCollection = Nothing, Optional ByVal PrvoJet As Boolean = False)
        Dim Putanja As String = System.IO.Path.GetTempPath & "\" & DefaultFileNameWithoutExtension & ".xls"
        ' All three connection strings point at the same .xls path and differ only in provider and
        ' Extended Properties: Jet 4.0 with Excel 8.0, ACE 12 with Excel 12.0 Xml, and ACE 14 with
        ' Excel 12.0.
        Dim strCon1000 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Putanja & ";Extended Properties=""Excel 8.0;"""
        Dim strCon2007ml As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Putanja & ";Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        Dim strCon2007 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & Putanja & ";Extended Properties=""Excel 12.0;HDR=YES;"""
        Dim excelConnection As OleDb.OleDbConnection
        Dim SQLCR As String = ""
        Dim oleCmd As OleDb.OleDbCommand
        Dim i, countCol As Integer
        Dim staVrTekuce As String = ""
        Dim param As OleDb.OleDbParameter
        Dim nadjenkolona As Boolean = False
        Dim konekcijaOtvorena As Boolean = False
        If GVColums IsNot Nothing Then
            ' Walks columns from last to first so that RemoveAt does not shift the columns still
            ' to be checked. With columns A, B and C, a grid where A is visible and B is hidden,
            ' and no C, only A is left in the caller's DataTable.
            For i = DT.Columns.Count - 1 To 0 Step -1
                nadjenkolona = False
                For countCol = 0 To GVColums.Count - 1
                    If DT.Columns(i).ColumnName = GVColums(countCol).FieldName Then
                        If GVColums(countCol).Visible = False Then
                            nadjenkolona = False
                        Else
                            nadjenkolona = True
                        End If
                        ' Stops at the first grid column with a matching FieldName, so only that
                        ' one decides visibility.
                        Exit For
                    End If
                Next
                If nadjenkolona = False Then DT.Columns.RemoveAt(i)
            Next
            DT.AcceptChanges()
        End If
        ' A temp file from an earlier export is deleted first; if it is locked, the message is
        ' shown and nothing is exported.
        If File.Exists(Putanja) Then
            Try
                File.Delete(Putanja)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' False tries ACE 14, then ACE 12 Xml, then Jet; True tries Jet, then ACE 12 Xml, then ACE
        ' 14. An exception from the last attempt in either order is not caught here and goes to
        ' the caller.
        If PrvoJet = False Then
            Try
                excelConnection = New OleDb.OleDbConnection(strCon2007)
                excelConnection.Open()
                konekcijaOtvorena = True
            Catch excf As Exception
                Try
                    excelConnection = New OleDb.OleDbConnection(strCon2007ml)
                    excelConnection.Open()
                    konekcijaOtvorena = True
                Catch excf1 As Exception
                    excelConnection = New OleDb.OleDbConnection(strCon1000)
                    excelConnection.Open()
                    konekcijaOtvorena = True
                End Try
            End Try

        Else
            Try
                excelConnection = New OleDb.OleDbConnection(strCon1000)
                excelConnection.Open()
                konekcijaOtvorena = True
            Catch exx As Exception
                Try
                    excelConnection = New OleDb.OleDbConnection(strCon2007ml)
                    excelConnection.Open()
                    konekcijaOtvorena = True
                Catch excf1 As Exception
                    excelConnection = New OleDb.OleDbConnection(strCon2007)
                    excelConnection.Open()
                    konekcijaOtvorena = True
                End Try
            End Try
        End If
        If konekcijaOtvorena = False Then
            MsgBox(" Greška Excel 1000")
            Exit Sub
        End If
        ' Each column becomes a bracketed name plus the ExcelType of its .NET type name, followed
        ' by a comma that the Substring below removes. Columns Id and Naziv give "CREATE TABLE
        ' ExportedData (  [Id] …,  [Naziv] …)".
        SQLCR = "CREATE TABLE ExportedData ( "
        For i = 0 To DT.Columns.Count - 1
            SQLCR = SQLCR & " [" & DT.Columns(i).ColumnName & "] " & ExcelType(DT.Columns(i).DataType.ToString) & ","
        Next
        SQLCR = SQLCR.Substring(0, SQLCR.Length - 1)
        SQLCR = SQLCR & ")"
        oleCmd = New OleDb.OleDbCommand(SQLCR, excelConnection)
        ' If the table cannot be created, the connection is closed and the exception is rethrown;
        ' the command is disposed on both paths.
        Try
            oleCmd.ExecuteNonQuery()
        Catch
            excelConnection.Close()
            excelConnection.Dispose()
            Throw
        Finally
            oleCmd.Dispose()
        End Try


        SQLCR = ""
        ' Lists the same columns in the same order with one positional ? each. Three columns give
        ' "VALUES (?,?,?)". OLE DB binds ? markers by the order in which parameters are added, so
        ' the "@" names below do not control the binding.
        SQLCR = "INSERT INTO ExportedData ( "
        For i = 0 To DT.Columns.Count - 1
            SQLCR = SQLCR & " [" & DT.Columns(i).ColumnName & "],"
        Next
        SQLCR = SQLCR.Substring(0, SQLCR.Length - 1)
        SQLCR = SQLCR & ") VALUES ("
        For i = 0 To DT.Columns.Count - 1
            SQLCR = SQLCR & "?,"
        Next
        SQLCR = SQLCR.Substring(0, SQLCR.Length - 1)
        SQLCR = SQLCR & ")"
        Try
            ' A new command and parameter set is built for every row. The first failure stops all
            ' remaining rows, shows where it happened and still falls through to close the
            ' connection and offer the partly filled file.
            For i = 0 To DT.Rows.Count - 1
                oleCmd = New OleDb.OleDbCommand(SQLCR, excelConnection)
                For countCol = 0 To DT.Columns.Count - 1

                    ' Records row index, column index, name and type for the error message, e.g.
                    ' "5/2: Naziv System.String".
                    staVrTekuce = CStr(i) & "/" & CStr(countCol) & ": " & DT.Columns(countCol).ColumnName & " " & DT.Columns(countCol).DataType.ToString
                    If DT.Columns(countCol).ColumnName = "SKC_ATRAKTIVANOD" Then
                    End If

                    param = New OleDb.OleDbParameter("@" & DT.Columns(countCol).ColumnName, OleType(DT.Columns(countCol).DataType.ToString))

                    ' Numbers and booleans go through NullToNula. An empty DateTime, as judged by
                    ' NullToPrazno, becomes DBNull so the cell stays blank. Byte arrays pass
                    ' unchanged. Any other type is sent as NullToPrazno text, and if that throws,
                    ' the value is simply left unset.
                    Select Case DT.Columns(countCol).DataType.ToString
                        Case "System.Decimal", "System.Double", "System.Single", "System.Int16", "System.Int32"
                            param.Value = NullToNula(DT.Rows(i).Item(countCol))
                        Case "System.Boolean"
                            param.Value = NullToNula(DT.Rows(i).Item(countCol))
                        Case "System.DateTime"
                            If NullToPrazno(DT.Rows(i).Item(countCol)) = "" Then
                                param.Value = DBNull.Value
                            Else
                                param.Value = (DT.Rows(i).Item(countCol))
                            End If
                        Case "System.Byte()", "System.Byte[]"
                            param.Value = (DT.Rows(i).Item(countCol))
                        Case Else
                            Try
                                param.Value = (NullToPrazno(DT.Rows(i).Item(countCol)))
                            Catch ex As Exception

                            End Try

                    End Select
                    ' When this branch runs, text longer than 254 characters is cut to its first
                    ' 254 in the bound value only; the caller's row keeps its full text. A
                    ' 300-character value keeps characters 1 to 254.
                    If param.DbType = OleDb.OleDbType.Empty Then
                        If NullToPrazno(param.Value) <> "" Then
                            If param.Value.ToString.Length > 254 Then
                                param.Value = param.Value.ToString.Substring(0, 254)
                            End If
                        End If
                    End If

                    ' Parameters are added in column order, which must match the ? order in the
                    ' INSERT text.
                    oleCmd.Parameters.Add(param)
                Next
                oleCmd.ExecuteNonQuery()
                oleCmd.Dispose()
            Next
        Catch exc As Exception
            MsgBox(staVrTekuce & ": " & exc.ToString)
        End Try
        ' Reached whether or not every row was inserted, because the insert loop's exception is
        ' caught above.
        excelConnection.Close()
        excelConnection.Dispose()

        ' mi u Temp smo napravili novi fajl i sada nudimo Snimanje da se napravi pravi fajl

        Dim putanjafajla As String = ""
        ' Offers a place to keep the temp file, suggesting its file name. FileCopy copies the temp
        ' file, which stays behind until the next export with the same name deletes it at the
        ' start. Cancelling the dialog saves nothing.
        Dim fname As New SaveFileDialog()
        fname.DefaultExt = "XLS"
        fname.Filter = "XLS Files (*.XLS)|*.XLS"
        fname.Title = "Save Excel File"
        fname.AddExtension = True
        fname.OverwritePrompt = True
        fname.FileName = IO.Path.GetFileName(Putanja)
        ' The cursor is reset before the modal dialog so it does not stay busy while the user
        ' chooses a file.
        Cursor.Current = Cursors.Default
        If fname.ShowDialog() = DialogResult.OK Then
            putanjafajla = fname.FileName
            Try
                ' A failure here is reported as the target being open elsewhere, whatever the
                ' actual cause.
                FileCopy(Putanja, putanjafajla)
            Catch exc As Exception
                MsgBox("Snimanje fajla sa ovim imenom nije moguće jer fajl sa istim imenom postoji i trenutno je otvoren. Zatvorite stari fajl prije snimanja")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Unlike the OLE DB routines, this neither filters nor changes the DataTable and does not use
    ''' a temp file. The control is created in memory only and is never placed on a form.
    ''' </summary>
    Friend Sub Export_DT_Excel_New(DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export", Optional ByVal WithColums As Boolean = True)

        Dim ExcelKontrola As New DevExpress.XtraSpreadsheet.SpreadsheetControl
        ExcelKontrola.Location = New System.Drawing.Point(0, 4)
        ExcelKontrola.Name = "ExcelKontrola"
        ExcelKontrola.Size = New System.Drawing.Size(970, 432)
        ExcelKontrola.TabIndex = 3
        ExcelKontrola.Text = "ExcelExport"


        ' WithColums True writes the column names as a header row, and the data starts at A1.
        ExcelKontrola.Document.Worksheets(0).Import(DT, WithColums, 0, 0)

        ' Sets the name the save dialog suggests; SaveDocumentAs then lets the user pick the
        ' location and format, and the control is disposed afterwards.
        ExcelKontrola.Document.Options.Save.CurrentFileName = DefaultFileNameWithoutExtension
        ExcelKontrola.SaveDocumentAs()
        ExcelKontrola.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow as Export_DT_Excel, but VrstaJet picks exactly one provider with no fallback.
    ''' </summary>
    Friend Sub Export_DT_Excel_Specific(DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export", Optional ByVal GVColums As GridColumnCollection = Nothing, Optional ByVal VrstaJet As Short = 0)
        Dim Putanja As String = System.IO.Path.GetTempPath & "\" & DefaultFileNameWithoutExtension & ".xls"
        Dim strCon1000 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Putanja & ";Extended Properties=""Excel 8.0;"""
        Dim strCon2007ml As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Putanja & ";Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        Dim strCon2007 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & Putanja & ";Extended Properties=""Excel 12.0;HDR=YES;"""
        ' Starts as Nothing so that an unmatched VrstaJet leaves a defined value that is never
        ' opened.
        Dim excelConnection As OleDb.OleDbConnection = Nothing
        Dim SQLCR As String = ""
        Dim oleCmd As OleDb.OleDbCommand
        Dim i, countCol As Integer
        Dim staVrTekuce As String = ""
        Dim param As OleDb.OleDbParameter
        Dim nadjenkolona As Boolean = False
        Dim konekcijaOtvorena As Boolean = False
        If GVColums IsNot Nothing Then
            For i = DT.Columns.Count - 1 To 0 Step -1
                nadjenkolona = False
                For countCol = 0 To GVColums.Count - 1
                    If DT.Columns(i).ColumnName = GVColums(countCol).FieldName Then
                        If GVColums(countCol).Visible = False Then
                            nadjenkolona = False
                        Else
                            nadjenkolona = True
                        End If
                        Exit For
                    End If
                Next
                If nadjenkolona = False Then DT.Columns.RemoveAt(i)
            Next
            DT.AcceptChanges()
        End If
        If File.Exists(Putanja) Then
            Try
                File.Delete(Putanja)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        Try
            ' 0 opens Jet 4.0 with Excel 8.0, 1 opens ACE 12 Xml and 2 opens ACE 14. Any other
            ' value matches no Case, so the flag stays False and the check below shows "Greška
            ' Excel 1000" and returns. An open failure shows its message and returns before any
            ' table is created.
            Select Case VrstaJet
                Case 0 ' Jet 4.0, Excel 8.0
                    excelConnection = New OleDb.OleDbConnection(strCon1000)
                    excelConnection.Open()
                    konekcijaOtvorena = True
                Case 1 ' xml
                    excelConnection = New OleDb.OleDbConnection(strCon2007ml)
                    excelConnection.Open()
                    konekcijaOtvorena = True
                Case 2 ' xlsx
                    excelConnection = New OleDb.OleDbConnection(strCon2007)
                    excelConnection.Open()
                    konekcijaOtvorena = True
            End Select
        Catch x As Exception
            MsgBox(x.Message)
            Exit Sub
        End Try
        If konekcijaOtvorena = False Then
            MsgBox(" Greška Excel 1000")
            Exit Sub
        End If
        ' Same CREATE TABLE text as in Export_DT_Excel: a bracketed name and ExcelType per column,
        ' with the last comma cut.
        SQLCR = "CREATE TABLE ExportedData ( "
        For i = 0 To DT.Columns.Count - 1
            SQLCR = SQLCR & " [" & DT.Columns(i).ColumnName & "] " & ExcelType(DT.Columns(i).DataType.ToString) & ","
        Next
        SQLCR = SQLCR.Substring(0, SQLCR.Length - 1)
        SQLCR = SQLCR & ")"
        oleCmd = New OleDb.OleDbCommand(SQLCR, excelConnection)
        ' On failure the connection is released and the error is rethrown to the caller.
        Try
            oleCmd.ExecuteNonQuery()
        Catch
            excelConnection.Close()
            excelConnection.Dispose()
            Throw
        Finally
            oleCmd.Dispose()
        End Try

        SQLCR = ""
        ' Positional ? markers, one per column, bound in the order the parameters are added below.
        SQLCR = "INSERT INTO ExportedData ( "
        For i = 0 To DT.Columns.Count - 1
            SQLCR = SQLCR & " [" & DT.Columns(i).ColumnName & "],"
        Next
        SQLCR = SQLCR.Substring(0, SQLCR.Length - 1)
        SQLCR = SQLCR & ") VALUES ("
        For i = 0 To DT.Columns.Count - 1
            SQLCR = SQLCR & "?,"
        Next
        SQLCR = SQLCR.Substring(0, SQLCR.Length - 1)
        SQLCR = SQLCR & ")"
        Try
            ' One command per row; the first failing row ends the loop and shows row/column
            ' context in the message.
            For i = 0 To DT.Rows.Count - 1
                oleCmd = New OleDb.OleDbCommand(SQLCR, excelConnection)
                For countCol = 0 To DT.Columns.Count - 1

                    staVrTekuce = CStr(i) & "/" & CStr(countCol) & ": " & DT.Columns(countCol).ColumnName & " " & DT.Columns(countCol).DataType.ToString
                    If DT.Columns(countCol).ColumnName = "SKC_ATRAKTIVANOD" Then
                    End If
                    param = New OleDb.OleDbParameter("@" & DT.Columns(countCol).ColumnName, OleType(DT.Columns(countCol).DataType.ToString))

                    ' Value rules match Export_DT_Excel: NullToNula for numbers and booleans,
                    ' DBNull for an empty date, raw byte arrays, NullToPrazno text otherwise.
                    Select Case DT.Columns(countCol).DataType.ToString
                        Case "System.Decimal", "System.Double", "System.Single", "System.Int16", "System.Int32"
                            param.Value = NullToNula(DT.Rows(i).Item(countCol))
                        Case "System.Boolean"
                            param.Value = NullToNula(DT.Rows(i).Item(countCol))
                        Case "System.DateTime"
                            If NullToPrazno(DT.Rows(i).Item(countCol)) = "" Then
                                param.Value = DBNull.Value
                            Else
                                param.Value = (DT.Rows(i).Item(countCol))
                            End If
                        Case "System.Byte()", "System.Byte[]"
                            param.Value = (DT.Rows(i).Item(countCol))
                        Case Else
                            Try
                                param.Value = (NullToPrazno(DT.Rows(i).Item(countCol)))
                            Catch ex As Exception

                            End Try

                    End Select
                    ' As in Export_DT_Excel, text over 254 characters is cut to its first 254 in
                    ' the bound value only.
                    If param.DbType = OleDb.OleDbType.Empty Then
                        If NullToPrazno(param.Value) <> "" Then
                            If param.Value.ToString.Length > 254 Then
                                param.Value = param.Value.ToString.Substring(0, 254)
                            End If
                        End If
                    End If

                    oleCmd.Parameters.Add(param)
                Next
                oleCmd.ExecuteNonQuery()
                oleCmd.Dispose()
            Next
        Catch exc As Exception
            MsgBox(staVrTekuce & ": " & exc.ToString)
        End Try
        ' Closed after the insert loop whether or not all rows went in.
        excelConnection.Close()
        excelConnection.Dispose()

        ' mi u Temp smo napravili novi fajl i sada nudimo Snimanje da se napravi pravi fajl
        Dim putanjafajla As String = ""
        ' Same save step as Export_DT_Excel: suggests the temp file's name and copies the temp
        ' .xls to the chosen path; cancelling copies nothing.
        Dim fname As New SaveFileDialog()
        fname.DefaultExt = "XLS"
        fname.Filter = "XLS Files (*.XLS)|*.XLS"
        fname.Title = "Save Excel File"
        fname.AddExtension = True
        fname.OverwritePrompt = True
        fname.FileName = IO.Path.GetFileName(Putanja)
        Cursor.Current = Cursors.Default
        If fname.ShowDialog() = DialogResult.OK Then
            putanjafajla = fname.FileName
            Try
                FileCopy(Putanja, putanjafajla)
            Catch exc As Exception
                MsgBox("Snimanje fajla sa ovim imenom nije moguće jer fajl sa istim imenom postoji i trenutno je otvoren. Zatvorite stari fajl prije snimanja")
            End Try
        End If

    End Sub


#End Region
End Module
