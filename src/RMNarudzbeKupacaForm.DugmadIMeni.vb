' Handles the user actions on a customer-order form with a header grid (GVZag over GCZag) and an
' item grid (GVSta over GCSta). Keys, double-clicks and right-clicks on the grids go to the header
' and item edit helpers and to a column-header menu. A context menu attaches, opens or deletes a
' document for the focused header row, keeping the path column colRMZ_DDC and the icon column
' colDOCFLAG in step. Grid layouts and window geometry are saved and restored per user under keys
' of the form "UserID|FormName|Setting". The item save buttons write the edited item object clSta
' into dtSta and then continue or end editing.
Imports LineWin
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GVSta_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GVSta.KeyDown
        ' Enter opens the focused item for editing and Delete removes it; any other key is ignored
        ' and passes on to the grid.
        Select Case e.KeyCode
            Case Keys.Enter : IzmjeniStavku(True)
            Case Keys.Delete : BrisiStavku()
            Case Else
        End Select
    End Sub

    Private Sub GCSta_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCSta.DoubleClick
        Dim info As GridHitInfo
        ' The mouse position is converted to grid-control coordinates so the hit test finds the
        ' row under the cursor at the moment of the double-click.
        info = Me.GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        ' Negative row handles are group or special rows with no data row, so only real data rows
        ' open the item editor.
        If info.RowHandle >= 0 AndAlso GVSta.GetDataRow(info.RowHandle) IsNot Nothing Then IzmjeniStavku(True)
    End Sub

    Private Sub GCZag_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCZag.DoubleClick
        Dim info As GridHitInfo
        info = Me.GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If info.RowHandle >= 0 AndAlso GVZag.GetDataRow(info.RowHandle) IsNot Nothing Then IzmjeniZaglavlje()
    End Sub

    Private Sub GVZag_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GVZag.MouseDown
        ' Only a right-click that lands on a column header shows the custom menu; other
        ' right-clicks reach the helper, which ignores them.
        If (e.Button = MouseButtons.Right) Then gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
    End Sub

    Private Sub GVSta_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GVSta.MouseDown
        If (e.Button = MouseButtons.Right) Then gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
    End Sub

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' Any hit other than a column header is ignored, so the grid's default behaviour stays in
        ' effect for cells and rows.
        If (hi.HitTest = GridHitTest.Column) Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' Same as the header version, but the menu is bound to the item grid so its commands act
        ' on GVSta's columns.
        If (hi.HitTest = GridHitTest.Column) Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub

    Private Sub PopulateComboBoxova()
        ' BeginInvoke on the delegate runs the combo loading on a thread-pool thread, so the form
        ' can keep loading; HandleCallBackComboi is called when it finishes.
        Dim ComboDelegat As New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
        ComboDelegat.BeginInvoke(New AsyncCallback(AddressOf HandleCallBackComboi), ComboDelegat)
    End Sub

    Private Sub PopulateInicijalnoSviCombo()
        'veliki dio comboa inicijalno ucitati stvarima malo prije nego sto forma bude puna ucitana

        PopulateCboNacinPlacanja()
        PopulateCboStatusi()

    End Sub

    ''' <summary>
    ''' EndInvoke must be called to collect the worker's result, and it rethrows any exception
    ''' raised while loading the combos.
    ''' </summary>
    Private Sub HandleCallBackComboi(ByVal rezult As IAsyncResult)
        Try
            CType(rezult.AsyncState, ComboDelegat).EndInvoke(rezult)
        Catch ex As Exception
            ' The warning is sent to the UI thread through the form's BeginInvoke; if the form has
            ' no window handle yet or anymore, the error is dropped without a message.
            If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() WarningMessage(ex.Message)))
        End Try
    End Sub

#Region "  context meni rad s dokumentima  "

    Private Sub cm_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles cm.Opening
        ' The focused header's document path decides the menu: with no document, only attach and
        ' attach-from-template are enabled; with one, only view and delete are enabled.
        If NullToPrazno(GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_newTemp.Enabled = True
            cm_brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_newTemp.Enabled = False
            cm_brisi.Enabled = True
        End If
    End Sub

    Private Sub cm_view_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_view.Click
        Dim views As ColumnView = CType(Me.GCZag.FocusedView, ColumnView)
        Dim Putanja As String
        Putanja = CStr(views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DDC))
        ' A blank path means no document is attached, so nothing is opened.
        If Not String.IsNullOrWhiteSpace(Putanja) Then
            classDocumentManager.Open(Putanja)
        End If
    End Sub

    Private Sub cm_new_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_new.Click
        Dim views As ColumnView = CType(Me.GCZag.FocusedView, ColumnView)
        Dim ID As Integer = CInt(views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_ID))
        Dim Putanja As String = String.Empty
        Dim NoviOpis As String = String.Empty
        ' A zero header ID means the row has no usable ID, so no document is attached.
        If ID <> 0 Then
            ' The description shown in the document manager is a localized label followed by the
            ' document number and, in parentheses, its date.
            NoviOpis = CStr(LR(381) & ": " & views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DOK) & " (" & views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DATDOK) & ")")

            Putanja = classDocumentManager.Browse(2, ID, NoviOpis)
            ' A blank result or one starting with "ERROR:" leaves the row unchanged.
            If Not String.IsNullOrWhiteSpace(Putanja) AndAlso Not Putanja.StartsWith("ERROR:") Then

                ' The result may carry extra parts after "|"; only the first part is used, both to
                ' pick the icon flag and as the stored path.
                Dim delovi() As String = Putanja.Split("|"c)
                ' The extension is matched in lower case, so ".PDF" counts as ".pdf"; ".jpeg" gets
                ' the generic flag 5. This mapping is repeated in UploadIztempCallback, and both must stay the
                ' same.
                Select Case LCase(System.IO.Path.GetExtension(delovi(0).ToString))
                    Case ".doc", ".docx" : views.SetFocusedRowCellValue(colDOCFLAG, 6)
                    Case ".xls", ".xlsx" : views.SetFocusedRowCellValue(colDOCFLAG, 2)
                    Case ".pdf" : views.SetFocusedRowCellValue(colDOCFLAG, 4)
                    Case ".jpg", ".png" : views.SetFocusedRowCellValue(colDOCFLAG, 3)
                    Case ".zip", ".rar" : views.SetFocusedRowCellValue(colDOCFLAG, 7)
                    Case Else : views.SetFocusedRowCellValue(colDOCFLAG, 5)
                End Select
                ' The path is written after the flag, so cm_Opening sees a non-empty path and
                ' switches the menu to view and delete.
                views.SetFocusedRowCellValue(Me.colRMZ_DDC, delovi(0).ToString)
            End If


        End If
    End Sub

    Private Sub cm_newTemp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_newTemp.Click
        Dim views As ColumnView = CType(GCZag.FocusedView, ColumnView)
        Dim ID As Integer = CInt(views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_ID))
        Dim NoviOpis As String = ""
        ' The description names the order kind; for any document kind other than these two it
        ' stays empty.
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.NarudzbeOdKupacaVel
                NoviOpis = CStr("D: " & views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DOK) & " " & views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DATDOK) & " (" & VrstaDokumentaRes.NarudzbeOdKupacaVel & ")")
            Case VrsteDokumenata.NarudzbeOdKupacaMal
                NoviOpis = CStr("D: " & views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DOK) & " " & views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DATDOK) & " (" & VrstaDokumentaRes.NarudzbeOdKupacaMal & ")")

        End Select
        Dim Putanja As String = String.Empty
        If ID <> 0 Then
            SetHourGlass(True)
            ' The upload form is modal and disposed by Using when it closes; it reports a new
            ' document through UploadIztempCallback rather than by a return value.
            Using f As New DocManUploadTempForm
            f.NoviOpis = NoviOpis
            f.Vrsta = 2
            f.DocID = ID
            ' The form calls this delegate with the header ID as text and the new document path.
            f.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            f.ShowDialog()
            End Using
        End If
    End Sub

    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        ' The header row is found by ID and not by focus. CInt needs zaID to be numeric, and a
        ' negative result means the ID is not in the grid.
        Dim rowIndex As Integer = GVZag.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim ext As String = System.IO.Path.GetExtension(NoviDoc)
        ' When the ID is not found, neither the flag nor the path is written.
        If rowIndex >= 0 Then

            ' Same extension-to-flag mapping as cm_new_Click, e.g. "offer.DOCX" lowercases to
            ' ".docx" and sets flag 6.
            Select Case LCase(ext)
                Case ".doc", ".docx" : GVZag.SetRowCellValue(rowIndex, colDOCFLAG, 6)
                Case ".xls", ".xlsx" : GVZag.SetRowCellValue(rowIndex, colDOCFLAG, 2)
                Case ".pdf" : GVZag.SetRowCellValue(rowIndex, colDOCFLAG, 4)
                Case ".jpg", ".png" : GVZag.SetRowCellValue(rowIndex, colDOCFLAG, 3)
                Case ".zip", ".rar" : GVZag.SetRowCellValue(rowIndex, colDOCFLAG, 7)
                Case Else : GVZag.SetRowCellValue(rowIndex, colDOCFLAG, 5)
            End Select
            GVZag.SetRowCellValue(rowIndex, Me.colRMZ_DDC, NoviDoc)

        End If

    End Sub

    Private Sub cm_brisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_brisi.Click
        Dim views As ColumnView = CType(Me.GCZag.FocusedView, ColumnView)
        Dim Putanja As String = CStr(views.GetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DDC))
        If Not String.IsNullOrWhiteSpace(Putanja) Then
            ' The stored path is split at its first "/": "dir1/sub/a.pdf" gives directory "dir1"
            ' and file "sub/a.pdf".
            Dim poz As Integer = Putanja.IndexOf("/")
            Dim dir As String = Putanja.Substring(0, poz)
            Dim fajl As String = Putanja.Substring(poz + 1)
            Putanja = String.Empty
            Putanja = classDocumentManager.DeleteDocument(dir, fajl)
            ' An empty result from DeleteDocument counts as success; any other text leaves the
            ' path and flag as they were.
            If String.IsNullOrWhiteSpace(Putanja) Then
                ' Clearing the path and resetting the flag to 0 makes cm_Opening offer attaching a
                ' new document again.
                views.SetRowCellValue(views.FocusedRowHandle, Me.colRMZ_DDC, String.Empty)
                views.SetRowCellValue(views.FocusedRowHandle, Me.colDOCFLAG, 0)
            End If
        End If
    End Sub

    Private Sub cm_kopiranje_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


#End Region

#Region "  rad sa postavkama  "

    Private Sub LoadUserSettings()
        ' Nothing is restored unless the header layout file exists, and the item layout and the
        ' window settings are also skipped in that case.
        If System.IO.File.Exists((putDoXMLFaz)) Then

            ' ForceInitialize makes the grid create its columns before the saved layout is applied
            ' to them.
            Me.GCZag.ForceInitialize()

            GVZag.RestoreLayoutFromXml((putDoXMLFaz))

            ' Each setting is read by the same key format that SaveUserSettings writes. A missing
            ' or unparsable entry jumps to the catch, so settings applied before it stay in place
            ' and the later ones are skipped.
            Try
                Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1), FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2, Integer))
                Me.Location = New System.Drawing.Point(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2, Integer))
                Me.SCC.SplitterPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition").Value1, Integer)
                brziUnosStavki = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "BrziUnos").Value1, Boolean)
                bckBrziUnos.Checked = brziUnosStavki
            Catch e As Exception
                ' Quick item entry falls back to off whenever any setting could not be read.
                brziUnosStavki = False
            End Try
            If System.IO.File.Exists((putDoXMLFas)) Then
                Me.GCSta.ForceInitialize()

                GVSta.RestoreLayoutFromXml((putDoXMLFas))
            End If

        End If


    End Sub

    Private Sub SaveUserSettings()
        Dim set1 As classUserSettings
        ' Filters are cleared before saving so the stored layouts carry no filter and the grids
        ' open unfiltered next time.
        Me.GVZag.ClearColumnsFilter()
        Me.GVSta.ClearColumnsFilter()
        Me.GVZag.SaveLayoutToXml(putDoXMLFaz)
        Me.GVSta.SaveLayoutToXml(putDoXMLFas)

        set1 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        set1.SettingName = "Size"
        set1.Value1 = CStr(Me.ClientSize.Width)
        set1.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(set1, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        set1 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        set1.SettingName = "Location"
        set1.Value1 = CStr(Me.Location.X)
        set1.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(set1, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        set1 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        ' StartUp is always stored as 0, which LoadUserSettings casts to FormStartPosition.Manual,
        ' so the saved Location is honoured.
        set1.SettingName = "StartUp"
        set1.Value1 = CStr(0)
        set1.Value2 = CStr(0)
        GetUser.UserSettings.Save(set1, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

        set1 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        set1.SettingName = "SplitterPosition"
        set1.Value1 = CStr(SCC.SplitterPosition)
        ' Value2 is written as "0" for single-value settings so every entry has both values
        ' filled.
        set1.Value2 = CStr(0)
        GetUser.UserSettings.Save(set1, GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition")

        set1 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        set1.SettingName = "BrziUnos"
        set1.Value1 = brziUnosStavki.ToString
        set1.Value2 = CStr(0)
        GetUser.UserSettings.Save(set1, GetUser.UserID & "|" & Me.Name.ToString & "|" & "BrziUnos")

    End Sub

    ''' <summary>
    ''' Removing both layout files makes the grids open with their designer layout next time; the
    ''' form is closed right after.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXMLFaz) Then
            System.IO.File.Delete(putDoXMLFaz)
        End If
        If System.IO.File.Exists(putDoXMLFas) Then
            System.IO.File.Delete(putDoXMLFas)
        End If

        Me.Close()

    End Sub

#End Region

#Region "   Stavke  "
    Private Sub btnSnimiSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimiSta.Click
        ' SnimiStavku reports success; on failure nothing below runs and the item stays in edit
        ' mode.
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then

                    ' When dtSta has no schema yet, it is cloned from the cached tblRMSta table so
                    ' the new row gets the expected columns.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone

                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                ' The new row is found by its ID staid and focused, since its position depends on
                ' the grid's sorting.
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                clSta.Dispose()
                ' After a new item is saved, another new item is opened right away for continuous
                ' entry.
                NovaStavka(False)
            Else
                ' An edited item is written back into the row at myFasRowIndex, the row that was
                ' opened for editing.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                Dim OldFocusedRowHandle As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                ' If MoveNext did not move focus, the last row was saved and editing ends;
                ' otherwise the next row opens, e.g. saving row 3 of 5 opens row 4.
                If OldFocusedRowHandle = GVSta.FocusedRowHandle Then
                    clSta.Dispose()
                    LockBasicWindow(0)
                    SwitchControls(False)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    IzmjeniStavku(False)
                End If

            End If
            ButtonsEnabled()
        End If

    End Sub

    Private Sub btnSnimiStaZatvori_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        ' Same save as btnSnimiSta_Click, but editing always ends afterwards instead of moving to
        ' a new or next item.
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then

                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone

                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                ' The new row is selected, not focused, so the focused row stays where it was.
                GVSta.SelectRow(myFasRowIndex)
            Else

                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
            End If

            ButtonsEnabled()
            ' The item editors are cleared before clSta is disposed and the main window is
            ' unlocked.
            ClearStavke()
            SwitchControls(False)
            clSta.Dispose()
            LockBasicWindow(0)
        End If
    End Sub


    Private Sub btnOtkaziSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOtkaziSta.Click
        ' Cancelling drops the edits without writing them to dtSta, then ends editing in the same
        ' way as a save.
        ClearStavke()
        clSta.Dispose()

        SwitchControls(False)
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub


#End Region

#Region "  Zaglavlja  "
    Private Sub btnNovoZaglavlje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
        Return

    End Sub

    Private Sub btnNovoZagWizard_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovoZagWizard.ItemClick
        ' The wizard opens as a non-modal child of the same MDI parent, using this form's document
        ' and warehouse kinds.
        Dim rmnw As RMNarudzbeKupacaWizard = New RMNarudzbeKupacaWizard
        rmnw.MdiParent = Me.MdiParent
        rmnw.vrstaDokumenta = _vrstaDokumenta
        rmnw.vrstaSkladista = _vrstaSkladista
        rmnw.SamoCallback = New RefreshDelegat(AddressOf RefreshZaglavljaNakonWizardaNarudzbi)
        rmnw.Show()
    End Sub

    Private Sub RefreshZaglavljaNakonWizardaNarudzbi()
        ' Headers are reloaded after the wizard only when an account is set in _Konto.
        If _Konto <> 0 Then PopulateGridZaglavljaSinhrono()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
        Return
    End Sub

    Private Sub btnNovaStavka_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)

    End Sub

    Private Sub btnIzmjeniStavku_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub
#End Region

#Region " exit i print "
    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Printaj(False, "0")
    End Sub

    Private Sub btnPopupPrint_Barkod_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPopupPrint_Barkod.ItemClick
        Printaj(False, "3")
    End Sub

    Private Sub btn_Ugovori_Template_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_Ugovori_Template.ItemClick
        If GVZag.RowCount <> 0 AndAlso GVZag.FocusedRowHandle >= 0 Then

            Dim ZagID As Integer = 0
            ' The number of selected header rows decides which IDs go to the template form.
            Dim rh As Integer = GVZag.SelectedRowsCount
            Dim tempString As String = ""
            If rh = 0 Then
                ' With no selected row, a warning is shown and no template form opens.
                WarningMessage(LR(175))
                Return
            ElseIf rh > 1 Then
                ' Several selected rows are joined as a comma list of IDs, e.g. IDs 12 and 15 give
                ' "12,15".
                For Each rowHandle As Integer In GVZag.GetSelectedRows
                    rh = rowHandle
                    ZagID = CInt(GVZag.GetRowCellValue(rh, colRMZ_ID))
                    If String.IsNullOrWhiteSpace(tempString) Then
                        tempString = ZagID.ToString
                    Else
                        tempString = tempString & "," & ZagID.ToString
                    End If

                Next
            Else
                ' With one selected row, the ID is taken from the focused row.
                ZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                tempString = ZagID.ToString
            End If

            ' The template form is non-modal and owned by this form; it receives the print type 5
            ' and the ID list.
            Dim MedjuIzbor As New UgovoriTempleMedju
            MedjuIzbor.Owner = Me
            MedjuIzbor.myPrint_Tip = 5
            MedjuIzbor.myPrint_Zags = tempString
            MedjuIzbor.Show()
            MedjuIzbor.BringToFront()


        End If
    End Sub

#End Region

    Private Sub btnNalogSkladistu_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogSkladistu.ItemClick

        PrintajPrateceDokumente(1)
    End Sub

    Private Sub btnNalogSkladistu2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogSkladistu2.ItemClick
        PrintajPrateceDokumente(2)
    End Sub

    Private Sub btnServisi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnServisi.Click

    End Sub

    Private Sub btnDodavanjeViseStavki_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDodavanjeViseStavki.ItemClick
        ' The two excluded handle values mean there is no usable focused header; any other handle
        ' passes this check.
        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then

            ' The multi-item form gets the header ID, a sender name, a refresh callback, the
            ' warehouse kind as a byte and the account.
            Dim dvs As FaktureDodavanjeViseStavki = New FaktureDodavanjeViseStavki With {
                .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myPosiljalac = "NarudzbeKupaca", .myCallBack = New RefreshDelegat(AddressOf DodavanjeViseStavkiCallBack), .myVS = CByte(_vrstaSkladista), .mySklad = _Konto, .Owner = Me
            }
            dvs.Show()
        End If
    End Sub
End Class
