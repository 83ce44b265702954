' Event handlers for a master-detail form: a tree list (TLV) selects which headers appear in
' GVZag, and the focused header decides which items GVSta shows. The shared isLoading flag keeps
' these handlers from triggering one another while data is being reloaded. Editing flows through
' Snimi/Otkazi buttons, which save or drop the edited object (clZag or clSta), update the
' in-memory table dtSta and then unlock the window. Grid layouts are saved as two XML files, and
' form size, location and splitter are saved as per-user settings keyed "UserID|FormName|Setting".
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.IO
Imports DevExpress.XtraBars

Partial Public Class ReversiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "EventHandlers"

    ''' <summary>
    ''' Reloads the item grid for header zaZag only when GVZag has rows and a focused row
    ''' (Integer.MinValue is the invalid row handle); otherwise the item grid is emptied.
    ''' ButtonsEnabled runs in both cases so button states follow the result.
    ''' </summary>
    Private Sub PopulateGridStavke(zaZag As Integer)
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then

            dtSta = classRMRevSta.PopulateGridSta(zaZag)
            GCSta.DataSource = dtSta
            ' Clearing the selection before selecting row 0 leaves exactly one selected and
            ' focused item after each reload.
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If

        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub
    Private Sub LoadUserSettings()
        ' If the header layout file is missing, nothing else is restored either: not form size,
        ' location, splitter or the item layout.
        If Not System.IO.File.Exists(putDoXMLFaz) Then Exit Sub                             '-- userSetting za LAYOUT
        ' ForceInitialize builds the grid's columns so RestoreLayoutFromXml has columns to apply
        ' the saved layout to.
        GCZag.ForceInitialize()
        GVZag.RestoreLayoutFromXml(putDoXMLFaz)                                             '-- ucitamo layout

        ' Any failure here, such as a missing setting key or a value that won't convert, is
        ' swallowed. Assignments run in order, so settings set before the failure stay applied and
        ' the rest keep their defaults.
        Try
            ' SaveUserSettings always writes "0" here, which converts to FormStartPosition.Manual,
            ' so the Location set two lines below is honoured.
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1,
                            GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)             '-- size forme 
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1,
                            GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)         '-- lokacija forme
            SCC.SplitterPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1
        Catch ex As Exception
        End Try

        ' The item layout is restored on its own check, independent of the header layout.
        If System.IO.File.Exists(putDoXMLFas) Then                                          '-- useSetting za druga stavke
            GCSta.ForceInitialize()
            GVSta.RestoreLayoutFromXml(putDoXMLFas)
        End If
    End Sub
    Private Sub SaveUserSettings()
        ' Filters are cleared on the live grids too, not just in the saved file, so the stored
        ' layout never reopens with a filter active.
        GVZag.ClearColumnsFilter()                                                                          '-- pobrisemo filtere 
        GVSta.ClearColumnsFilter()
        GVZag.SaveLayoutToXml(putDoXMLFaz)                                                                  '-- snimimo layout
        GVSta.SaveLayoutToXml(putDoXMLFas)

        ' Each setting gets a fresh classUserSettings object, and its key has the same
        ' "UserID|FormName|Name" format that LoadUserSettings reads.
        Dim obj As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        obj.SettingName = "Size"
        obj.Value1 = CStr(Me.ClientSize.Width)                                                              '-- size forme 
        obj.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(obj, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        obj = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        obj.SettingName = "Location"
        obj.Value1 = CStr(Me.Location.X)                                                                    '-- lokacija forme
        obj.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(obj, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        obj = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        obj.SettingName = "StartUp"
        ' Stored as 0 so the form opens at the saved Location rather than a computed position.
        obj.Value1 = CStr(0)
        obj.Value2 = CStr(0)
        GetUser.UserSettings.Save(obj, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

        obj = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        obj.SettingName = "SplitterPosition"
        obj.Value1 = CStr(SCC.SplitterPosition)
        obj.Value2 = CStr(0)
        GetUser.UserSettings.Save(obj, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")
    End Sub
    ''' <summary>
    ''' Deletes only the two grid layout files; the size, location and splitter settings remain.
    ''' With the header layout file gone, LoadUserSettings exits at its first check on the next
    ''' open, so the form opens with default layout and size.
    ''' </summary>
    Private Sub DeleteUserSettings()                                    '-- brise layout
        If System.IO.File.Exists(putDoXMLFaz) Then
            System.IO.File.Delete(putDoXMLFaz)                                              '-- brisemo xml file
        End If
        If System.IO.File.Exists(putDoXMLFas) Then
            System.IO.File.Delete(putDoXMLFas)
        End If
        Me.Close()
    End Sub
    Private Sub TLV_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        ' Guard against re-entry. isLoading is set here but not lowered in this handler, and while
        ' it stays set, GVZag_FocusedRowChanged and cboGodina_EditValueChanged do nothing.
        If isLoading Then Exit Sub
        isLoading = True
        ' _Konto takes the node's display text, while PostaviPravo receives the raw value of the
        ' same column.
        _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
        PopulateGridZagPrekoKlaseAsync()
    End Sub
    ''' <summary>
    ''' The focused node is always painted with system highlight colours; e.Handled stops the
    ''' default painting for that cell only, and other nodes draw normally.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Top-level nodes use image 0; child nodes use 2 when focused and 1 otherwise.
    ''' </summary>
    Private Sub TLV_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TLV.GetSelectImage
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        Else
            If e.FocusedNode Then
                e.NodeImageIndex = 2
            Else
                e.NodeImageIndex = 1
            End If
        End If
    End Sub

    Private Sub GVZag_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        ' Colours the RMZ_DOK text red for headers whose REZ_ID is negative. RowHandle >= 0 skips
        ' group and filter rows, and IsNumeric skips empty or null ids before CInt.
        If e.Column.FieldName = "RMZ_DOK" Then
            If e.RowHandle >= 0 Then
                If IsNumeric(GVZag.GetRowCellValue(e.RowHandle, colREZ_ID)) Then
                    If CInt(GVZag.GetRowCellValue(e.RowHandle, colREZ_ID)) < 0 Then
                        e.Appearance.ForeColor = Color.Red
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' Only the indicator cell drawn with InvalidRowHandle is customised: the default look is
        ' painted first, then a translucent red fill (alpha 100) on top.
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, r)
            End Using
            ' Shrinking width and height by one keeps the right and bottom border lines inside the
            ' cell bounds.
            r.Height -= 1
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        ' Ignored during reloads. A negative handle (no row, group row or filter row) empties the
        ' item grid. Otherwise the header's warehouse is passed to PostaviPravo before its items
        ' load.
        If Not isLoading Then
            If GVZag.FocusedRowHandle < 0 Then
                GCSta.DataSource = Nothing
                Exit Sub
            Else
                PostaviPravo(CShort(GVZag.GetRowCellValue(e.FocusedRowHandle, colREZ_SKLADISTE)))  '-- postavljamo pravo u editmodu uspostavljamo
                PopulateGridStavke(CInt(GVZag.GetRowCellValue(e.FocusedRowHandle, colREZ_ID)))
            End If
        End If
    End Sub
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        ' Enter opens the focused header for editing, Delete removes it.
        Select Case (e.KeyCode)
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub

    ''' <summary>
    ''' Same corner-cell painting as the header grid, plus 1-based row numbers: row handle 0 shows
    ''' "1", row handle 4 shows "5".
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, r)
            End Using
            r.Height -= 1
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()

        End If
    End Sub
    Private Sub GVSta_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        ' Colours RMS_SIFRA red for items whose RES_ID, read as display text, is negative.
        If e.Column.FieldName = "RMS_SIFRA" Then
            If e.RowHandle >= 0 Then
                If CInt(GVSta.GetRowCellDisplayText(e.RowHandle, colRES_ID)) < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            End If
        End If
    End Sub
    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub
    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        ' The click position is taken from the current mouse position converted to grid
        ' coordinates. Only a real data row opens editing, so double-clicks on headers or empty
        ' space do nothing.
        Dim pt As Point = GVSta.GridControl.PointToClient(Control.MousePosition)
        Dim info As GridHitInfo = GVSta.CalcHitInfo(pt)
        If info.RowHandle >= 0 Then
            If GVSta.GetDataRow(info.RowHandle) IsNot Nothing Then
                IzmjeniStavku(True)
            End If
        End If
    End Sub
    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim pt As Point = GVZag.GridControl.PointToClient(Control.MousePosition)
        Dim info As GridHitInfo = GVZag.CalcHitInfo(pt)
        If info.RowHandle >= 0 Then
            If GVZag.GetDataRow(info.RowHandle) IsNot Nothing Then
                IzmjeniZaglavlje()
            End If
        End If
    End Sub

    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        ' Right-click passes the hit info on; the menu opens only if the click was on a column
        ' header.
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub
    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' Builds a fresh menu for GVZag on each right-click and shows it at the clicked point.
        If hi.HitTest = GridHitTest.Column Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' Same as the header grid, but the menu is bound to GVSta.
        If hi.HitTest = GridHitTest.Column Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        ' Choosing "Dnevnik" sets myPRIKAZ to 0 with the default tree background; any other value
        ' sets 1 and tints the tree LemonChiffon as a visual cue. Headers reload synchronously,
        ' then items for the focused header, and isLoading is lowered at the end.
        If Not isLoading Then
            isLoading = True
            If cboGodina.EditValue = "Dnevnik" Then
                TLV.Appearance.Empty.BackColor = _DefBGColor
                TLV.Appearance.Row.BackColor = _DefBGColor
                myPRIKAZ = 0
            Else
                TLV.Appearance.Empty.BackColor = Color.LemonChiffon
                TLV.Appearance.Row.BackColor = Color.LemonChiffon
                myPRIKAZ = 1
            End If
            PopulateGridZaglavljaSinhrono()
            If GVZag.RowCount > 0 Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colREZ_ID))
            Else
                GCSta.DataSource = Nothing
                ButtonsEnabled()
            End If
            isLoading = False
        End If
    End Sub
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        ' Runs only after SnimiStavku succeeds. A new item is appended to dtSta. An edited item
        ' updates its existing row, and then editing moves to the next row.
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    ' When the grid has no source yet, dtSta takes the structure of the cached
                    ' tblRMSta table, so the added row has matching columns.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If

                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                ' Searches from row 0 for the row whose RES_ID equals staId and focuses it.
                ' NovaStavka(False) then starts entering the next item straight away.
                myFasRowIndex = GVSta.LocateByValue(0, colRES_ID, staId)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                clSta.Dispose()
                NovaStavka(False)
            Else

                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                Dim currRowHandle As Integer
                currRowHandle = GVSta.FocusedRowHandle
                ' If MoveNext leaves focus unchanged, this was the last row and edit mode ends.
                ' Example: with 5 rows, saving row 2 moves focus to 3, which is then edited;
                ' saving row 4 stays on 4 and exits.
                GVSta.MoveNext()
                If currRowHandle = GVSta.FocusedRowHandle Then
                    clSta.Dispose()
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    IzmjeniStavku(False)
                End If
            End If
            ButtonsEnabled()
        End If
    End Sub
    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        ' Same insert or update as btnSnimiSta_Click, but the form always leaves item editing
        ' afterwards; a new row is selected, not focused.
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If

                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colRES_ID, staId)
                GVSta.SelectRow(myFasRowIndex)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
            End If
            ButtonsEnabled()
            ' Inputs are cleared before clSta is disposed, and the window is unlocked last.
            ClearStavke()
            clSta.Dispose()
            SwitchControls(False)
            LockBasicWindow(False)
        End If
    End Sub
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ' Drops the edit without saving: clears inputs, releases clSta and returns the form to
        ' browsing.
        ClearStavke()
        clSta.Dispose()
        SwitchControls(False)
        LockBasicWindow(False)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZagljavlje()
    End Sub
    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub
    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj(False, False)
    End Sub
    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        ' Works only online. It skips the invalid row and the auto-filter row, passes the focused
        ' header id to Reversi_Zakljuci, then reloads headers and the items of whichever header is
        ' focused afterwards.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                Dim i As Integer
                i = GVZag.GetFocusedRowCellValue(colREZ_ID)
                classRMRevZag.Reversi_Zakljuci(i)
                PopulateGridZagPrekoKlaseAsync()
                If GVZag.FocusedRowHandle >= 0 Then
                    PopulateGridStavke(GVZag.GetFocusedRowCellValue(colREZ_ID))
                Else
                    GCSta.DataSource = Nothing
                End If
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnPrintPovrat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPovrat.ItemClick
        ' Each print menu item passes its own PopratniDokument kind to the same print routine.
        PrintajPopratneDokumente(PopratniDokument.Reklamaciono)
    End Sub
    Private Sub btnPrintDOA_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintDOA.ItemClick
        PrintajPopratneDokumente(PopratniDokument.DOA)
    End Sub
    Private Sub btnPrintDAP_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintDAP.ItemClick
        PrintajPopratneDokumente(PopratniDokument.DAP)
    End Sub
    Private Sub btnPrintTransportniNalog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintTransportniNalog.ItemClick
        PrintajPopratneDokumente(PopratniDokument.TransportniNalog)

    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click

    End Sub
    Private Sub btnServisKopiranjeDokumenta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnServisKopiranjeDokumenta.ItemClick
        KopiranjeDokumentaServis()
    End Sub

    Private Sub btnSnimiIzgledForme_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiIzgledForme.ItemClick
        SaveUserSettings()
    End Sub
    Private Sub btnVratiIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVratiIzgled.ItemClick
        DeleteUserSettings()
    End Sub
    Private Sub PopulateCallbackPuni(ZagID As Integer)
        ' Loads items for the header currently focused in GVZag, taking its REZ_ID from the grid.
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colREZ_ID))
    End Sub
    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        ' For a new header the item table is emptied, so the header starts with no items. Focus is
        ' then moved to the new-item button.
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            '-- snimljeno je uspjesno
            If isNew Then
                ButtonsEnabled()

                If dtSta IsNot Nothing Then dtSta.Rows.Clear()
            End If

            LockBasicWindow(False)
            If isNew Then
                SCC.Focus()                                      '--- fokus prebacen da ne žmiga btnNovoZag i uzrokuje dvostruki dodir
                btnNovaStavka.Focus()

            End If
        End If
    End Sub
    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click

        ' Discards the edited header object and unlocks the window without saving.
        clZag.Dispose()
        LockBasicWindow(False)
        Sviraj("OTKAZ")
    End Sub

#End Region

End Class
