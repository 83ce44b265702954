' Event handlers and loaders for a three-level master-detail form: the tree TLV picks the source,
' the header grid GVZag lists documents for it, and the item grid GVSta lists the lines of the
' focused header. cboGodina picks the period, and PopulateGridZaglavljaSinhrono turns it into a
' flag, year and month for the header query. The focused header row then drives
' PopulateGridStavke. The shared isLoading flag stops the grid and combo handlers from starting
' their own reloads while a bulk reload is running. Item saves write straight into dtSta rather
' than re-querying. Grid layouts and window geometry are saved per user and restored on load.
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils.Controls
Imports DevExpress.Utils.Serializing
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports System.Windows.Forms

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The combo value is read in one of three ways. "Dnevnik" gives flag 0 with no year or month.
    ''' A non-numeric value is split on "-" as month then year, so "3-2021" gives flag 1, mjesec 3
    ''' and myGodina 2021. A numeric value gives flag 2 with that year and month 0. A non-numeric
    ''' value without "-" has no second part, so the text(1) lookup raises an exception. The items
    ''' grid is not loaded here, so callers must call PopulateGridStavke afterwards.
    ''' </summary>
    Private Sub PopulateGridZaglavljaSinhrono()
        SetHourGlass(True)
        Dim _flagGodinaMjesec As Short
        Dim myGodina As Short
        Dim mjesec As Short

        If cboGodina.EditValue = "Dnevnik" Then
            _flagGodinaMjesec = 0
            mjesec = 0
            myGodina = 0
        Else
            If Not IsNumeric(cboGodina.EditValue) Then
                _flagGodinaMjesec = 1
                Dim text As String() = cboGodina.EditValue.ToString().Split(New Char() {"-"c})
                mjesec = CShort(text(0).ToString)
                myGodina = CShort(text(1).ToString)
            Else
                _flagGodinaMjesec = 2
                mjesec = 0
                myGodina = CShort(cboGodina.EditValue)
            End If
        End If

        ' _Konto and _vrstaDokumenta are set elsewhere: _Konto comes from the focused tree node in
        ' TLV_FocusedNodeChanged.
        dtZag = classRMZag.PopulateGridZagOstali(_Konto, _vrstaDokumenta, _flagGodinaMjesec, myGodina, mjesec)
        GCZag.DataSource = dtZag
        ' Selection is cleared first so that only the first row ends up highlighted; on an empty
        ' result nothing is focused.
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If

        ' Runs after the data is bound so that button states match the new row count.
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Int32.MinValue is the DevExpress handle of the new-item row, so items load only for a real
    ''' focused header. Otherwise the item grid is unbound, which also covers an empty header grid.
    ''' </summary>
    Private Sub PopulateGridStavke(zaZag As Integer)
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Int32.MinValue Then
            dtSta = classRMSta.PopulateGridStaOstali(zaZag)
            GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
        Else
            GCSta.DataSource = Nothing
        End If
        ' Runs on both branches, so buttons are refreshed even when the item grid is emptied.
        ButtonsEnabled()
    End Sub


#Region "Load/Save layouts"
    ''' <summary>
    ''' Everything here depends on the header layout file existing. Without it, neither the saved
    ''' window geometry nor the item layout is applied.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXMLFaz) Then
            ' ForceInitialize creates the view's columns before the layout is restored, so the
            ' saved column settings have something to attach to.
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)

            ' Settings are keyed "UserID|FormName|Setting". The first missing key or failed
            ' conversion jumps to the empty Catch, and any settings after it in this block are
            ' left unapplied.
            Try
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the saved
                ' Location below is honoured instead of being overridden by automatic placement.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value2))
                Me.SCC.SplitterPosition = CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|SplitterPosition").Value1)
            Catch ex As Exception
            End Try
            If IO.File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub
    Private Sub SaveUserSettings()
        ' Filters are cleared before saving so they are not written into the layout files. This
        ' also removes any active filter from the grids on screen.
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()

        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        'Save form settings
        Dim UserSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Size"
        UserSetting.Value1 = Me.ClientSize.Width
        UserSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID + "|" + Me.Name.ToString + "|Size")

        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Location"
        UserSetting.Value1 = Me.Location.X
        UserSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID + "|" + Me.Name.ToString + "|Location")

        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "StartUp"
        ' Storing 0 makes the restored StartPosition Manual, which lets the restored Location take
        ' effect.
        UserSetting.Value1 = 0
        UserSetting.Value2 = 0
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID + "|" + Me.Name.ToString + "|StartUp")

        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "SplitterPosition"
        UserSetting.Value1 = Me.SCC.SplitterPosition
        UserSetting.Value2 = 0
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID + "|" + Me.Name.ToString + "|SplitterPosition")

    End Sub
    ''' <summary>
    ''' Only the layout files are removed; the size, location and splitter settings stay stored.
    ''' LoadUserSettings ignores them once the header layout file is missing, so the form opens with
    ''' its designer defaults next time.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXMLFaz) Then
            IO.File.Delete(putDoXMLFaz)
        End If
        If IO.File.Exists(putDoXMLFas) Then
            IO.File.Delete(putDoXMLFas)
        End If
        Me.Close()
    End Sub
#End Region

    Private Sub TLV_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        ' The flag is set before loading so that FocusedRowChanged and cboGodina handlers
        ' triggered by the reload do nothing. This handler does not clear the flag itself.
        If isLoading Then Exit Sub
        isLoading = True
        ' The node's display text becomes _Konto for header queries, while its raw value goes to
        ' PostaviPravo.
        _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
        PopulateGridZagPrekoKlaseAsync()
    End Sub

    Private Sub TLV_CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        ' The focused node is painted with system highlight colours even when the tree lacks
        ' keyboard focus. Setting Handled suppresses the default cell painting.
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(System.Drawing.SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, System.Drawing.SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat())
            e.Handled = True
        End If
    End Sub

    Private Sub TLV_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
        ' Root nodes always get image 0; child nodes get 2 when focused and 1 otherwise.
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
            Return
        End If

        If e.FocusedNode Then
            e.NodeImageIndex = 2
        Else
            e.NodeImageIndex = 1
        End If
    End Sub

    Private Sub GVZag_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        ' A negative RMZ_ID marks the document column in red. The IsNumeric check keeps CInt from
        ' running on null or DBNull cells.
        If e.Column.FieldName = "RMZ_DOK" Then
            If e.RowHandle >= 0 Then
                If IsNumeric(GVZag.GetRowCellValue(e.RowHandle, colRMZ_ID)) Then
                    If CInt(GVZag.GetRowCellValue(e.RowHandle, colRMZ_ID)) < 0 Then
                        e.Appearance.ForeColor = Color.Red
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' Only the new-item row indicator is custom drawn. The default indicator is painted first,
        ' then a translucent red fill (alpha 100) is laid over it.
        If e.RowHandle = Int32.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim bounds As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, bounds)
            End Using
            ' Shrinking width and height by one keeps the red border's right and bottom edges
            ' inside the cell bounds.
            bounds.Height -= 1
            bounds.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, bounds)
        End If
    End Sub

    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        ' While a bulk reload runs, items are not loaded here; cboGodina_EditValueChanged loads
        ' them itself after the reload.
        If isLoading Then Exit Sub
        ' Negative handles, such as group rows or the new-item row, have no header data, so the
        ' item grid is unbound instead.
        If GVZag.FocusedRowHandle >= 0 Then
            ' Access rights follow the warehouse of the focused header, which must fit in a Short.
            PostaviPravo(CShort(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE)))
            PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID))
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Enter opens the focused header for editing; Delete removes it.
    ''' </summary>
    Private Sub GVZag_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub

    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator

        ' The new-item row indicator is drawn the same way as in GVZag_CustomDrawRowIndicator.
        If e.RowHandle = Int32.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim bounds As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, bounds)
            End Using
            bounds.Height -= 1
            bounds.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, bounds)
        End If

        ' Data rows show 1-based numbers, so handle 0 displays "1".
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub
    Private Sub GVSta_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        ' The item code turns red when RMS_ID is negative. The value is converted from the cell's
        ' display text with CInt.
        If e.Column.FieldName = "RMS_SIFRA" Then
            If e.RowHandle >= 0 Then
                If CInt(GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ID)) < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            End If
        End If
    End Sub

    Private Sub GVSta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub
    Private Sub GCSta_DoubleClick(sender As Object, e As System.EventArgs) Handles GCSta.DoubleClick
        ' The mouse position is in screen coordinates and is converted to grid-client coordinates
        ' before hit testing. Only a data row opens the editor; GetDataRow is Nothing for rows
        ' without a backing DataRow.
        Dim info As GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If info.RowHandle >= 0 Then
            If GVSta.GetDataRow(info.RowHandle) Is Nothing Then
            Else
                IzmjeniStavku(True)
            End If
        End If
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As System.EventArgs) Handles GCZag.DoubleClick
        Dim info As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If info.RowHandle >= 0 Then
            If GVZag.GetDataRow(info.RowHandle) Is Nothing Then
            Else
                IzmjeniZaglavlje()
            End If
        End If
    End Sub

    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        ' Only a right click continues. The menu opens only when the hit point is on a column
        ' header.
        If e.Button <> MouseButtons.Right Then Return
        gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
    End Sub
    Private Sub GVSta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GVSta.MouseDown
        If e.Button <> MouseButtons.Right Then Return
        gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
    End Sub

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim _gridViewGoreMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            _gridViewGoreMenu.Init(hi)
            _gridViewGoreMenu.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim _gridViewGoreMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            _gridViewGoreMenu.Init(hi)
            _gridViewGoreMenu.Show(hi.HitPoint)
        End If
    End Sub


    ''' <summary>
    ''' When isLoading is already set, for example by the tree handler, a combo change is ignored.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If isLoading Then Exit Sub
        isLoading = True
        ' "Dnevnik" restores the default tree background and sets myPRIKAZ to 0. Any period
        ' selection tints the tree LemonChiffon and sets myPRIKAZ to 1. btnPrint_Click reads
        ' myPRIKAZ to decide whether to run the FEFO check.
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
        ' FocusedRowChanged is muted by isLoading, so items for the newly focused header are
        ' loaded explicitly here.
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Else
            GCSta.DataSource = Nothing
            ButtonsEnabled()
        End If
        isLoading = False
    End Sub

    ''' <summary>
    ''' Save and continue. A new item is appended to dtSta, and NovaStavka(False) starts the next
    ''' new item. An edited item is written back into its row, and the editor moves to the next row.
    ''' When MoveNext cannot move because the edited row is the last one, editing ends and the
    ''' window is unlocked.
    ''' </summary>
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    ' When the item grid is unbound, an empty table with the schema of the cached
                    ' tblRMSta is created so that the first item of a new document has somewhere
                    ' to go.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                ' The added row is found again by staId, searching from row 0, so focus lands on
                ' it even if sorting has moved it.
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staId)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                clSta.Dispose()
                NovaStavka(False)
            Else
                ' myFasRowIndex must still hold the handle of the row being edited; it is updated
                ' only when moving to the next row.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                Dim prevRow As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                ' An unchanged focused handle after MoveNext means the edited row was the last
                ' one.
                If prevRow = GVSta.FocusedRowHandle Then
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

    ''' <summary>
    ''' Same add or update as btnSnimiSta_Click, but the editor is then cleared and closed instead
    ''' of continuing with another item. A new row is selected rather than focused.
    ''' </summary>
    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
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
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staId)
                GVSta.SelectRow(myFasRowIndex)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
            End If

            ButtonsEnabled()
            ClearStavke()
            clSta.Dispose()
            SwitchControls(False)
            LockBasicWindow(0)
        End If
    End Sub

    ''' <summary>
    ''' Discards the editor content without touching dtSta and returns the window to browse mode.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()
        SwitchControls(False)
        LockBasicWindow(0)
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
        ' Provjeri FEFO
        If GetFirma.PracenjeFEFO = 1 AndAlso myPRIKAZ = 0 Then
            Dim msg As String = ""
            msg = ProvjeriFEFO()
            If msg <> "" Then
                WarningMessage(msg)
                Exit Sub
            End If
        End If
        PrintajUlazIzlaz(False)
    End Sub

    ''' <summary>
    ''' Each visible item row is checked by creating a classArtikal from its code. A row is reported
    ''' when the article's DaniTrajanja is above zero, RMS_ROK is empty, and either the in or the
    ''' out quantity is non-zero. For example, code 100 with in 5 and out 0 adds "Šifra:100
    ''' Kol:5|0". An empty result means no row was reported.
    ''' </summary>
    Private Function ProvjeriFEFO() As String
        Dim nepopunjeniRokovi As String = ""

        Dim newSifArt As classArtikal
        Dim idx As Integer = 0
        ' The loop index is used directly as a row handle for every row up to RowCount.
        For idx = 0 To GVSta.RowCount - 1
            newSifArt = New classArtikal(CStr(GVSta.GetRowCellValue(idx, colRMS_SIFRA)))
            If newSifArt IsNot Nothing Then
                If NullToNula(newSifArt.DaniTrajanja) > 0 Then
                    If NullToPrazno(GVSta.GetRowCellValue(idx, colRMS_ROK)) = "" Then
                        If GVSta.GetRowCellValue(idx, colRMS_ULAZ) <> 0 Or GVSta.GetRowCellValue(idx, colRMS_IZLAZ) <> 0 Then
                            nepopunjeniRokovi &= "Šifra:" & GVSta.GetRowCellValue(idx, colRMS_SIFRA) & "   Kol:" & GVSta.GetRowCellValue(idx, colRMS_ULAZ) & "|" & GVSta.GetRowCellValue(idx, colRMS_IZLAZ) & vbNewLine
                        End If
                    End If
                End If
            End If
        Next

        ' The heading is added only when at least one row was reported, so callers can test the
        ' result against "".
        If nepopunjeniRokovi <> "" Then
            nepopunjeniRokovi = "Šifre bez roka:" & vbNewLine & nepopunjeniRokovi
        End If
        Return nepopunjeniRokovi
    End Function

    Private Sub btnPrintLabele_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        PrintajPopratneDokumente(0)
    End Sub

    Private Sub btnKaoUlaz_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaoUlaz.ItemClick
        Printaj(False, False, False)
    End Sub

    Private Sub btnKaoIzlaz_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaoIzlaz.ItemClick
        Printaj(False, True, False)
    End Sub

    Private Sub btnKaoIzlaz2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaoIzlaz2.ItemClick
        Printaj(False, True, True)
    End Sub

    Private Sub btnPrintSkartPoUCD_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintSkartPoUCD.ItemClick
        PrintajSkart()
    End Sub

    Private Sub btnPovratDobavljacu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPovratDobavljacu.ItemClick
        PrintajPopratneDokumente(1)
    End Sub

    Private Sub btnPovratDobavljacuBarkod_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPovratDobavljacuBarkod.ItemClick
        PrintajPopratneDokumente(2)
    End Sub

    Private Sub btnPrintajPopis_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintajPopis.ItemClick
        ' PageHeaderFooter content takes three strings, one for each of the left, centre and right
        ' slots.
        Dim header_1 As String = ("lorneTra EDI - " & GetFirma.FirmaIme)
        Dim header_2 As String = Me.Text
        Dim header_3 As String = ""

        Dim footer_1 As String = My.Application.Info.Copyright
        ' DevExpress replaces this placeholder with the current page number and the page count.
        Dim footer_2 As String = "[Page # of Pages #]"
        Dim footer_3 As String
        ' The date and time are appended only when the firm setting DatumNaDokumentima is on;
        ' otherwise only the user's name and initial appear.
        If GetFirma.DatumNaDokumentima Then
            ' Only the first letter of Prezime is used.
            footer_3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            footer_3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim hf As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' The link is reused across prints, so clearing prevents header and footer strings from
        ' piling up.
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()

        hf.Header.Content.AddRange(New String() {header_1, header_2, header_3})
        hf.Footer.Content.AddRange(New String() {footer_1, footer_2, footer_3})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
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

    Private Sub btnAutoSizeForme_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAutoSizeForme.ItemClick
        ' The width leaves a 40-pixel margin, 20 on each side. The height drops by 200 when the
        ' main ribbon is expanded and by 100 when it is minimized. For example, a 1920x1040
        ' working area gives 1880x840 with an expanded ribbon and 1880x940 with a minimized one.
        If Not fmain.RibonAplikacije.Minimized Then
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100 - 100
            Me.Location = New Point(20, 10)
        Else
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100
            Me.Location = New Point(20, 10)
        End If
    End Sub

    Private Sub btnExportJedinicneDeklaracije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportJedinicneDeklaracije.ItemClick
        ServisExportDeklaracija(False)
    End Sub

    Private Sub btnExportKolicinskeDeklaracije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportKolicinskeDeklaracije.ItemClick
        ServisExportDeklaracija(True)
    End Sub

End Class
