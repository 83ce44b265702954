' Keeps the vehicle form's four detail grids (plates, engines, owners, drivers) editable by
' deleting selected rows on the Delete key, and saves the whole vehicle. Snimi first checks the
' header controls and every grid row, filling some empty cells with defaults and collecting the
' rest into one warning. Only when nothing is reported does it pack a header table plus copies of
' the grid tables into a DataSet and pass it to classServisiVozila.Vozila_Snimi. The returned ID
' then updates or adds the matching row in the main grid, which is refocused. The removal methods
' and Snimi share the grids' DataTables: rows removed earlier are absent from what Snimi copies.
Imports DevExpress.XtraEditors.Controls

Partial Public Class SVVozila
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Removes every selected plate row from the grid's bound DataTable; when the focused row
    ''' handle equals Int32.MinValue or -2147483646, nothing is removed.
    ''' </summary>
    Private Sub Brisi_Tablice()

        If GVTablice.FocusedRowHandle = Int32.MinValue Or GVTablice.FocusedRowHandle = -2147483646 Then Exit Sub

        ' Handles are turned into DataRow references before any removal, because removing a row
        ' shifts the handles of the rows after it, so later handles could point at the wrong row.
        For Each red As DataRow In Array.ConvertAll(GVTablice.GetSelectedRows, Function(h As Integer) GVTablice.GetDataRow(h))

            CType(GCTablice.DataSource, DataTable).Rows.Remove(red)

        Next

    End Sub

    ''' <summary>
    ''' The Delete key deletes the engine grid's selected rows; other keys are ignored.
    ''' </summary>
    Private Sub GVMotor_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GVMotor.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                Brisi_Motor()
        End Select
    End Sub

    ''' <summary>
    ''' The Delete key deletes the owner grid's selected rows.
    ''' </summary>
    Private Sub GVVlasnici_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GVVlasnici.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                Brisi_Vlasnika()
        End Select
    End Sub

    ''' <summary>
    ''' The Delete key deletes the driver grid's selected rows.
    ''' </summary>
    Private Sub GVVozaci_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GVVozaci.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                Brisi_Vozaca()
        End Select
    End Sub

    ''' <summary>
    ''' Same pattern as Brisi_Tablice, applied to the engine grid and its DataTable.
    ''' </summary>
    Private Sub Brisi_Motor()

        If GVMotor.FocusedRowHandle = Int32.MinValue Or GVMotor.FocusedRowHandle = -2147483646 Then Exit Sub

        For Each red As DataRow In Array.ConvertAll(GVMotor.GetSelectedRows, Function(h As Integer) GVMotor.GetDataRow(h))

            CType(GCMotor.DataSource, DataTable).Rows.Remove(red)

        Next

    End Sub

    ''' <summary>
    ''' Same pattern as Brisi_Tablice, applied to the owner grid.
    ''' </summary>
    Private Sub Brisi_Vlasnika()

        If GVVlasnici.FocusedRowHandle = Int32.MinValue Or GVVlasnici.FocusedRowHandle = -2147483646 Then Exit Sub

        For Each red As DataRow In Array.ConvertAll(GVVlasnici.GetSelectedRows, Function(h As Integer) GVVlasnici.GetDataRow(h))

            CType(GCVlasnici.DataSource, DataTable).Rows.Remove(red)

        Next

    End Sub

    ''' <summary>
    ''' Same pattern as Brisi_Tablice, applied to the driver grid.
    ''' </summary>
    Private Sub Brisi_Vozaca()

        If GVVozaci.FocusedRowHandle = Int32.MinValue Or GVVozaci.FocusedRowHandle = -2147483646 Then Exit Sub

        For Each red As DataRow In Array.ConvertAll(GVVozaci.GetSelectedRows, Function(h As Integer) GVVozaci.GetDataRow(h))

            CType(GCVozaci.DataSource, DataTable).Rows.Remove(red)

        Next

    End Sub

    ''' <summary>
    ''' Validates, saves through classServisiVozila, then mirrors the saved values into the main
    ''' grid; on any validation problem it warns, focuses the first offending control and returns
    ''' before saving.
    ''' </summary>
    Private Sub Snimi()
        ' Empty year, displacement and power become "0", so their later empty checks see "0" and
        ' only the IsNumeric checks can still report them.
        If txtGodina.Text = "" Then txtGodina.Text = 0
        If txtKubikaza.Text = "" Then txtKubikaza.Text = 0
        If txtSnaga.Text = "" Then txtSnaga.Text = 0

        Dim i, j As Integer
        Dim Poruka As String = ""
        Dim FocusKontrola As Control = Nothing

        'GLAVNA TABELA
        If txtSasija.Text = "" Then
            ' The first problem found writes the LR(176) header and chooses the focus control;
            ' each later problem only appends a line. With an empty chassis and no shape chosen,
            ' the message is header, " - " + lblSasija.Text, " - " + lblOblik.Text, and focus goes
            ' to txtSasija.
            Poruka = LR(176) & ControlChars.NewLine
            Poruka &= " - " & lblSasija.Text & ControlChars.NewLine
            FocusKontrola = txtSasija
        End If
        If txtBoja.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtBoja
            End If
            Poruka &= " - " & lblBoja.Text & ControlChars.NewLine
        End If
        If cboMarka.EditValue Is Nothing Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = cboMarka
            End If
            Poruka &= " - " & lblMarka.Text & ControlChars.NewLine
        End If
        If cboOblik.EditValue Is Nothing Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = cboOblik
            End If
            Poruka &= " - " & lblOblik.Text & ControlChars.NewLine
        End If
        If cboVrsta.EditValue Is Nothing Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = cboVrsta
            End If
            Poruka &= " - " & lblVrsta.Text & ControlChars.NewLine
        End If
        If txtGodina.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtGodina
            End If
            Poruka &= " - " & lblGodina.Text & ControlChars.NewLine
        ElseIf Not IsNumeric(txtGodina.Text) Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtGodina
            End If
            Poruka &= " - " & lblGodina.Text & ControlChars.NewLine
        End If
        If txtKubikaza.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtKubikaza
            End If
            Poruka &= " - " & lblKubikaza.Text & ControlChars.NewLine
        ElseIf Not IsNumeric(txtKubikaza.Text) Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtKubikaza
            End If
            Poruka &= " - " & lblKubikaza.Text & ControlChars.NewLine
        End If
        If txtSnaga.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtSnaga
            End If
            Poruka &= " - " & lblSnaga.Text & ControlChars.NewLine
        ElseIf Not IsNumeric(txtSnaga.Text) Then
            If Poruka = "" Then
                Poruka = LR(176) & ControlChars.NewLine
                FocusKontrola = txtSnaga
            End If
            Poruka &= " - " & lblSnaga.Text & ControlChars.NewLine
        End If

        'TABLICE
        For i = 0 To GVTablice.RowCount - 2
            For j = 0 To GVTablice.Columns.Count - 1
                If NullToPrazno(GVTablice.GetRowCellValue(i, GVTablice.Columns(j))) = "" Then
                    ' A column tagged 0 must be filled; an empty cell in any other column stamps
                    ' today's short date into TA_DATUM of that row, whichever column was empty.
                    If GVTablice.Columns(j).Tag = 0 Then
                        If Poruka = "" Then
                            Poruka = LR(176) & ControlChars.NewLine
                            FocusKontrola = tab_Talice
                        End If
                        Poruka &= " - " & tab_Talice.Text & ": " & GVTablice.Columns(j).Caption & ControlChars.NewLine
                    Else
                        ' GetDataSourceRowIndex maps the view row to its DataTable row, so the
                        ' write reaches the right record even when the view is sorted or filtered.
                        CType(GCTablice.DataSource, DataTable).Rows(GVTablice.GetDataSourceRowIndex(i)).Item("TA_DATUM") = FMDT(Now, DateFormat.ShortDate)
                    End If
                End If
            Next
        Next

        ' Refreshes the grid so the filled-in defaults become visible.
        GCTablice.RefreshDataSource()

        'MOTOR
        For i = 0 To GVMotor.RowCount - 2
            For j = 0 To GVMotor.Columns.Count - 1
                If NullToPrazno(GVMotor.GetRowCellValue(i, GVMotor.Columns(j))) = "" Then
                    ' Engine defaults: tag 1 fills MOT_DATUMUGRADNJE with today, tag 0 fills
                    ' MOT_VRSTAMOTORA with "."; an empty cell in a column with any other tag is
                    ' reported.
                    If GVMotor.Columns(j).Tag = 1 Then
                        CType(GCMotor.DataSource, DataTable).Rows(GVMotor.GetDataSourceRowIndex(i)).Item("MOT_DATUMUGRADNJE") = FMDT(Now, DateFormat.ShortDate)
                    ElseIf GVMotor.Columns(j).Tag = 0 Then
                        CType(GCMotor.DataSource, DataTable).Rows(GVMotor.GetDataSourceRowIndex(i)).Item("MOT_VRSTAMOTORA") = "."
                    Else
                        If Poruka = "" Then
                            Poruka = LR(176) & ControlChars.NewLine
                            FocusKontrola = tab_motor
                        End If
                        Poruka &= " - " & tab_motor.Text & ": " & GVMotor.Columns(j).Caption & ControlChars.NewLine
                    End If

                End If
            Next
        Next

        'VLASNICI
        For i = 0 To GVVlasnici.RowCount - 2
            For j = 0 To GVVlasnici.Columns.Count - 1
                ' For owners only the first column is required; an empty cell in any other column
                ' sets VL_DATUM to today.
                If j = 0 Then

                    If NullToPrazno(GVVlasnici.GetRowCellValue(i, GVVlasnici.Columns(j))) = "" Then
                        If Poruka = "" Then
                            Poruka = LR(176) & ControlChars.NewLine
                            FocusKontrola = tab_vlasnik
                        End If
                        Poruka &= " - " & tab_vlasnik.Text & ": " & GVVlasnici.Columns(j).Caption & ControlChars.NewLine
                    End If

                Else

                    If NullToPrazno(GVVlasnici.GetRowCellValue(i, GVVlasnici.Columns(j))) = "" Then

                        CType(GCVlasnici.DataSource, DataTable).Rows(GVVlasnici.GetDataSourceRowIndex(i)).Item("VL_DATUM") = FMDT(Now, DateFormat.ShortDate)

                    End If
                End If

            Next
        Next

        'VOZAČI
        For i = 0 To GVVozaci.RowCount - 2
            For j = 0 To GVVozaci.Columns.Count - 1
                If NullToPrazno(GVVozaci.GetRowCellValue(i, GVVozaci.Columns(j))) = "" Then
                    ' Driver columns tagged 2 are required; other empty cells receive "." in the
                    ' same field, found through the column's FieldName.
                    If GVVozaci.Columns(j).Tag = 2 Then
                        If Poruka = "" Then
                            Poruka = LR(176) & ControlChars.NewLine
                            FocusKontrola = tab_vozaci
                        End If
                        Poruka &= " - " & tab_vozaci.Text & ": " & GVVozaci.Columns(j).Caption & ControlChars.NewLine
                    Else
                        CType(GCVozaci.DataSource, DataTable).Rows(GVVozaci.GetDataSourceRowIndex(i)).Item(GVVozaci.Columns(j).FieldName) = "."
                    End If
                End If
            Next
        Next

        GCMotor.RefreshDataSource()
        GCVlasnici.RefreshDataSource()
        GCVozaci.RefreshDataSource()

        If Poruka <> "" Then
            ' LR(352) is appended after a blank line, below the list of problems.
            WarningMessage(Poruka & ControlChars.NewLine & LR(352))
            If FocusKontrola IsNot Nothing Then FocusKontrola.Focus()
            Exit Sub
        End If

        Dim RowHandle As Integer
        Dim NoviID As Integer = 0

        'dataset
        Dim dSet As New DataSet("DS")

        'glavni DataTable
        Dim dTable As New DataTable("DT0")
        ' DT0 carries the single header row; its column names and types define what Vozila_Snimi
        ' receives for the vehicle itself.
        dTable.Columns.Add("AUT_ID", GetType(Integer))
        dTable.Columns.Add("AUT_SASIJA", GetType(String))
        dTable.Columns.Add("AUT_MODELID", GetType(Integer))
        dTable.Columns.Add("AUT_OBLIKID", GetType(Integer))
        dTable.Columns.Add("AUT_VRSTAID", GetType(Integer))
        dTable.Columns.Add("AUT_GODINAPROIZVODNJE", GetType(Integer))
        dTable.Columns.Add("AUT_KUBIKAZA", GetType(Decimal))
        dTable.Columns.Add("AUT_SNAGA", GetType(Decimal))
        dTable.Columns.Add("AUT_KOMENTAR", GetType(String))
        dTable.Columns.Add("AUT_MJESTAZASJEDENJE", GetType(String))
        dTable.Columns.Add("AUT_BOJA", GetType(String))
        dTable.Columns.Add("AUT_SERVISNAKNJIZICA", GetType(String))
        dTable.Columns.Add("AUT_DATUMPRODAJE", GetType(Date))
        dTable.Columns.Add("AUT_GARANCIJA", GetType(String))

        'prvi red
        Dim dRow0 As DataRow = dTable.NewRow()
        ' myID is -1 for a new vehicle, as the branches below also assume.
        dRow0("AUT_ID") = myID
        dRow0("AUT_SASIJA") = txtSasija.Text
        dRow0("AUT_MODELID") = cboMarka.EditValue
        dRow0("AUT_OBLIKID") = cboOblik.EditValue
        dRow0("AUT_VRSTAID") = cboVrsta.EditValue
        dRow0("AUT_GODINAPROIZVODNJE") = CInt(txtGodina.Text)
        ' CInt rounds to a whole number, so a displacement of "1598.7" is stored as 1599 even
        ' though the column is Decimal.
        dRow0("AUT_KUBIKAZA") = CInt(txtKubikaza.Text)
        dRow0("AUT_SNAGA") = CInt(txtSnaga.Text)
        dRow0("AUT_KOMENTAR") = txtKomentar.Text
        dRow0("AUT_MJESTAZASJEDENJE") = txtSjedenje.Text
        dRow0("AUT_BOJA") = txtBoja.Text
        dRow0("AUT_SERVISNAKNJIZICA") = txtServisna.Text
        ' An empty sale date is stored as DBNull; otherwise the text is converted by the Date
        ' column, and text that cannot be converted raises an exception on assignment.
        If txtDatumProdaje.Text = "" Then
            dRow0("AUT_DATUMPRODAJE") = System.DBNull.Value
        Else
            dRow0("AUT_DATUMPRODAJE") = txtDatumProdaje.Text
        End If

        dRow0("AUT_GARANCIJA") = txtGarancija.Text

        dTable.Rows.Add(dRow0)

        dSet.Tables.Add(dTable)

        'TABLICE
        dSet.Tables.Add(CType(GCTablice.DataSource, DataTable).Copy())

        'MOTOR
        dSet.Tables.Add(CType(GCMotor.DataSource, DataTable).Copy())

        'VLASNICI
        dSet.Tables.Add(CType(GCVlasnici.DataSource, DataTable).Copy())

        'VOZAČI
        dSet.Tables.Add(CType(GCVozaci.DataSource, DataTable).Copy())

        'HISTORIJA
        dSet.Tables.Add(CType(GCHistorija.DataSource, DataTable).Copy())

        ' The returned ID becomes AUT_ID of the main grid row below, for both new and existing
        ' vehicles.
        NoviID = classServisiVozila.Vozila_Snimi(myID, dSet)

        dSet.Dispose()

        'locate redak
        If myID = -1 Then
            ' A new vehicle gets a fresh, still detached row; an existing one is found by primary
            ' key, which requires GControl's DataTable to have one.
            dRow0 = CType(GControl.DataSource, DataTable).NewRow()
        Else
            dRow0 = CType(GControl.DataSource, DataTable).Rows.Find(myID)
            ' Accepting changes before editing keeps any earlier pending edits on that row out of
            ' the edits made here.
            dRow0.AcceptChanges()
        End If

        dRow0("AUT_ID") = NoviID
        dRow0("AUT_SASIJA") = txtSasija.Text
        ' The current engine, plate, owner and driver shown in the main grid are taken from the
        ' getZadnje helpers rather than from the header table.
        dRow0("TREN_MOTOR") = getZadnje_Motor()
        dRow0("TREN_TABLICA") = getZadnje_Tablica()
        dRow0("TREN_VLASNIK") = getZadnje_Vlasnik()
        dRow0("VOZAC") = getZadnje_Vozac()
        dRow0("MODEL") = cboMarka.Text
        dRow0("OBLIK") = cboOblik.Text
        dRow0("VRSTA") = cboVrsta.Text
        dRow0("AUT_GODINAPROIZVODNJE") = CInt(txtGodina.Text)
        dRow0("AUT_KUBIKAZA") = CInt(txtKubikaza.Text)
        dRow0("AUT_SNAGA") = CInt(txtSnaga.Text)
        dRow0("AUT_KOMENTAR") = txtKomentar.Text
        dRow0("AUT_MJESTAZASJEDENJE") = txtSjedenje.Text
        dRow0("AUT_BOJA") = txtBoja.Text
        dRow0("AUT_SERVISNAKNJIZICA") = txtServisna.Text


        'dodaj red u collection
        If myID = -1 Then
            CType(GControl.DataSource, DataTable).Rows.Add(dRow0)
        Else
            ' Existing rows are edited in place, and AcceptChanges on the whole table marks these
            ' edits as unchanged, since they were already saved.
            CType(GControl.DataSource, DataTable).AcceptChanges()
        End If


        'lokaciraj novi red u gridu
        If myID = -1 Then
            ' A new row is looked up by its new ID in colAUT_ID, starting from handle 0; an edited
            ' row keeps its focused handle.
            RowHandle = GView.LocateByValue(0, colAUT_ID, NoviID)
        Else
            RowHandle = GView.FocusedRowHandle
        End If
        GView.SelectRow(RowHandle)
        GView.FocusedRowHandle = RowHandle

        Sviraj("STAVKA")

        ' Runs only after a successful save, after the grid row is focused.
        LockPanel(False)
        ButtonsEnabled()

    End Sub


End Class
