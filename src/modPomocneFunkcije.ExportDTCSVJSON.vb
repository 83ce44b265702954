' Turns DataTables, and a DevExpress grid view, into semicolon-delimited text or JSON, and reads a
' semicolon file back through the Jet OLE DB text driver. The file exporters build the whole text
' in memory and encode it. They write it only if the user confirms a save dialog whose suggested
' name is the base name plus .csv or .json. The string-returning variants use the same row
' formatting but hand the text back instead. Every CSV path shares the CR LF clean-up in
' PromjeniEnteruPrazno and the placeholder space for an empty first cell, and every CSV exporter
' disposes the table it receives.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base


Imports LineWin.ClassCVK
Imports LineWin.ClassPartneri
Imports LineWin.ClassCryptography
Imports LineWin.ClassCrypto
Imports LineWin.ClassCrypto2

Imports System.Security.Cryptography
Imports System.IO
Imports System.Text

Partial Module modPomocneFunkcije
#Region "Export"

    ''' <summary>
    ''' Maps a .NET type name, as given by Type.ToString, to an OLE DB type; any name not listed,
    ''' including an empty one, falls back to VarChar. Both "System.Byte()" and "System.Byte[]" map
    ''' to VarBinary.
    ''' </summary>
    Private Function OleType(ByVal Tip As String) As OleDb.OleDbType
        Dim type As OleDb.OleDbType = OleDb.OleDbType.VarChar
        Select Case Tip
            Case "System.String"
                type = OleDb.OleDbType.VarChar
            Case "System.Decimal", "System.Double", "System.Single"
                type = OleDb.OleDbType.Double
            Case "System.DateTime"
                type = OleDb.OleDbType.Date
            ' All of these integer names, signed or unsigned and of any width, map to Integer,
            ' which is OLE DB's 32-bit signed type.
            Case "System.Int16", "System.Int32", "System.Int64", "System.Integer", "System.UInt16", "System.UInt32", "System.UInt64", "System.UInteger"
                type = OleDb.OleDbType.Integer
            Case "System.Boolean"
                type = OleDb.OleDbType.Boolean
            Case "System.Byte()", "System.Byte[]"
                type = OleDb.OleDbType.VarBinary
            Case Else
                type = OleDb.OleDbType.VarChar
        End Select

        Return type
    End Function
    ''' <summary>
    ''' Copies the data rows of a DevExpress grid view into a new DataTable with one column per
    ''' visible grid column, named by its FieldName and typed by its ColumnType. It first deletes
    ''' the hidden columns from the view itself, so the caller's grid loses them for good.
    ''' </summary>
    Friend Function Export_GV_Excel_DT(ByVal GV As DevExpress.XtraGrid.Views.Grid.GridView, Optional ByVal DefaultFileNameWithoutExtension As String = "Export") As DataTable
        Dim Dt As New DataTable
        Dim I As Integer
        ' Walks backwards so RemoveAt does not shift the indices still to be visited; going
        ' forward would skip the column after each removed one.
        For I = GV.Columns.Count - 1 To 0 Step -1
            If GV.Columns(I).Visible = False Then GV.Columns.RemoveAt(I)
        Next
        Dim j As Integer
        ' VisibleColumns lists the remaining columns in their on-screen order, which becomes the
        ' table's column order. Two grid columns with the same FieldName make Columns.Add throw,
        ' because DataTable column names must be unique.
        For I = 0 To GV.VisibleColumns.Count - 1
            Dt.Columns.Add(GV.VisibleColumns(I).FieldName, GV.VisibleColumns(I).ColumnType)
        Next
        Dt.AcceptChanges()
        ' Row handles 0 to DataRowCount - 1 are the data rows in the view's current sort and
        ' filter, so group rows and filtered-out rows are not copied.
        For I = 0 To GV.DataRowCount - 1
            Dim dr As DataRow
            dr = Dt.NewRow
            For j = 0 To GV.VisibleColumns.Count - 1
                dr.Item(GV.VisibleColumns(j).FieldName) = GV.GetRowCellValue(I, GV.VisibleColumns(j))
            Next
            Dt.Rows.Add(dr)
        Next
        ' AcceptChanges leaves every row in the Unchanged state, so the table looks freshly loaded
        ' rather than full of added rows.
        Dt.AcceptChanges()
        Return Dt
    End Function
    ''' <summary>
    ''' Writes the table as semicolon-delimited UTF-8 text after the user picks a file in a save
    ''' dialog; nothing is written if the dialog is cancelled.
    ''' </summary>
    Friend Sub Export_DT_CSV(ByVal DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        Dim strFDesktop As String
        ' Only the file name part of this desktop path reaches the dialog, as its suggested name,
        ' so the dialog's starting folder is not set from it. With the default argument the
        ' suggestion is Export.csv.
        strFDesktop = My.Computer.FileSystem.SpecialDirectories.Desktop
        If strFDesktop.EndsWith("\") Then
            strFDesktop = strFDesktop & DefaultFileNameWithoutExtension & ".csv"
        Else
            strFDesktop = strFDesktop & "\" & DefaultFileNameWithoutExtension & ".csv"
        End If
        Dim strData As String = ""
        Dim strHead As String = ""
        Dim strCSV As String = ""
        Dim vSB As New StringBuilder
        Dim bytCSV As Byte()
        Dim csv As String
        ' The header and rows are built only when there are rows, so an empty table yields a file
        ' holding just one line break.
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 Then
            For I = 0 To DT.Columns.Count - 1
                If strHead = "" Then
                    strHead = DT.Columns(I).ColumnName
                Else
                    strHead = strHead & ";" & DT.Columns(I).ColumnName
                End If

            Next
            For J = 0 To DT.Rows.Count - 1
                strData = ""
                For I = 0 To DT.Columns.Count - 1
                    ' An empty strData doubles as the marker that no cell has been written yet. A
                    ' first cell that is DBNull or empty is therefore written as a single space;
                    ' otherwise the next cell would also count as first and lose its separator.
                    ' Example: a row (DBNull, "A", DBNull) gives " ;A;".
                    If strData = "" Then
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            ' The cell is passed to a String parameter, so numbers and dates are
                            ' converted in the current culture's format; 1.5 may come out as
                            ' "1,5". Values are written unquoted, and only CR LF pairs are
                            ' changed.
                            strData = PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                            If strData = "" Then strData = " "
                        Else
                            strData = " "
                        End If
                    Else
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = strData & ";" & PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                        Else
                            strData = strData & ";"
                        End If
                    End If
                Next
                ' AppendLine ends each row with Environment.NewLine, while the header gets an
                ' explicit vbCrLf below.
                vSB.AppendLine(strData)
            Next
        End If
        ' The caller's table is disposed here, so it must not be used after this call.
        DT.Dispose()
        csv = strHead & vbCrLf & vSB.ToString
        ' Encoding.UTF8.GetBytes emits no byte order mark.
        bytCSV = System.Text.Encoding.UTF8.GetBytes(csv)
        Dim newsaveFileDialog1 As New SaveFileDialog()
        newsaveFileDialog1.Title = "Save CSV File"
        newsaveFileDialog1.FilterIndex = 0

        newsaveFileDialog1.DefaultExt = "csv"
        newsaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"

        newsaveFileDialog1.AddExtension = True
        newsaveFileDialog1.OverwritePrompt = True
        newsaveFileDialog1.FileName = Path.GetFileName(strFDesktop)

        ' WriteAllBytes replaces an existing file; OverwritePrompt has already asked the user
        ' about that.
        If (newsaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            File.WriteAllBytes(newsaveFileDialog1.FileName(), bytCSV)
        End If
    End Sub
    ''' <summary>
    ''' Same header and rows as Export_DT_CSV, written as UTF-16 with a byte order mark instead of
    ''' UTF-8.
    ''' </summary>
    Friend Sub Export_DT_CSV_UniCode(ByVal DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        Dim strFDesktop As String
        strFDesktop = My.Computer.FileSystem.SpecialDirectories.Desktop
        If strFDesktop.EndsWith("\") Then
            strFDesktop = strFDesktop & DefaultFileNameWithoutExtension & ".csv"
        Else
            strFDesktop = strFDesktop & "\" & DefaultFileNameWithoutExtension & ".csv"
        End If

        Dim strData As String = ""
        Dim strHead As String = ""
        Dim strCSV As String = ""
        Dim vSB As New StringBuilder
        Dim bytCSV As Byte()
        Dim csv As String
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 Then
            For I = 0 To DT.Columns.Count - 1
                If strHead = "" Then
                    strHead = DT.Columns(I).ColumnName
                Else
                    strHead = strHead & ";" & DT.Columns(I).ColumnName
                End If

            Next
            For J = 0 To DT.Rows.Count - 1
                strData = ""
                For I = 0 To DT.Columns.Count - 1
                    If strData = "" Then
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                            If strData = "" Then strData = " "
                        Else
                            strData = " "
                        End If
                    Else
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = strData & ";" & PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                        Else
                            strData = strData & ";"
                        End If
                    End If
                Next
                vSB.AppendLine(strData)
            Next
        End If
        DT.Dispose()

        csv = strHead & vbCrLf & vSB.ToString

        ' Encoding.Unicode is UTF-16 little-endian. GetBytes adds no byte order mark, so a U+FEFF
        ' character is put in front to write one, and each character takes at least two bytes.
        bytCSV = System.Text.Encoding.Unicode.GetBytes(ChrW(&HFEFF) & csv)
        Dim newsaveFileDialog1 As New SaveFileDialog()
        newsaveFileDialog1.Title = "Save CSV File"
        newsaveFileDialog1.FilterIndex = 0

        newsaveFileDialog1.DefaultExt = "csv"
        newsaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        newsaveFileDialog1.AddExtension = True
        newsaveFileDialog1.OverwritePrompt = True
        newsaveFileDialog1.FileName = Path.GetFileName(strFDesktop)

        If (newsaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            File.WriteAllBytes(newsaveFileDialog1.FileName(), bytCSV)
        End If

    End Sub
    ''' <summary>
    ''' Produces the same bytes as Export_DT_CSV: UTF-8 with no byte order mark.
    ''' </summary>
    Friend Sub Export_DT_CSV_UTF8(ByVal DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        Dim strFDesktop As String
        strFDesktop = My.Computer.FileSystem.SpecialDirectories.Desktop
        If strFDesktop.EndsWith("\") Then
            strFDesktop = strFDesktop & DefaultFileNameWithoutExtension & ".csv"
        Else
            strFDesktop = strFDesktop & "\" & DefaultFileNameWithoutExtension & ".csv"
        End If

        Dim strData As String = ""
        Dim strHead As String = ""
        Dim strCSV As String = ""
        Dim vSB As New StringBuilder
        Dim bytCSV As Byte()
        Dim csv As String
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 Then
            For I = 0 To DT.Columns.Count - 1
                If strHead = "" Then
                    strHead = DT.Columns(I).ColumnName
                Else
                    strHead = strHead & ";" & DT.Columns(I).ColumnName
                End If

            Next
            For J = 0 To DT.Rows.Count - 1
                strData = ""
                For I = 0 To DT.Columns.Count - 1
                    If strData = "" Then
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                            If strData = "" Then strData = " "
                        Else
                            strData = " "
                        End If
                    Else
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = strData & ";" & PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                        Else
                            strData = strData & ";"
                        End If
                    End If
                Next
                vSB.AppendLine(strData)
            Next
        End If
        DT.Dispose()

        csv = strHead & vbCrLf & vSB.ToString

        bytCSV = System.Text.Encoding.UTF8.GetBytes(csv)
        Dim newsaveFileDialog1 As New SaveFileDialog()
        newsaveFileDialog1.Title = "Save CSV File"
        newsaveFileDialog1.FilterIndex = 0

        newsaveFileDialog1.DefaultExt = "csv"
        newsaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"

        newsaveFileDialog1.AddExtension = True
        newsaveFileDialog1.OverwritePrompt = True
        newsaveFileDialog1.FileName = Path.GetFileName(strFDesktop)

        If (newsaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            File.WriteAllBytes(newsaveFileDialog1.FileName(), bytCSV)
        End If
    End Sub
    ''' <summary>
    ''' Like Export_DT_CSV, but each header cell also carries the column's .NET type name after a
    ''' pipe.
    ''' </summary>
    Friend Sub Export_DT_CSV_SB(ByVal DT As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        Dim strFDesktop As String
        strFDesktop = My.Computer.FileSystem.SpecialDirectories.Desktop
        If strFDesktop.EndsWith("\") Then
            strFDesktop = strFDesktop & DefaultFileNameWithoutExtension & ".csv"
        Else
            strFDesktop = strFDesktop & "\" & DefaultFileNameWithoutExtension & ".csv"
        End If

        Dim strData As String = ""
        Dim strHead As String = ""
        Dim strCSV As String = ""
        Dim vSB As New StringBuilder
        Dim bytCSV As Byte()
        Dim csv As String
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 Then
            For I = 0 To DT.Columns.Count - 1
                If strHead = "" Then
                    ' Example: a Decimal column named Cijena gives the header cell
                    ' "Cijena|System.Decimal", and later header cells are joined to it with ";".
                    strHead = DT.Columns(I).ColumnName & "|" & DT.Columns(I).DataType.ToString
                Else
                    strHead = strHead & ";" & DT.Columns(I).ColumnName & "|" & DT.Columns(I).DataType.ToString
                End If

            Next
            For J = 0 To DT.Rows.Count - 1
                strData = ""
                For I = 0 To DT.Columns.Count - 1
                    If strData = "" Then
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                            If strData = "" Then strData = " "
                        Else
                            strData = " "
                        End If
                    Else
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            strData = strData & ";" & PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                        Else
                            strData = strData & ";"
                        End If
                    End If
                Next

                vSB.AppendLine(strData)
            Next
        End If
        DT.Dispose()

        csv = strHead & vbCrLf & vSB.ToString

        bytCSV = System.Text.Encoding.UTF8.GetBytes(csv)
        Dim newsaveFileDialog1 As New SaveFileDialog()
        newsaveFileDialog1.Title = "Save CSV File"
        newsaveFileDialog1.FilterIndex = 0

        newsaveFileDialog1.DefaultExt = "csv"
        newsaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"

        newsaveFileDialog1.AddExtension = True
        newsaveFileDialog1.OverwritePrompt = True
        newsaveFileDialog1.FileName = Path.GetFileName(strFDesktop)

        If (newsaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            File.WriteAllBytes(newsaveFileDialog1.FileName(), bytCSV)
        End If
    End Sub
    ''' <summary>
    ''' Reads a semicolon-delimited file into a DataTable through the Jet 4.0 OLE DB text driver, or
    ''' shows a message box and returns Nothing when the file does not exist.
    ''' </summary>
    Friend Function Import_CSV_DT(ByVal FileName As String) As DataTable
        Dim FolderForCSV As String = ""
        Dim FNameForCSV As String = ""
        Dim Connstr As String = ""
        Dim Dt As New DataTable
        Dim pi As Integer = 0
        Dim pj As Integer = 0
        If System.IO.File.Exists(FileName) Then
            ' The text driver treats a folder as the database and each file in it as a table, so
            ' the folder goes in Data Source and the file name becomes the table name in the
            ' query.
            FolderForCSV = System.IO.Path.GetDirectoryName(FileName) + "\"
            FNameForCSV = System.IO.Path.GetFileName(FileName)
            ' With HDR=No the first line is read as data and the columns get the driver's default
            ' names F1, F2 and so on, so a header line written by the exporters comes back as the
            ' first row.
            Connstr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FolderForCSV & ";" & _
            "Extended Properties='text;HDR=No;FMT=Delimited(;)';"

            ' Clears the shared price cache in classCjenovnik before every import of an existing
            ' file, whatever that file contains.
            classCjenovnik.cacheSkladCijene.Rows.Clear()
            ' Square brackets keep dots and spaces in the file name from breaking the SQL; the
            ' Using block disposes the adapter once Fill has run.
            Using myadpter As New System.Data.OleDb.OleDbDataAdapter("select * from [" & FNameForCSV & "]", Connstr)
                myadpter.Fill(Dt)
            End Using

            ' Assigning to the function name sets the return value, and the function then runs to
            ' its end.
            Import_CSV_DT = Dt
        Else
            MsgBox("File Does Not Exist")
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Replaces each CR LF pair with one space so a multi-line cell stays on one CSV line; a lone
    ''' CR or LF is left in place. Example: "a" &amp; vbCrLf &amp; "b" becomes "a b". Nothing
    ''' compares equal to "" in Visual Basic, so both give "".
    ''' </summary>
    Private Function PromjeniEnteruPrazno(ByVal value As String) As String
        ''\r\n ->chr 13 chr 10
        PromjeniEnteruPrazno = ""
        If value <> "" Then
            PromjeniEnteruPrazno = value.Replace(Chr(13) & Chr(10), " ")
        End If
    End Function
    ''' <summary>
    ''' Builds the same semicolon text as Export_DT_CSV and returns it instead of writing a file;
    ''' the header line is added only when saZaglavljem is True.
    ''' </summary>
    Friend Function Export_DT_CSV_UF(ByVal DT As DataTable, Optional ByVal saZaglavljem As Boolean = False) As String
        Dim value As String = ""
        Dim strHead As String = ""
        Dim strCSV As String = ""
        Dim vSB As New StringBuilder
        Dim ret As String = ""

        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 Then
            If saZaglavljem Then
                ' The header is built only inside the row check, so for a table with no rows and
                ' saZaglavljem True the result is just vbCrLf.
                For I = 0 To DT.Columns.Count - 1
                    If strHead = "" Then
                        strHead = DT.Columns(I).ColumnName
                    Else
                        strHead = strHead & ";" & DT.Columns(I).ColumnName
                    End If

                Next
            End If

            For J = 0 To DT.Rows.Count - 1
                value = ""
                For I = 0 To DT.Columns.Count - 1
                    If value = "" Then
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            value = PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                            If value = "" Then value = " "
                        Else
                            value = " "
                        End If
                    Else
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            value = value & ";" & PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                        Else
                            value = value & ";"
                        End If
                    End If
                Next
                vSB.AppendLine(value)
            Next
        End If
        ' Disposes the caller's table, as the file exporters do.
        DT.Dispose()
        If saZaglavljem Then
            ret = strHead & vbCrLf & vSB.ToString
        Else
            ret = vSB.ToString
        End If
        Return ret
    End Function
    ''' <summary>
    ''' Same as Export_DT_CSV_UF, but with DLM as the separator in both the header and the cells; a
    ''' multi-character DLM is inserted whole.
    ''' </summary>
    Friend Function Export_DT_CSV_DLM(ByVal DT As DataTable, Optional ByVal saZaglavljem As Boolean = False, Optional ByVal DLM As String = ";") As String
        Dim value As String = ""
        Dim strHead As String = ""
        Dim strCSV As String = ""
        Dim vSB As New StringBuilder
        Dim ret As String = ""

        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 Then
            If saZaglavljem Then
                For I = 0 To DT.Columns.Count - 1
                    If strHead = "" Then
                        strHead = DT.Columns(I).ColumnName
                    Else
                        strHead = strHead & DLM & DT.Columns(I).ColumnName
                    End If

                Next
            End If

            For J = 0 To DT.Rows.Count - 1
                value = ""
                For I = 0 To DT.Columns.Count - 1
                    ' The first-cell rule still holds: an empty first cell becomes a space, so
                    ' each row carries exactly columns minus one separators of its own.
                    If value = "" Then
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            value = PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                            If value = "" Then value = " "
                        Else
                            value = " "
                        End If
                    Else
                        If Not IsDBNull(DT.Rows(J).Item(I)) Then
                            value = value & DLM & PromjeniEnteruPrazno(DT.Rows(J).Item(I))
                        Else
                            value = value & DLM
                        End If
                    End If
                Next
                vSB.AppendLine(value)
            Next
        End If
        DT.Dispose()
        If saZaglavljem Then
            ret = strHead & vbCrLf & vSB.ToString
        Else
            ret = vSB.ToString
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Writes an array with one object per row. Every value is written as a quoted string, using
    ''' the value's ToString escaped by JSON_F, so a DBNull becomes "" and a number like 12 becomes "12".
    ''' </summary>
    Public Sub Export_DT_JSON(ByVal table As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        ' Builds the whole array on one line, with no whitespace between objects or between
        ' members.
        Dim strJSON As New StringBuilder
        Dim strFDesktop, json As String
        Dim bytJSON As Byte()

        ' For a table with no rows the builder stays empty, the check further down fails, and no
        ' dialog is shown.
        If table.Rows.Count > 0 Then
            strJSON.Append("[")
            For rows As Integer = 0 To table.Rows.Count - 1
                strJSON.Append("{")

                For col As Integer = 0 To table.Columns.Count - 1
                    ' Every cell but the last is followed by a comma, so no object ends with a
                    ' trailing comma. Column names go between the quotes unescaped.
                    If col < table.Columns.Count - 1 Then
                        strJSON.Append(Chr(34) & table.Columns(col).ColumnName.ToString() & Chr(34) & ":" & Chr(34) & JSON_F(table.Rows(rows)(col), "System.String") & Chr(34) & ",")
                    ElseIf col = table.Columns.Count - 1 Then
                        strJSON.Append(Chr(34) & table.Columns(col).ColumnName.ToString() & Chr(34) & ":" & Chr(34) & JSON_F(table.Rows(rows)(col), "System.String") & Chr(34))
                    End If
                Next
                ' Every row but the last closes with "},", giving [{"A":"1"},{"A":"2"}] for two
                ' rows of a single column A.
                If rows = table.Rows.Count - 1 Then
                    strJSON.Append("}")
                Else
                    strJSON.Append("},")
                End If
            Next
            strJSON.Append("]")
        End If
        strFDesktop = My.Computer.FileSystem.SpecialDirectories.Desktop
        If strFDesktop.EndsWith("\") Then
            strFDesktop = strFDesktop & DefaultFileNameWithoutExtension & ".json"
        Else
            strFDesktop = strFDesktop & "\" & DefaultFileNameWithoutExtension & ".json"
        End If
        json = strJSON.ToString
        ' Only a non-empty text leads to the save dialog, so an empty table writes no file at all.
        If NullToPrazno(json) <> "" Then
            ' Written as UTF-8 with no byte order mark, like the UTF-8 CSV exporters.
            bytJSON = System.Text.Encoding.UTF8.GetBytes(json.ToString)
            Dim newsaveFileDialog1 As New SaveFileDialog()
            newsaveFileDialog1.Title = "Save JSON File"
            newsaveFileDialog1.FilterIndex = 0

            newsaveFileDialog1.DefaultExt = "json"
            newsaveFileDialog1.Filter = "JSON Files (*.json)|*.json"

            newsaveFileDialog1.AddExtension = True
            newsaveFileDialog1.OverwritePrompt = True
            newsaveFileDialog1.FileName = Path.GetFileName(strFDesktop)

            If (newsaveFileDialog1.ShowDialog() = DialogResult.OK) Then
                File.WriteAllBytes(newsaveFileDialog1.FileName(), bytJSON)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the same array as Export_DT_JSON, but hands JSON_F each column's type name instead of
    ''' "System.String", so the value text can depend on the column type. The result is still placed
    ''' between quote marks, so every value stays a JSON string.
    ''' </summary>
    Public Sub Export_DT_JSON_Format(ByVal table As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        Dim strJSON As New StringBuilder
        Dim strFDesktop, json As String
        Dim bytJSON As Byte()

        If table.Rows.Count > 0 Then
            strJSON.Append("[")
            For rows As Integer = 0 To table.Rows.Count - 1
                strJSON.Append("{")

                For col As Integer = 0 To table.Columns.Count - 1
                    If col < table.Columns.Count - 1 Then
                        ' DataType.ToString gives the full type name, for example
                        ' "System.DateTime" for a date column, the same kind of name OleType
                        ' switches on.
                        strJSON.Append((Chr(34) & table.Columns(col).ColumnName.ToString() & Chr(34) & ":" & Chr(34)) + JSON_F(table.Rows(rows)(col), table.Columns(col).DataType.ToString) + (Chr(34) & ","))
                    ElseIf col = table.Columns.Count - 1 Then
                        strJSON.Append((Chr(34) & table.Columns(col).ColumnName.ToString() & Chr(34) & ":" & Chr(34)) + JSON_F(table.Rows(rows)(col), table.Columns(col).DataType.ToString) + Chr(34))
                    End If
                Next
                If rows = table.Rows.Count - 1 Then
                    strJSON.Append("}")
                Else
                    strJSON.Append("},")
                End If
            Next
            strJSON.Append("]")
        End If
        strFDesktop = My.Computer.FileSystem.SpecialDirectories.Desktop
        If strFDesktop.EndsWith("\") Then
            strFDesktop = strFDesktop & DefaultFileNameWithoutExtension & ".json"
        Else
            strFDesktop = strFDesktop & "\" & DefaultFileNameWithoutExtension & ".json"
        End If
        json = strJSON.ToString
        ' As in Export_DT_JSON, a table with no rows produces no text, so no dialog opens and no
        ' file is written.
        If NullToPrazno(json) <> "" Then
            bytJSON = System.Text.Encoding.UTF8.GetBytes(json.ToString)
            Dim newsaveFileDialog1 As New SaveFileDialog()
            newsaveFileDialog1.Title = "Save JSON File"
            newsaveFileDialog1.FilterIndex = 0

            newsaveFileDialog1.DefaultExt = "json"
            newsaveFileDialog1.Filter = "JSON Files (*.json)|*.json"

            newsaveFileDialog1.AddExtension = True
            newsaveFileDialog1.OverwritePrompt = True
            newsaveFileDialog1.FileName = Path.GetFileName(strFDesktop)

            If (newsaveFileDialog1.ShowDialog() = DialogResult.OK) Then
                File.WriteAllBytes(newsaveFileDialog1.FileName(), bytJSON)
            End If
        End If
    End Sub
#End Region

End Module
