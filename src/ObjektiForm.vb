' Lists records loaded through classObjekti in a grid bound to a filtered DataView, and switches
' the same form into an edit mode for adding or changing one record, including a set of linked
' warehouses picked with check marks in a second grid. Load fills captions, the main grid, the
' warehouse grid, an optional saved layout and the lookups, with isLoading keeping the options
' combo quiet meanwhile. isLockedWindow marks edit mode, in which LockBasicWindow hides the list
' and turns the Print and Exit buttons into Save and Cancel. Novi and Izmjeni prepare the fields
' and set isNew and myRowIndex, which Snimi reads to save through classObjekti and then copy the
' values into the in-memory table so the grid updates without a reload.
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.IO.File
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Public Class ObjektiForm
    ''' <summary>
    ''' When left empty, Load restores the saved layout and window placement and whitens the tip
    ''' label and picture; any other value skips all of that.
    ''' </summary>
    Friend myPosiljalac As String = ""
    Private isLockedWindow As Boolean
    Private isNew, isLoading As Boolean
    Private myRowIndex As Integer
    ''' <summary>
    ''' Grid layout file in the user's Documents folder, written by SaveUserSettings, read by
    ''' LoadUserSettings and deleted by DeleteUserSettings.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ObjektiForm_GV.xml"
    Private myTitle As String = LR(148) & " - " & LR(292)
    Dim dsMain As New DataSet
    Private dvManager As DataViewManager
    Private dvMain As DataView
    ''' <summary>
    ''' Default filter shows only active records; option 3 of the options combo clears it so
    ''' inactive records appear too.
    ''' </summary>
    Private myFilter As String = "OBJ_Aktivno <> 0"
    Private MyTip As String = LR(293)
    Private MyTip2 As String = LR(293)
    ''' <summary>
    ''' Check-mark helper attached to GVSklad; its "CheckMarkSelection" cell values are what Snimi
    ''' reads to know which warehouses are linked.
    ''' </summary>
    Private selektSklad As GridCheckMarkSelection
    ''' <summary>
    ''' Keeps PopulateSklad from attaching a second check-mark column if it runs again.
    ''' </summary>
    Private dodaoSelektSkladista As Boolean = False

    ''' <summary>
    ''' Order matters: PopulateGrid must run before ButtonsEnabled, which reads dvMain.Count, and
    ''' the layout is restored only after the grid has its data source.
    ''' </summary>
    Private Sub ObjektiForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Suppresses cboOpcije_EditValueChanged while the combos are being filled.
        isLoading = True
        Resursi()
        PopulateGrid()
        PopulateSklad(True)
        isLockedWindow = False

        If myPosiljalac = "" Then
            LoadUserSettings()
            lblTIP.BackColor = Color.White
            PictureEdit1.BackColor = Color.White
        End If
        PopulateComboOpcije()
        PopulateCBOKonta()
        PopulateCBOKontaMini()
        ButtonsEnabled()
        isLoading = False
    End Sub
    Private Sub ObjektiForm_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not dvMain Is Nothing Then
            dvMain.Dispose()
        End If
        If Not dsMain Is Nothing Then dsMain.Dispose()
    End Sub
    ''' <summary>
    ''' Edit, Delete and Print are usable only when the filtered view has rows; Izmjeni and Brisi
    ''' test these Enabled flags, so this also blocks the keyboard and double-click paths.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If dvMain.Count = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Also re-run after cmdDefault so the title picks up the new gHotel_ObjekatID; for example an
    ''' ID of 3 gives a title ending in " (Front Desk:3)".
    ''' </summary>
    Private Sub Resursi()
        Me.Text = myTitle
        lblTIP.Text = MyTip
        xTP1.Text = LR(281)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        col_ID.Caption = LR(181)
        col_NAZIV.Caption = LR(336)
        col_NAZIV2.Caption = "Restoranske Sobe od"
        col_Aktivno.Caption = LR(1920)
        col_KONTO.Caption = LR(1040) & "(Front Desk)"
        col_KONTOMINI.Caption = LR(1040) & "(Minibar/Extra)"
        ceAktivno.Text = LR(1920)
        col_Start.Caption = LR(1277)
        col_END.Caption = LR(1278)
        col_Povezana.Caption = LR(2819)
        ceBezZurnal.Text = LR(3136)
        colBezZurnal.Caption = LR(3136)
        lblID.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblNaziv2.Text = "Restoranske Sobe od"
        lblKonto.Text = LR(1040) & " (Front Desk)"
        lblKontoMini.Text = LR(1040) & " (Minibar/Extra)"
        lblStart.Text = LR(1277)
        lblEnd.Text = LR(1278)
        cmdDefault.Text = LR(1735)
        colSKL_ID.Caption = LR(181)
        colSKL_NAZIV.Caption = LR(1040)
        GVSklad.ViewCaption = LR(2819)

        lbnObjekatID.Text = ""
        If NullToPrazno(gHotel_ObjekatID) = "" Then
            lbnObjekatID.Text = "Front Desk:n/a"
        Else
            lbnObjekatID.Text = "Front Desk:" & gHotel_ObjekatID
        End If

        Me.Text = myTitle & " (" & lbnObjekatID.Text & ")"

    End Sub
    Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub
    Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    ''' <summary>
    ''' In edit mode this button saves and leaves edit mode on success; in list mode it prints.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        If isLockedWindow = True Then
            Call Snimi()
        Else
            Printaj()
        End If
    End Sub

    ''' <summary>
    ''' In edit mode this cancels the edit and returns to the list without saving; in list mode it
    ''' closes the form.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves while staying in edit mode, and only when the save succeeds applies this ID through
    ''' SetHotelDefaults and refreshes the captions.
    ''' </summary>
    Private Sub cmdDefault_Click(sender As System.Object, e As System.EventArgs) Handles cmdDefault.Click
        If Not txtID.Text = "" Then
            If Snimi(True) Then
                SetHotelDefaults(txtID.Text)
                Resursi()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The grid is bound to a view over dsMain.Tables(0), so Brisi and Snimi change that table
    ''' directly and the view and grid follow without reloading.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim myObjekti As New classObjekti
        dsMain = myObjekti.PopulateGrid("")
        dvManager = New DataViewManager(dsMain)
        dvMain = dvManager.CreateDataView(dsMain.Tables(0))
        dvMain.RowFilter = myFilter
        GControl.DataSource = dvMain
        myObjekti.Dispose()
        ButtonsEnabled()
    End Sub
    Private Sub PopulateCBOKonta()
        ' Both account lookups share one source with DM shown and VM stored; Snimi compares the
        ' chosen VM values against warehouse SKL_ID values.
        cboKonto.Properties.DataSource = classKonta.PopulateGeneric(2)
        cboKonto.Properties.DisplayMember = "DM"
        cboKonto.Properties.ValueMember = "VM"
        Dim col2 As New LookUpColumnInfo("DM", "DM", 160)
        cboKonto.Properties.Columns.Add(col2)
    End Sub
    Private Sub PopulateCBOKontaMini()
        cboKontoMini.Properties.DataSource = classKonta.PopulateGeneric(2)
        cboKontoMini.Properties.DisplayMember = "DM"
        cboKontoMini.Properties.ValueMember = "VM"
        Dim col3 As New LookUpColumnInfo("DM", "DM", 160)
        cboKontoMini.Properties.Columns.Add(col3)
    End Sub
    ''' <summary>
    ''' Rebinds the warehouse grid on every call but creates the check-mark column only the first
    ''' time.
    ''' </summary>
    Private Sub PopulateSklad(Optional saGrupama As Boolean = True)
        GCSklad.DataSource = classSklad.PopulateGridSklad(False, 2)
        If dodaoSelektSkladista = False Then
            selektSklad = New GridCheckMarkSelection(GVSklad, False)
            selektSklad.CheckMarkColumn.VisibleIndex = 0
            selektSklad.CheckMarkColumn.Width = 30
            selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektSkladista = True
        End If
    End Sub
    Private Sub GView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : Izmjeni()
            Case Keys.Delete : Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Opens the editor only for a left double click on a data row; negative row handles belong
        ' to group or filter rows.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Edit mode moves the tab control to (12,95), shows it instead of the grid, hides New, Edit,
    ''' Delete and the options combo, and relabels Print and Exit; leaving it restores the list but
    ''' leaves Print's Enabled state to ButtonsEnabled.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz = True Then
            isLockedWindow = True
            lblTIP.Text = myTip2
            xTC.Location = New Point(12, 95)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            cboOpcije.Visible = False
        Else
            isLockedWindow = False
            lblTIP.Text = myTip
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            cboOpcije.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Resets the editor to defaults: active checked, times 12:00 and 11:00, both accounts empty
    ''' and every warehouse check mark cleared by row index.
    ''' </summary>
    Private Sub ClearFields()
        txtID.Text = ""
        txtNaziv.Text = ""
        txtNaziv2.Text = ""
        cboKonto.EditValue = Nothing
        cboKontoMini.EditValue = Nothing
        ceAktivno.Checked = True
        ceBezZurnal.Checked = False
        teStart.EditValue = "12:00"
        teEnd.EditValue = "11:00"
        ' Casts the warehouse grid's data source to a DataView, so it depends on PopulateGridSklad
        ' returning one.
        For tt As Integer = 0 To CType(GCSklad.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(tt, False)
        Next
    End Sub
    ''' <summary>
    ''' A new record has an editable ID and no Default button; isNew tells Snimi to append a row,
    ''' and myRowIndex 0 is the row Snimi selects afterwards.
    ''' </summary>
    Private Sub Novi()
        If btnNovi.Enabled Then
            LockBasicWindow(True)
            ClearFields()
            cmdDefault.Visible = False
            txtID.Enabled = True
            txtID.Select()
            txtID.Focus()
            isNew = True
            myRowIndex = 0
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then Exit Sub
        ' Clearing first means empty account or time cells below keep the defaults instead of the
        ' previous record's values.
        Call ClearFields()
        LockBasicWindow(True)
        Dim myValue As String
        Dim ii, jj As Integer
        ii = 0 : jj = 0
        myValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_ID)
        txtID.Text = myValue
        txtNaziv.Text = GView.GetRowCellValue(GView.FocusedRowHandle, col_NAZIV)
        txtNaziv2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_NAZIV2))
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_KONTO)) <> "" Then cboKonto.EditValue = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_KONTO))
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_KONTOMINI)) <> "" Then cboKontoMini.EditValue = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_KONTOMINI))
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_Start)) <> "" Then teStart.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_Start)
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_END)) <> "" Then teEnd.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_END)
        If CBool(GView.GetFocusedRowCellValue(col_Aktivno)) = False Then
            ceAktivno.Checked = False
        Else
            ceAktivno.Checked = True
        End If
        If CBool(GView.GetFocusedRowCellValue(colBezZurnal)) = False Then
            ceBezZurnal.Checked = False
        Else
            ceBezZurnal.Checked = True
        End If
        ' The linked-warehouse cell holds comma-separated IDs; "4,7" checks the warehouse rows
        ' whose SKL_ID is 4 or 7, comparing as text.
        Dim polje As String() = NullToPrazno(GView.GetFocusedRowCellValue(col_Povezana)).Split(",")

        For ii = 0 To CType(GCSklad.DataSource, DataView).ToTable.Rows.Count - 1
            For jj = 0 To polje.Length - 1
                If polje(jj).ToString = CType(GCSklad.DataSource, DataView).ToTable.Rows(ii).Item("SKL_ID").ToString Then
                    selektSklad.SelectRow(ii, True)
                End If
            Next
        Next
        ' Remembered so Snimi writes back into this same grid row; the ID field is locked because
        ' it identifies the record.
        myRowIndex = GView.FocusedRowHandle
        txtID.Enabled = False
        cmdDefault.Visible = True
        txtNaziv.Select()
        txtNaziv.Focus()
        isNew = False
    End Sub

    ''' <summary>
    ''' Builds a three-part page header and footer and shows a ribbon preview through
    ''' PrintableComponentLink1.
    ''' </summary>
    Private Sub Printaj()
        Dim Header1, Header2, header3, footer1, footer2, footer3 As String
        Header1 = "Line.System - " & GetFirma.FirmaIme
        Header2 = LR(148) & " - " & LR(292)
        header3 = ""
        footer1 = My.Application.Info.Copyright
        footer2 = "[Page # of Pages #]"
        footer3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The last footer part is the user's first name and surname initial, with the current date
        ' and time appended when the company setting asks for dates on documents.
        If GetFirma.DatumNaDokumentima = True Then
            footer3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            footer3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        ' Header and footer are cleared before adding so repeated prints do not accumulate
        ' entries.
        Dim ph As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ph.Header.Content.Clear()
        ph.Footer.Content.Clear()
        ph.Header.Content.AddRange(New String() {Header1, Header2, header3})
        ph.Footer.Content.AddRange(New String() {footer1, footer2, footer3})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub
    ''' <summary>
    ''' classObjekti.Brisi returns an empty string on success; only then is the row removed from the
    ''' in-memory table and the selection moved.
    ''' </summary>
    Private Sub Brisi()
        If Not btnBrisi.Enabled Then Exit Sub
        Dim myObjekti As New classObjekti
        Dim vrati As String
        vrati = GView.GetRowCellValue(GView.FocusedRowHandle, col_ID).ToString
        myRowIndex = 0
        ' An empty ID skips the classObjekti call and jumps straight to disposal with myRowIndex
        ' at 0.
        If vrati = "" Then GoTo CloseIt
        myRowIndex = GView.FocusedRowHandle
        myObjekti.OBJ_ID = vrati
        myObjekti.OBJ_NAZIV = GView.GetRowCellValue(GView.FocusedRowHandle, col_NAZIV)
        vrati = ""
        vrati = myObjekti.Brisi
CloseIt:
        myObjekti.Dispose()
        If vrati = "" Then
            ' Removing from the underlying table also removes the row from dvMain and the grid.
            dsMain.Tables(0).Rows.Remove(GView.GetDataRow(myRowIndex))
            ' Selects the row above the deleted one; deleting row 3 selects row 2, while deleting
            ' row 0 selects nothing.
            If myRowIndex > 0 And dvMain.Count > 0 Then GView.SelectRow(myRowIndex - 1)
            ButtonsEnabled()
        End If
    End Sub
    ''' <summary>
    ''' Builds the options list in memory; IDs 0 to 3 map to save layout, delete layout, column
    ''' chooser and clear filter in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim dr As DataRow = dt.NewRow
        dr("ID") = 0 : dr("Naziv") = LR(61) : dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("ID") = 1 : dr("Naziv") = LR(62) : dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("ID") = 2 : dr("Naziv") = LR(138) : dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("ID") = 3 : dr("Naziv") = LR(161) : dt.Rows.Add(dr)
        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim col2 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col2)
    End Sub
    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim myVal As Object = cboOpcije.EditValue
        If myVal Is Nothing Then Exit Sub
        Select Case myVal.ToString
            Case "0" : SaveUserSettings()
            Case "1" : DeleteUserSettings()
            ' Opens the column chooser at the grid's right edge.
            Case "2" : GView.ColumnsCustomization(New Point(GControl.Width, GControl.Top + Me.Top))
            Case "3" : myFilter = "" : dvMain.RowFilter = myFilter : ButtonsEnabled()
        End Select
        ' Resetting to Nothing lets the same option be picked again; the event this raises stops
        ' at the Nothing check.
        cboOpcije.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Does nothing unless the layout file exists; window settings are looked up by
    ''' "UserID|FormName|Setting" keys, and any failure reading them is swallowed, leaving the
    ''' default size and position.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Exists(putDoXML) Then
            ' Forces the grid to build its columns before the saved layout is applied to them.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the stored
                ' Location takes effect.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").value2))
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Saves the grid layout and three window settings under the same keys LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)
        Dim myVar As classUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myVar.SettingName = "Size" : myVar.Value1 = Me.ClientSize.Width : myVar.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(myVar, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        myVar = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myVar.SettingName = "Location" : myVar.Value1 = Me.Location.X : myVar.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(myVar, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        myVar = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myVar.SettingName = "StartUp" : myVar.Value1 = 0 : myVar.Value2 = 0
        GetUser.UserSettings.Save(myVar, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' Removes the saved layout and closes the form, so the next opening uses the designer layout;
    ''' does nothing when no file exists.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As System.EventArgs) Handles txtNaziv2.GotFocus, txtNaziv.GotFocus, txtID.GotFocus, teStart.GotFocus, teEnd.GotFocus, cboKonto.GotFocus
        ' Calls SelectAll late-bound on whichever editor got focus, so typing replaces its whole
        ' value.
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Returns True only after classObjekti saves and the grid row is updated; with BezIzlaza the
    ''' form stays in edit mode.
    ''' </summary>
    Private Function Snimi(Optional BezIzlaza As Boolean = False) As Boolean
        Dim myObjekti As New classObjekti
        Dim vratiError As String
        Dim myRow As DataRow

        Dim IzabranoSkladista, PovezanoSkladiste, LinijeGreske As String
        IzabranoSkladista = ""
        PovezanoSkladiste = ""
        LinijeGreske = ""
        Dim sMsg2 As Control = Nothing

        ' sMsg2 keeps the first empty required field for focusing; the message gets one header
        ' line, then one line per missing field.
        If txtID.Text = "" Then
            LinijeGreske = LR(176) & vbCrLf
            LinijeGreske = LinijeGreske & " - " & lblID.Text & vbCrLf
            sMsg2 = txtID
        End If

        If txtNaziv.Text = "" Then
            If LinijeGreske = "" Then
                LinijeGreske = LR(176) & vbCrLf
                sMsg2 = txtNaziv
            End If
            LinijeGreske = LinijeGreske & " - " & lblNaziv.Text & vbCrLf
        End If

        ' Joins each checked warehouse's SKL_ID into a list, so checking 4 and 7 gives "4,7", and
        ' collects any checked warehouse equal to a chosen Front Desk or Minibar account.
        For ii As Integer = 0 To GVSklad.RowCount - 1
            myRow = GVSklad.GetDataRow(ii)
            Dim obj As Object = GVSklad.GetRowCellValue(ii, "CheckMarkSelection")
            If Not obj Is Nothing AndAlso CBool(obj) Then
                If IzabranoSkladista = "" Then
                    IzabranoSkladista = myRow("SKL_ID")
                Else
                    IzabranoSkladista = IzabranoSkladista & "," & myRow("SKL_ID")
                End If
                If Not cboKonto.Text = "" Then
                    If cboKonto.EditValue = myRow("SKL_ID") Then
                        If PovezanoSkladiste = "" Then
                            PovezanoSkladiste = myRow("SKL_ID")
                        Else
                            PovezanoSkladiste = PovezanoSkladiste & "," & myRow("SKL_ID")
                        End If
                    End If
                End If
                If Not cboKontoMini.Text = "" Then
                    If cboKontoMini.EditValue = myRow("SKL_ID") Then
                        If PovezanoSkladiste = "" Then
                            PovezanoSkladiste = myRow("SKL_ID")
                        Else
                            PovezanoSkladiste = PovezanoSkladiste & "," & myRow("SKL_ID")
                        End If
                    End If
                End If
            End If
        Next

        ' The account conflict is reported before any missing-field message.
        If Not PovezanoSkladiste = "" Then
            WarningMessage("Povezane maloprodaju ne mogu biti Front Desk ili Minibar/Extra skladište: " & PovezanoSkladiste)
            myObjekti.Dispose()
            Return False
        End If

        If Not LinijeGreske = "" Then
            WarningMessage(LinijeGreske & vbCrLf & LR(352))
            sMsg2.Focus()
            myObjekti.Dispose()
            Return False
        End If

        ' The ID must be numeric and is then normalised through CInt, so "007" is saved as "7".
        If Not IsNumeric(txtID.Text) Then
            MsgBox(lblID.Text & " mora biti broj!")
            txtID.Focus()
            myObjekti.Dispose()
            Return False
        End If
        txtID.Text = CInt(txtID.Text)

        ' An empty or non-numeric value becomes "800"; a numeric one is normalised through CInt
        ' like the ID.
        If txtNaziv2.Text = "" Then
            txtNaziv2.Text = "800"
        Else
            If Not IsNumeric(txtNaziv2.Text) Then
                txtNaziv2.Text = "800"
            End If
            txtNaziv2.Text = CInt(txtNaziv2.Text)
        End If
        myObjekti.OBJ_ID = txtID.Text
        myObjekti.OBJ_NAZIV = txtNaziv.Text
        myObjekti.OBJ_NAZIV2 = txtNaziv2.Text
        myObjekti.OBJ_Aktivno = ceAktivno.Checked
        myObjekti.OBJ_KONTO = cboKonto.EditValue
        myObjekti.OBJ_KONTOMINI = cboKontoMini.EditValue
        myObjekti.OBJ_START = teStart.Text
        myObjekti.OBJ_END = teEnd.Text
        myObjekti.OBJ_POVEZANA = IzabranoSkladista
        myObjekti.OBJ_BezZurnal = ceBezZurnal.Checked

        vratiError = ""
        ' Returns error text, empty meaning success; on failure focus goes to the ID for new
        ' records and to the name for edits.
        vratiError = myObjekti.Snimi(isNew, txtID.Text, txtNaziv.Text, txtNaziv2.Text, ceAktivno.Checked, cboKonto.EditValue, cboKontoMini.EditValue, teStart.Text, teEnd.Text, IzabranoSkladista, ceBezZurnal.Checked)
        If Not vratiError = "" Then
            WarningMessage(vratiError)
            If isNew = True Then
                txtID.SelectAll() : txtID.Focus()
            Else
                txtNaziv.SelectAll() : txtNaziv.Focus()
            End If
            myObjekti.Dispose()
            Return False
        End If
        myObjekti.Dispose()

        ' Mirrors the saved values into dsMain: a new DataRow for new records, otherwise the row
        ' remembered by Izmjeni.
        If isNew Then
            myRow = dsMain.Tables(0).NewRow
        Else
            myRow = GView.GetDataRow(myRowIndex)
        End If

        myRow("OBJ_ID") = txtID.Text
        myRow("OBJ_NAZIV") = txtNaziv.Text
        myRow("OBJ_NAZIV2") = txtNaziv2.Text
        myRow("OBJ_Aktivno") = ceAktivno.Checked
        myRow("OBJ_SKLADISTE") = cboKonto.EditValue
        ' The Front Desk account is stored as is, while the Minibar account passes through
        ' NullToNula.
        myRow("OBJ_SKLADISTEMINI") = NullToNula(cboKontoMini.EditValue)
        myRow("OBJ_START") = teStart.Text
        myRow("OBJ_END") = teEnd.Text
        myRow("OBJ_POVEZANA") = IzabranoSkladista
        myRow("OBJ_BEZZURNAL") = ceBezZurnal.Checked

        If isNew Then
            dsMain.Tables(0).Rows.Add(myRow)
        End If

        ' For new records myRowIndex is 0, so the first grid row is the one selected.
        GControl.RefreshDataSource()
        GView.SelectRow(myRowIndex)
        GetHotelDefaults(txtID.Text)
        ' With BezIzlaza set, as from cmdDefault, the editor stays open and the buttons keep their
        ' edit-mode roles.
        If Not BezIzlaza Then
            LockBasicWindow(False)
            ButtonsEnabled()
        End If
        Sviraj("STAVKA")
        Return True
    End Function

End Class
