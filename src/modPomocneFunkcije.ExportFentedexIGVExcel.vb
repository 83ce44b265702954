' Two export routines write tabular data to an Excel workbook in the temp folder through OLE DB
' and then let the user save a copy of it. Each one builds a temp path from the default name and
' deletes any old file there. It then opens a Jet or ACE connection, runs one CREATE TABLE
' ExportedData with a column per exported field, and runs one parameterized INSERT per row.
' Finally it closes the connection and shows a SaveFileDialog, and the chosen path receives a copy
' of the temp file. Column SQL types come from ExcelType and parameter types from OleType, both
' given the .NET type name.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Office.Utils


Partial Module modPomocneFunkcije

#Region "Export"

    ''' <summary>
    ''' Exports DT after dropping the columns the grid hides or lacks, and VrstaJet picks the
    ''' provider. Failures to delete, open or insert are shown in a message box and end the export
    ''' or the row loop. A failing CREATE TABLE is rethrown to the caller.
    ''' </summary>
    Friend Sub Export_DT_Excel_Specific_FENTEDEX(ByVal DT As DataTable,
                                                Optional DefaultFileNameWithoutExtension As String = "Export",
                                                Optional ByVal GVColums As GridColumnCollection = Nothing,
                                                Optional ByVal VrstaJet As Short = 0)
        'VrstaJet 0=Excel14,ACE
        'VrstaJet 1=Excel12,ACE
        'VrstaJet 2=Excel8,JET
        Dim TMPXLS As String = System.IO.Path.GetTempPath
        ' A backslash is added only when the temp path lacks one, so C:\Temp\ with the default
        ' name gives C:\Temp\Export.xls.
        If TMPXLS.EndsWith("\") Then
            TMPXLS = TMPXLS & DefaultFileNameWithoutExtension & ".xls"
        Else
            TMPXLS = TMPXLS & "\" & DefaultFileNameWithoutExtension & ".xls"
        End If

        ' VrstaJet 0 or 1 uses an ACE provider, so the name becomes Export.xlsx, while 2 keeps
        ' .xls for Jet. Any value above 2 also keeps .xls.
        If VrstaJet < 2 Then
            TMPXLS = TMPXLS & "x"
        End If

        ' All three connection strings are built, but only the one matching VrstaJet is opened
        ' below. The ACE strings set HDR=YES, so the first sheet row holds the column names.
        Dim connStrJET As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TMPXLS & ";Extended Properties=""Excel 8.0;"""
        Dim connStrACE12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TMPXLS & ";Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        Dim connStrACE As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & TMPXLS & ";Extended Properties=""Excel 12.0;HDR=YES;"""
        Dim conn As OleDb.OleDbConnection = Nothing

        Dim CMDString As String = ""
        Dim cmd As OleDb.OleDbCommand

        Dim I1 As Integer
        Dim I2 As Integer

        Dim ErrDesc As String = ""
        Dim OleParam As OleDb.OleDbParameter
        Dim bColumnPostoji As Boolean = False
        Dim UspjehKreacijeTabele As Boolean = False

        'Prvo izbrisati kolone koje nisu vidljive
        If GVColums IsNot Nothing Then
            ' The loop walks backwards so that RemoveAt does not shift columns still to be
            ' checked. A column is kept only when a grid column with the same FieldName exists and
            ' is visible, and the first matching grid column decides. Columns with no match in
            ' GVColums are removed as well.
            For I1 = DT.Columns.Count - 1 To 0 Step -1
                bColumnPostoji = False
                For I2 = 0 To GVColums.Count - 1
                    If DT.Columns(I1).ColumnName = GVColums(I2).FieldName Then
                        If Not GVColums(I2).Visible Then
                            bColumnPostoji = False
                            Exit For
                        Else
                            bColumnPostoji = True
                            Exit For
                        End If
                    End If
                Next I2

                If Not bColumnPostoji Then
                    ' This removes the column from the caller's DataTable itself, so the caller
                    ' sees the narrowed table after the export.
                    DT.Columns.RemoveAt(I1)
                End If
            Next
            ' AcceptChanges also marks every row of DT as unchanged, which the caller keeps after
            ' the export.
            DT.AcceptChanges()
        End If

        ' An old temp file is deleted so CREATE TABLE starts in a fresh workbook. If the delete
        ' fails, the export stops with its message.
        If System.IO.File.Exists(TMPXLS) Then
            Try
                System.IO.File.Delete(TMPXLS)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' A VrstaJet outside 0 to 2 matches no case, so no connection is opened and
        ' UspjehKreacijeTabele stays False. That ends the export with the generic message below.
        Try
            Select Case VrstaJet
                Case 2
                    'Start with Jet ili bilo sta
                    conn = New OleDb.OleDbConnection(connStrJET)
                    conn.Open()

                    UspjehKreacijeTabele = True
                Case 1
                    conn = New OleDb.OleDbConnection(connStrACE12)
                    conn.Open()
                    UspjehKreacijeTabele = True
                Case 0
                    conn = New OleDb.OleDbConnection(connStrACE)
                    conn.Open()
                    UspjehKreacijeTabele = True
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        If Not UspjehKreacijeTabele Then
            MsgBox(" Greška Excel 1000")
            Exit Sub
        End If

        ' The loop adds " [Name] type," for each column, and the Substring drops the final comma.
        ' For columns Name and Qty this gives CREATE TABLE ExportedData (  [Name] T1, [Qty] T2),
        ' with T1 and T2 from ExcelType. With no columns left, the Substring removes the space
        ' after the bracket instead, leaving an empty column list.
        CMDString = "CREATE TABLE ExportedData ( "
        For I1 = 0 To DT.Columns.Count - 1
            CMDString = CMDString + " [" & DT.Columns(I1).ColumnName & "] " & ExcelType(DT.Columns(I1).DataType.ToString) & ","
        Next

        CMDString = CMDString.Substring(0, CMDString.Length - 1)
        CMDString = CMDString + ")"

        cmd = New OleDb.OleDbCommand(CMDString, conn)
        ' A failed CREATE TABLE closes the connection and rethrows, so no rows are written and no
        ' save dialog appears. The command is disposed in either case.
        Try
            cmd.ExecuteNonQuery()
        Catch
            conn.Close()
            conn.Dispose()
            Throw
        Finally
            cmd.Dispose()
        End Try

        CMDString = ""
        'Dodaj sve kolone
        CMDString = "INSERT INTO ExportedData ( "
        For I1 = 0 To DT.Columns.Count - 1
            CMDString = CMDString + " [" & DT.Columns(I1).ColumnName & "]" & ","
        Next

        CMDString = CMDString.Substring(0, CMDString.Length - 1)
        CMDString = CMDString & ") VALUES ("

        'Dodaj sve parametre
        For I1 = 0 To DT.Columns.Count - 1
            CMDString = CMDString & "?,"
        Next

        CMDString = CMDString.Substring(0, CMDString.Length - 1)
        CMDString = CMDString & ")"

        Try
            ' Each row gets a new command whose parameters are added in column order. ErrDesc
            ' holds the row/column of the value being bound, so the message after a failure shows
            ' where it stopped. The first failure ends the loop, and rows inserted before it stay
            ' in the file.
            For I1 = 0 To DT.Rows.Count - 1
                cmd = New OleDb.OleDbCommand(CMDString, conn)
                For I2 = 0 To DT.Columns.Count - 1
                    ErrDesc = I1 & "/" & I2 & ": " & DT.Columns(I2).ColumnName & " " & DT.Columns(I2).DataType.ToString

                    ' The parameter type comes from OleType applied to the .NET type name. The
                    ' parameter name is not used for binding, since the markers are positional.
                    OleParam = New OleDb.OleDbParameter("@" & DT.Columns(I2).ColumnName, OleType(DT.Columns(I2).DataType.ToString))

                    Select Case DT.Columns(I2).DataType.ToString
                        ' Numeric and Boolean values go through NullToNula. DateTime values that
                        ' NullToPrazno turns into empty text are sent as DBNull, so the cell stays
                        ' empty.
                        Case "System.Decimal", "System.Double", "System.Single", "System.Int16", "System.Int32"
                            OleParam.Value = NullToNula(DT.Rows(I1).Item(I2))
                        Case "System.Boolean"
                            OleParam.Value = NullToNula(DT.Rows(I1).Item(I2))
                        Case "System.DateTime"
                            If NullToPrazno(DT.Rows(I1).Item(I2)) = "" Then
                                OleParam.Value = System.DBNull.Value
                            Else
                                OleParam.Value = DT.Rows(I1).Item(I2)
                            End If
                        Case "System.Byte()", "System.Byte[]"
                            OleParam.Value = DT.Rows(I1).Item(I2)
                        Case Else

                            ' An exception from NullToPrazno is swallowed here. The parameter then
                            ' keeps no value, and the loop goes on to the next column.
                            Try
                                OleParam.Value = NullToPrazno(DT.Rows(I1).Item(I2))
                            Catch ex As Exception
                            End Try

                    End Select
                    ' Text longer than 254 characters is cut to its first 254 characters. For
                    ' example, a 300 character value keeps 254. Only the bound value is cut; DT
                    ' keeps the full text.
                    If OleParam.DbType = DbType.AnsiString AndAlso NullToPrazno(OleParam.Value) <> "" Then
                        If OleParam.Value.ToString.Length > 254 Then OleParam.Value = OleParam.Value.ToString.Substring(0, 254)
                    End If
                    cmd.Parameters.Add(OleParam)
                Next
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next

        Catch ex As Exception
            MsgBox(ErrDesc & ": " & ex.ToString)
        End Try

        ' The connection is closed before the dialog, which ends the provider's use of the temp
        ' file that is copied below.
        conn.Close()
        conn.Dispose()

        Dim fName As String = ""
        Dim sfd = New SaveFileDialog

        sfd.DefaultExt = "XLS"
        ' The first filter accepts both extensions. FileName starts as the temp name, for example
        ' Export.xlsx, so the suggested extension follows VrstaJet.
        sfd.Filter = "XLS files (*.xls;*.xlsx)|*.xls;*.xlsx|XLS Files (*.xls)|*.xls|XLSX Files (*.xlsx)|*.xlsx"
        sfd.Title = "Save Excel File"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True

        sfd.FileName = System.IO.Path.GetFileName(TMPXLS)

        ' The default arrow cursor is set before the modal dialog opens.
        Cursor.Current = Cursors.Default

        ' Only an OK result copies the file. The temp workbook stays in the temp folder either way
        ' and is deleted at the start of the next export with the same name. Any copy failure
        ' shows the same open-file message, whatever its cause.
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            fName = sfd.FileName
            Try
                FileCopy(TMPXLS, fName)
            Catch ex As Exception
                MsgBox("Snimanje fajla sa ovim imenom nije moguće jer fajl sa istim imenom postoji i trenutno je otvoren. Zatvorite stari fajl prije snimanja")
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Exports the visible columns and data rows of GV, using captions as column names. The temp
    ''' file always keeps the .xls extension, whichever provider opens it.
    ''' </summary>
    Friend Sub Export_GV_Excel(ByVal GV As GridView, _
                               Optional ByVal DefaultFileNameWithoutExtension As String = "Export", _
                               Optional ByVal PrvoJet As Boolean = False)

        Dim TMPXLS As String = System.IO.Path.GetTempPath
        If TMPXLS.EndsWith("\") Then
            TMPXLS = TMPXLS & DefaultFileNameWithoutExtension & ".xls"
        Else
            TMPXLS = TMPXLS & "\" & DefaultFileNameWithoutExtension & ".xls"
        End If

        Dim connStrJET As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TMPXLS & ";Extended Properties=""Excel 8.0;"""
        Dim connStrACE12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TMPXLS & ";Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        Dim connStrACE As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & TMPXLS & ";Extended Properties=""Excel 12.0;HDR=YES;"""
        Dim conn As OleDb.OleDbConnection
        Dim CMDString As String = ""
        Dim cmd As OleDb.OleDbCommand

        Dim I1 As Integer
        Dim I2 As Integer

        Dim ErrDesc As String = ""

        ' The loop walks backwards so that RemoveAt does not skip a column. The hidden columns are
        ' removed from GV itself and stay removed after the export.
        For I1 = GV.Columns.Count - 1 To 0 Step -1
            If Not GV.Columns(I1).Visible Then
                GV.Columns.RemoveAt(I1)
            End If
        Next


        Dim OleParam As OleDb.OleDbParameter

        If IO.File.Exists(TMPXLS) Then
            Try
                IO.File.Delete(TMPXLS)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

        End If

        ' The providers are tried in turn, and a failure moves on to the next. If the third also
        ' fails, its exception leaves the sub unhandled. PrvoJet False tries ACE 14, then ACE 12,
        ' then Jet, and True tries Jet, then ACE 12, then ACE 14.
        If Not PrvoJet Then
            'First start with excel 14
            Try
                conn = New OleDb.OleDbConnection(connStrACE)
                conn.Open()
            Catch ex As Exception
                Try
                    conn = New OleDb.OleDbConnection(connStrACE12)
                    conn.Open()
                Catch exJ As Exception
                    conn = New OleDb.OleDbConnection(connStrJET)
                    conn.Open()
                End Try
            End Try
        Else
            'First start with excel 8
            Try
                conn = New OleDb.OleDbConnection(connStrJET)
                conn.Open()
            Catch ex As Exception
                Try
                    conn = New OleDb.OleDbConnection(connStrACE12)
                    conn.Open()
                Catch exJ As Exception
                    conn = New OleDb.OleDbConnection(connStrACE)
                    conn.Open()
                End Try

            End Try
        End If


        ' Each workbook column is named by its caption, or by its FieldName when the SafeCap of
        ' the caption is empty. The INSERT column list below must follow the same rule so that
        ' names and order match.
        CMDString = "CREATE TABLE ExportedData ( "
        For I1 = 0 To GV.VisibleColumns.Count - 1
                If SafeCap(GV.VisibleColumns(I1).Caption) = "" Then
                    CMDString = CMDString + " [" & SafeCap(GV.VisibleColumns(I1).FieldName) & "] " & ExcelType(GV.VisibleColumns(I1).ColumnType.ToString) & ","
                Else
                    CMDString = CMDString + " [" & SafeCap(GV.VisibleColumns(I1).Caption) & "] " & ExcelType(GV.VisibleColumns(I1).ColumnType.ToString) & ","
                End If


        Next

        CMDString = CMDString.Substring(0, CMDString.Length - 1)
        CMDString = CMDString + ")"

        ' As in the DataTable export, a failed CREATE TABLE closes the connection and is rethrown,
        ' and the command is always disposed.
        cmd = New OleDb.OleDbCommand(CMDString, conn)
        Try
            cmd.ExecuteNonQuery()
        Catch
            conn.Close()
            conn.Dispose()
            Throw
        Finally
            cmd.Dispose()
        End Try

        CMDString = ""

        'Dodaj sve kolone

        CMDString = "INSERT INTO ExportedData ( "
        For I1 = 0 To GV.VisibleColumns.Count - 1
            If SafeCap(GV.VisibleColumns(I1).Caption) = "" Then
                CMDString = CMDString + " [" & SafeCap(GV.VisibleColumns(I1).FieldName) & "]" & ","
            Else
                CMDString = CMDString + " [" & SafeCap(GV.VisibleColumns(I1).Caption) & "]" & ","
            End If
        Next

        CMDString = CMDString.Substring(0, CMDString.Length - 1)
        CMDString = CMDString & ") VALUES ("

        'Dodaj sve parametre
        For I1 = 0 To GV.VisibleColumns.Count - 1
            CMDString = CMDString & "?,"
        Next

        CMDString = CMDString.Substring(0, CMDString.Length - 1)
        ' The finished INSERT has one ? marker per visible column, matching the parameters each
        ' row adds in the same column order.
        CMDString = CMDString & ")"
        Try
            ' Rows are read by data row handle from 0 to DataRowCount - 1, so group rows are skipped.
            For I1 = 0 To GV.DataRowCount - 1
                cmd = New OleDb.OleDbCommand(CMDString, conn)
                For I2 = 0 To GV.VisibleColumns.Count - 1
                    ErrDesc = I1 & "/" & I2 & ": " & SafeCap(GV.VisibleColumns(I2).Caption) & ", " & GV.VisibleColumns(I2).ColumnType.ToString
                    OleParam = New OleDb.OleDbParameter("@" & SafeCap(GV.VisibleColumns(I2).Caption) & ",", OleType(GV.VisibleColumns(I2).ColumnType.ToString))


                    ' GetRowCellValue reads each cell by data row handle and column, so the values
                    ' follow the grid's current sort and filter. Unlike the DataTable export,
                    ' String has its own case here, and byte arrays fall to Case Else and go
                    ' through NullToPrazno.
                    Select Case GV.VisibleColumns(I2).ColumnType.ToString
                        Case "System.String"
                            OleParam.Value = NullToPrazno(GV.GetRowCellValue(I1, GV.VisibleColumns(I2)))
                        Case "System.Decimal", "System.Double", "System.Single", "System.Int16", "System.Int32"
                            OleParam.Value = NullToNula(GV.GetRowCellValue(I1, GV.VisibleColumns(I2)))
                        Case "System.Boolean"
                            OleParam.Value = NullToNula(GV.GetRowCellValue(I1, GV.VisibleColumns(I2)))
                        ' An empty DateTime cell, judged by NullToPrazno giving empty text, is
                        ' sent as DBNull so the workbook cell stays blank.
                        Case "System.DateTime"
                            If NullToPrazno(GV.GetRowCellValue(I1, GV.VisibleColumns(I2))) = "" Then
                                OleParam.Value = System.DBNull.Value
                            Else
                                OleParam.Value = GV.GetRowCellValue(I1, GV.VisibleColumns(I2))
                            End If
                        Case Else
                            OleParam.Value = NullToPrazno(GV.GetRowCellValue(I1, GV.VisibleColumns(I2)))
                    End Select
                    If OleParam.DbType = DbType.AnsiString AndAlso NullToPrazno(OleParam.Value) <> "" Then
                        ' Text over 254 characters is cut to 254 in the bound value only; the grid
                        ' row keeps its full text.
                        If OleParam.Value.ToString.Length > 254 Then OleParam.Value = OleParam.Value.ToString.Substring(0, 254)
                    End If
                    cmd.Parameters.Add(OleParam)
                Next
                ' There is one INSERT per data row. The first failure jumps to the Catch and ends
                ' the loop, leaving earlier rows in the file.
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next

        Catch ex As Exception
            MsgBox(ErrDesc & ": " & ex.ToString)
        End Try


        ' The connection is closed before the dialog, ending the provider's use of the temp file
        ' that is copied below.
        conn.Close()
        conn.Dispose()

        Dim fName As String = ""

        Dim sfd = New SaveFileDialog

        sfd.DefaultExt = "XLS"
        ' Only .xls is offered, which matches the extension this export always gives the temp
        ' file.
        sfd.Filter = "XLS Files (*.XLS)|*.XLS"
        sfd.Title = "Save Excel File"

        sfd.AddExtension = True
        sfd.OverwritePrompt = True

        sfd.FileName = System.IO.Path.GetFileName(TMPXLS)


        Cursor.Current = Cursors.Default

        ' As in the DataTable export, the temp file stays after the copy, and any copy error shows
        ' the open-file message.
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            fName = sfd.FileName
            Try
                FileCopy(TMPXLS, fName)
            Catch ex As Exception
                MsgBox("Snimanje fajla sa ovim imenom nije moguće jer fajl sa istim imenom postoji i trenutno je otvoren. Zatvorite stari fajl prije snimanja")
            End Try

        End If
    End Sub

#End Region


End Module
