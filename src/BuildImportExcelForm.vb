''' <summary>
''' Lets the user pick an Excel workbook, shows its first sheet in the grid, and maps sheet columns
''' onto offer item fields before saving each grid row as an item. Browse opens the file, drops
''' blank rows, and fills the four mapping combos from one shared list whose first entry is
''' strNePostoji, the marker for "no column". The user can delete grid rows with the Delete key
''' before Import runs. Import reads the combo texts as column names in each remaining grid row and
''' saves one item per row. The form closes only after every row saves with no exception and no
''' comment.
''' </summary>
Public Class BuildImportExcelForm
    ''' <summary>
    ''' Sentinel placed first in the mapping list; any combo left on it makes Import write an empty
    ''' string or zero instead of reading a column.
    ''' </summary>
    Dim strNePostoji As String = "<" + LR(2086, -1).ToUpper + ">"

    Private Sub BuildImportExcelForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCboPartneri()
    End Sub

    Private Sub Resursi()
        Me.Text = "Import Excel"
        lblFile.Text = "Excel file:"
        btnBrowse.Text = LR(1255, -1) & "..."
        lblRbR.Text = LR(481, -1)
        lblOpis.Text = LR(336, -1)
        lblJM.Text = LR(1073, -1)
        lblKol.Text = LR(929, -1)
        btnImport.Text = "Import"
        lblPartner.Text = LR(452, -1)


    End Sub

    ''' <summary>
    ''' Fills the partner lookup from the first table of classPartneri.PopulateGrid, showing P_NAZIV
    ''' while the selected value is P_SIFRA.
    ''' </summary>
    Private Sub PopulateCboPartneri()
        Dim bPartneri As New classPartneri
        Dim dtPartneri As New DataTable
        Dim lkcPartneri As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        dtPartneri = classPartneri.PopulateGrid.Tables(0)
        cboPartneri.Properties.DataSource = dtPartneri
        cboPartneri.Properties.DisplayMember = "P_NAZIV"
        cboPartneri.Properties.ValueMember = "P_SIFRA"
        lkcPartneri = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("P_NAZIV", "", 80)
        cboPartneri.Properties.Columns.Add(lkcPartneri)
        dtPartneri.Dispose()
        bPartneri.Dispose()
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Browse()
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        Import()
    End Sub

    Private Sub GV_KeyDown(sender As Object, e As KeyEventArgs) Handles GV.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub Brisi()
        GV.DeleteSelectedRows()
    End Sub

    Private Sub Browse()
        ofd.DefaultExt = "XLS"
        ofd.Filter = "XLS Files (*.xls)|*.xls"

        ofd.Title = "Import Excel"
        ofd.AddExtension = True
        ofd.FileName = ""
        Cursor.Current = Cursors.Default
        ' A cancelled dialog clears txtFile, and an empty txtFile makes Import return at once.
        If ofd.ShowDialog <> Windows.Forms.DialogResult.OK Then
            txtFile.Text = ""
            Cursor.Current = Cursors.Default
            Exit Sub
        Else
            txtFile.Text = ofd.FileName
        End If

        Dim dtSheet1 As DataTable
        Dim conStr As String = ""
        Dim conStr2 As String = ""
        conStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtFile.Text + ";Extended Properties=Excel 8.0;"
        conStr2 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + txtFile.Text + ";Extended Properties=Excel 12.0;"

        Dim con As Data.OleDb.OleDbConnection
        ' The Jet 4.0 provider is tried first; if opening fails for any reason, the ACE 12.0
        ' provider is used, and a failure there is not caught.
        Try 'Pokušaj sa XLS
            con = New Data.OleDb.OleDbConnection(conStr)
            con.Open()
        Catch ex As Exception
            con = New Data.OleDb.OleDbConnection(conStr2)
            con.Open()
        End Try

        Dim dt As New System.Data.DataTable
        ' Lists the workbook's tables; only the first row of this schema result is used, so one
        ' sheet is imported and a workbook reporting no tables makes Rows(0) throw.
        dt = con.GetOleDbSchemaTable(System.Data.OleDb.OleDbSchemaGuid.Tables, _
            New Object() {Nothing, Nothing, Nothing, "TABLE"})
        Dim cmd As New Data.OleDb.OleDbCommand("SELECT * FROM [" & _
                dt.Rows(0)("TABLE_NAME").ToString & "]", con)
        Dim dap As New Data.OleDb.OleDbDataAdapter(cmd)


        dtSheet1 = New DataTable
        dap.Fill(dtSheet1)
        dap.Dispose()
        cmd.Dispose()
        con.Close()
        con.Dispose()

        Dim intBrojRedova As Integer = 0
        Dim intBrojKolona As Integer = 0
        Dim strRed As String = ""
        ' Walks rows from last to first so RemoveAt does not shift rows still to be checked; with
        ' five rows, removing row 3 leaves rows 0 to 2 where they were.
        intBrojRedova = dtSheet1.Rows.Count - 1
        While intBrojRedova >= 0
            strRed = ""
            Dim intTempKol As Integer = dtSheet1.Columns.Count - 1
            intBrojKolona = 0
            While intBrojKolona <= intTempKol
                strRed += dtSheet1.Rows(intBrojRedova).Item(intBrojKolona).ToString
                intBrojKolona += 1
            End While
            ' A row counts as empty only when the text of all its cells joins to an empty string.
            If strRed = "" Then
                dtSheet1.Rows.RemoveAt(intBrojRedova)
            End If
            intBrojRedova -= 1
        End While

        Dim dtPolja As New DataTable
        dtPolja.Columns.Add("Polje", System.Type.GetType("System.String"))
        Dim drPolja As DataRow
        drPolja = dtPolja.NewRow
        drPolja.Item("Polje") = strNePostoji
        dtPolja.Rows.Add(drPolja)

        ' Each sheet column name becomes one mapping choice after the sentinel, so a three-column
        ' sheet gives four entries.
        Dim intTemp As Integer = dtSheet1.Columns.Count - 1
        intBrojKolona = 0
        While intBrojKolona <= intTemp
            drPolja = dtPolja.NewRow
            drPolja.Item("Polje") = dtSheet1.Columns(intBrojKolona).ColumnName.ToString
            dtPolja.Rows.Add(drPolja)
            intBrojKolona += 1
        End While
        
        cboRBR.Properties.DataSource = dtPolja
        cboRBR.Properties.DisplayMember = "Polje"
        cboRBR.Properties.ValueMember = "Polje"

        cboOpis.Properties.DataSource = dtPolja
        cboOpis.Properties.DisplayMember = "Polje"
        cboOpis.Properties.ValueMember = "Polje"

        cboJM.Properties.DataSource = dtPolja
        cboJM.Properties.DisplayMember = "Polje"
        cboJM.Properties.ValueMember = "Polje"

        cboKol.Properties.DataSource = dtPolja
        cboKol.Properties.DisplayMember = "Polje"
        cboKol.Properties.ValueMember = "Polje"

        ' The default mapping leaves cboRBR on strNePostoji and puts the first three sheet columns
        ' on description, unit and quantity. A combo with no sheet column left for it stays on
        ' strNePostoji.
        cboJM.EditValue = strNePostoji
        cboKol.EditValue = strNePostoji
        ' Assignments run in order until dtPolja runs out of rows, and the swallowed exception
        ' keeps the values already set.
        Try
            cboRBR.EditValue = dtPolja.Rows(0).Item("Polje")
            cboOpis.EditValue = dtPolja.Rows(1).Item("Polje")
            cboJM.EditValue = dtPolja.Rows(2).Item("Polje")
            cboKol.EditValue = dtPolja.Rows(3).Item("Polje")
        Catch ex As Exception

        End Try


        GC.DataSource = dtSheet1
        dtSheet1.Dispose()
    End Sub

    ''' <summary>
    ''' intStavkaID is carried between rows, while intPonudaID stays 0 for every item.
    ''' </summary>
    Private Sub Import()
        If txtFile.Text = "" Then Exit Sub
        Dim bStavke As New classBuildPonudeZag

        Dim intPonudaID As Integer = 0
        Dim intStavkaID As Integer = 0
        Dim strKomentar As String = ""
        Dim intBrojKolona As Integer = 0
        Dim intTemp As Integer = 0
        ' intBrojKolona counts grid rows here, not columns; GetDataRow maps each grid row back to
        ' its DataTable row.
        intTemp = GV.RowCount - 1
        intBrojKolona = 0
        While intBrojKolona <= intTemp
            Dim drStavka As DataRow = GV.GetDataRow(intBrojKolona)
            Dim bStavka As New classBuildPonudeSta
            With bStavka
                .P01StavkaID = intStavkaID
                .P02PonudaID = intPonudaID
                ' Combos are compared by EditValue but the cell is read by Text, which is the same
                ' string because display and value member are both Polje.
                If cboRBR.EditValue <> strNePostoji Then .P03RBR = NullToPrazno(drStavka.Item(cboRBR.Text)) Else .P03RBR = String.Empty
                If cboOpis.EditValue <> strNePostoji Then .P04Naziv = NullToPrazno(drStavka.Item(cboOpis.Text)) Else .P04Naziv = String.Empty
                If cboJM.EditValue <> strNePostoji Then .P05JM = NullToPrazno(drStavka.Item(cboJM.Text)) Else .P05JM = String.Empty
                If cboKol.EditValue <> strNePostoji Then .P06KOL = NullToNula(drStavka.Item(cboKol.Text)) Else .P06KOL = 0
                .P07Cijena = 0
                .P08KOOPERANT = String.Empty
                Try
                    ' P09VRSTA is 1 when the mapped quantity is zero and 0 otherwise; if reading
                    ' the quantity cell throws, 0 is used.
                    If NullToNula(drStavka.Item(cboKol.Text)) = 0 Then
                        .P09VRSTA = 1
                    Else
                        .P09VRSTA = 0
                    End If
                Catch ex As Exception
                    .P09VRSTA = 0
                End Try

                .P10Iznos = 0
                strKomentar = ""
                Try
                    ' Snimi returns the saved item ID, which also becomes P01StavkaID of the next
                    ' row's item. An exception shows its message and stops the import, leaving
                    ' earlier rows saved, and Finally disposes the item either way.
                    intStavkaID = .Snimi(True, strKomentar)
                    .P01StavkaID = intStavkaID
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                Finally
                    bStavka.Dispose()
                End Try
                ' A non-empty comment from Snimi stops the loop without a message, leaving the
                ' form open and earlier rows saved.
                If strKomentar <> "" Then
                    Exit Sub
                End If
            End With
            intBrojKolona += 1
        End While
        ' Reached only when every grid row saved with no exception and no comment.
        MsgBox("Gotovo")
        Me.Close()


    End Sub
End Class
