' Wires the buttons, menu items, keys and mouse actions of a form that has a header grid (GVZag)
' and an item grid (GVSta) bound to dtSta. Saving an item goes through SnimiStavku and then either
' appends a row built from clSta to dtSta or writes clSta back into the row at myFasRowIndex. For
' that reason isNew, myFasRowIndex, clSta, staid and unosKaoPrimka are shared state that must be
' set before a save handler runs. Most header actions read the focused header's ID and pass it to
' a wizard form or a CloudRM service call, and they reload the item grid when the call succeeds or
' the wizard calls back. Most print entries only forward a mode number to Printaj or
' PrintajStandard.
Imports LineWin
Imports DevExpress.Data
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.ServiceModel.Description
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports LineWin.CloudRM

Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Paints the indicator column of the item grid. The cell with the invalid row handle is drawn
    ''' normally first and then overlaid in translucent red. Data rows get 1-based numbers, so row
    ''' handle 0 shows "1". Negative handles other than the invalid one get neither treatment.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            ' Default painting runs before the overlay, so the red fill (alpha 100 of 255) tints
            ' the standard look instead of replacing it.
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using brush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(brush, r)
            End Using
            ' Width and height shrink by one pixel because a drawn outline extends one pixel past
            ' the rectangle's size; without this the right and bottom edges would fall outside
            ' e.Bounds.
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If
    End Sub

    ''' <summary>
    ''' Enter opens the focused item for editing and Delete removes it, so keyboard users get the
    ''' same two actions as the toolbar.
    ''' </summary>
    Private Sub GVSta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    Private Sub GCSta_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCSta.DoubleClick
        ' The hit is computed from the current cursor position converted into the grid control's
        ' client coordinates, because DoubleClick carries no mouse location.
        Dim pt As GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        ' Only data rows open the editor; headers, group rows and empty space have negative
        ' handles or no DataRow and are ignored.
        If pt.RowHandle >= 0 Then
            If DirectCast(GVSta, ColumnView).GetDataRow(pt.RowHandle) IsNot Nothing Then
                IzmjeniStavku(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same hit test as the item grid, but a double-click on a header row opens the header for
    ''' editing.
    ''' </summary>
    Private Sub GCZag_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCZag.DoubleClick
        Dim pt As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If pt.RowHandle >= 0 Then
            If DirectCast(GVZag, ColumnView).GetDataRow(pt.RowHandle) IsNot Nothing Then
                IzmjeniZaglavlje()
            End If
        End If
    End Sub
    ''' <summary>
    ''' A right click passes its hit info on; the helper decides whether a menu appears at all.
    ''' </summary>
    Private Sub GVZag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hi As GridHitInfo = Nothing
            hi = GVZag.CalcHitInfo(New Point(e.X, e.Y))
            gvZagPokaziMenuGoreLijevo(hi)
        End If
    End Sub
    Private Sub GVSta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hi As GridHitInfo = Nothing
            hi = GVSta.CalcHitInfo(New Point(e.X, e.Y))
            gvStaPokaziMenuGoreLijevo(hi)
        End If
    End Sub
    ''' <summary>
    ''' Shows a GridViewGoreLijevoMenu only when the right click landed on a column header. The menu
    ''' is built for this view, initialised with the hit info and shown at the clicked point.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub
    ''' <summary>
    ''' Item-grid twin of the header helper, with the menu bound to GVSta instead.
    ''' </summary>
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub


    ''' <summary>
    ''' Saves the item being edited and keeps the user in editing mode. A new item is appended,
    ''' focused and followed by another empty item. An edited item is written back, and the editor
    ''' then moves to the next row. When there is no next row, or "enter as receipt" mode is on, the
    ''' save either ends editing or starts a new item.
    ''' </summary>
    Private Sub btnSnimiSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimiSta.Click
        Dim vrati As Boolean = SnimiStavku()
        If vrati = True Then
            Sviraj("STAVKA")
            If isNew = True Then
                ' The first item under a header may arrive while the grid has no data source. In
                ' that case dtSta is bound, and when dtSta is missing or has no columns, its
                ' schema is cloned (structure only, no rows) from the cached tblRMSta table.
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                    End If
                    GCSta.DataSource = dtSta
                End If
                ' DodajDataRow fills a fresh row from clSta. The row must come from dtSta.NewRow
                ' so that it has dtSta's schema before Rows.Add.
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                ' Finds the newly added row by its ID (staid) in colRMS_ID, searching from handle
                ' 0. The found handle is stored in myFasRowIndex so later edits target that row.
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex

                clSta.Dispose()
                NovaStavka(False)
            Else
                ' Edit path: writes clSta's values into the row that myFasRowIndex points at, so
                ' myFasRowIndex must still match the row that was opened for editing.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                Dim fok As Integer = GVSta.FocusedRowHandle
                ' In "enter as receipt" mode, an edit save is followed by a new empty item rather
                ' than a step to the next row.
                If unosKaoPrimka = True Then
                    clSta.Dispose()
                    NovaStavka(False)
                Else
                    ' MoveNext leaves the focus unchanged on the last row. Comparing the focus
                    ' with fok detects that case and closes editing instead of reopening the same
                    ' row.
                    GVSta.MoveNext()
                    If fok = GVSta.FocusedRowHandle Then
                        clSta.Dispose()
                        LockBasicWindow(0)
                        SwitchControls(False)
                    Else
                        myFasRowIndex = GVSta.FocusedRowHandle
                        clSta.Dispose()
                        ' Opens the next row with False. The Enter key, double-click and edit
                        ' button all pass True.
                        IzmjeniStavku(False)
                    End If
                End If

            End If
            ' Runs after every successful save, on both the new and the edit path, so the toolbar
            ' matches the grid's new contents.
            ButtonsEnabled()
        End If
    End Sub

    ''' <summary>
    ''' Same save-and-insert logic as btnSnimiSta. Afterwards it always leaves editing mode: it
    ''' clears the item fields, switches the controls off, disposes clSta and unlocks the window. A
    ''' new row is selected here rather than focused with the selection cleared.
    ''' </summary>
    Private Sub btnSnimiStaZatvori_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        Dim vrati As Boolean = SnimiStavku()
        If vrati = True Then
            Sviraj("STAVKA")
            If isNew = True Then
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                    End If
                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                GVSta.SelectRow(myFasRowIndex)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
            End If
            ButtonsEnabled()
            ClearStavke()
            SwitchControls(False)
            clSta.Dispose()
            LockBasicWindow(0)
        End If
    End Sub

    ''' <summary>
    ''' Discards the pending item without saving. The fields are cleared before clSta is disposed,
    ''' and the window is unlocked as in the save-and-close path.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()
        SwitchControls(False)
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub
    ''' <summary>
    ''' Opens the header wizard as a sibling MDI child of this form. The hourglass is set before the
    ''' form is constructed.
    ''' </summary>
    Private Sub btnNovoZagWizard_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovoZagWizard.ItemClick
        SetHourGlass(True)
        Dim myWizard As New NarudzbeDobavWizardZag

        myWizard.MdiParent = MdiParent
        myWizard.Show()

    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub


    ''' <summary>
    ''' Seeds the item wizard with the focused header's partner, date and ID plus _Konto. doneseniDT
    ''' receives a copy of dtSta, so the wizard works on a snapshot, and the grid is refreshed
    ''' through RepopulateNakonWizardaStavki.
    ''' </summary>
    Private Sub btnNovaStavkaWizard_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovaStavkaWizard.ItemClick
        SetHourGlass(True)
        Dim myWizard As New NarudzbeDobavWizardStaForm

        With myWizard
            .myDobavljac = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)
            .myNaDan = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
            .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            .myKonto = _Konto
            .doneseniDT = dtSta.Copy
            .RepopulateCallback = AddressOf RepopulateNakonWizardaStavki
            .MdiParent = Me.MdiParent
        End With
        myWizard.Show()
    End Sub

    Private Sub btnIzmjeniStavku_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Printaj(0, True)
    End Sub

    Private Sub btnPrintStandard_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintStandard.ItemClick
        PrintajStandard(0)
    End Sub

    Private Sub btnPrintOrgBroj_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintOrgBroj.ItemClick
        PrintajStandard(1)
    End Sub

    Private Sub btnPrintStandardNaruceno_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintStandardNaruceno.ItemClick
        PrintajStandard(2)
    End Sub
    ''' <summary>
    ''' Collects header IDs for the template form. With several rows selected, it joins their IDs
    ''' with commas (IDs 12, 15 and 20 give "12,15,20"). With one selected row, it uses the focused
    ''' row's ID. With none, it warns and stops.
    ''' </summary>
    Private Sub btnUgovoriTemplate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUgovoriTemplate.ItemClick
        If GVZag.RowCount <> 0 AndAlso GVZag.FocusedRowHandle >= 0 Then
            Dim RMZ_ID As Integer = 0
            Dim zagids As String = ""
            Dim brojRedaka As Integer = GVZag.SelectedRowsCount
            If brojRedaka = 0 Then
                WarningMessage(LR(175))
                Exit Sub
            End If
            If brojRedaka > 1 Then
                Dim selRows() As Integer
                selRows = GVZag.GetSelectedRows
                For Each rowNum As Integer In selRows
                    ' brojRedaka is reused here as the current row handle; its count value is no
                    ' longer needed after the branch above.
                    brojRedaka = rowNum
                    RMZ_ID = GVZag.GetRowCellValue(brojRedaka, colRMZ_ID)
                    If String.IsNullOrWhiteSpace(zagids) Then
                        zagids = RMZ_ID
                    Else
                        zagids = zagids & "," & RMZ_ID
                    End If
                Next rowNum
            Else
                RMZ_ID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                zagids = RMZ_ID
            End If
            ' The form is owned by this window, so it stays above it, and it receives print type 6
            ' with the joined ID list.
            Dim myUgovoriForm As UgovoriTempleMedju
            myUgovoriForm = New UgovoriTempleMedju
            With myUgovoriForm
                .Owner = Me
                .myPrint_Tip = 6
                .myPrint_Zags = zagids
            End With
            myUgovoriForm.Show()
            myUgovoriForm.BringToFront()
        End If
    End Sub

    Private Sub btnPrintKaoPrimka_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintKaoPrimka.ItemClick
        Printaj(1, False)
    End Sub

    Private Sub btnPrintKaoPrimkaSaOpisom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintKaoPrimkaSaOpisom.ItemClick
        Printaj(111, False)
    End Sub

    Private Sub btnPrintSaOpisom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintSaOpisom.ItemClick
        Printaj(2, False)
    End Sub
    Private Sub btnPrintSamoOpis_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintSamoOpis.ItemClick
        Printaj(21, False)
    End Sub
    Private Sub btnPrintSamoOpis2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintSamoOpis2.ItemClick
        Printaj(211, False)
    End Sub
    Private Sub btnPrintZbirno_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintZbirno.ItemClick
        PrintajZbirno()
    End Sub
    Private Sub btnPrintReklamacija_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintReklamacija.ItemClick
        PrintajReklamirano()
    End Sub
    Private Sub btnPrintZapremina_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintZapremina.ItemClick
        Printaj(10, False)
    End Sub

    Private Sub btnPrintNarudzbaPaketno_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintNarudzbaPaketno.ItemClick
        ' Leaves Printaj's first parameter at its default and sets the two flags that follow.
        Printaj(, True, True)
    End Sub

    Private Sub btnServisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnServisi.Click
        AutoNarudzbe()
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnVratiDefaultIzgled_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVratiDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnAutoNarudzbe_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutoNarudzbe.ItemClick
        AutoNarudzbe()
    End Sub

    Private Sub btnNaruzbaDoMax_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNaruzbaDoMax.ItemClick
        NarudzbeDoMax()
    End Sub

    ''' <summary>
    ''' Returns early when the focused header handle is Integer.MinValue or -2147483646. Otherwise
    ''' it opens the auto-order form for the focused header's ID and partner. When that form reports
    ''' back, AutoNarudzbeCallback reloads the whole header grid.
    ''' </summary>
    Private Sub AutoNarudzbe()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim myWizard As New NarudzbeDobavAutoForm

        myWizard.MdiParent = Me.MdiParent
        myWizard.myZagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        myWizard.myDobavljac = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_PARTNER)
        myWizard.SetCallBack = AddressOf AutoNarudzbeCallback
        myWizard.Show()

    End Sub
    ''' <summary>
    ''' Same focus guard as AutoNarudzbe. It hands warehouse, partner, date and header ID to
    ''' RMNarDobDoMaxUpitna, which reports back through a SetNapomeneDelegat.
    ''' </summary>
    Private Sub NarudzbeDoMax()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim myWizard As New RMNarDobDoMaxUpitna

        myWizard.MdiParent = MdiParent
        myWizard.MySkladiste = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        myWizard.MyDobavljac = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_PARTNER)
        myWizard.MyDatum = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        myWizard.MyZagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        myWizard.SetCallBack = New SetNapomeneDelegat(AddressOf NarudzbeDoMaxCallback)

        myWizard.Show()
    End Sub

    ''' <summary>
    ''' The message argument is ignored. The callback only reloads the items of whichever header is
    ''' focused when it fires.
    ''' </summary>
    Private Sub NarudzbeDoMaxCallback(ByVal dummyMessage As String)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    ''' <summary>
    ''' Reloads the header list synchronously, because the auto-order form may have changed headers,
    ''' not just items.
    ''' </summary>
    Private Sub AutoNarudzbeCallback(ByVal dummyMessage As String)
        PopulateGridZaglavljaSinhrono()
    End Sub

    ''' <summary>
    ''' Asks the CloudRM service to confirm all quantities of the focused header. An empty returned
    ''' string means success and triggers an item reload. Any other text is shown as a warning, and
    ''' the grid is left unchanged.
    ''' </summary>
    Private Sub btnPotvrdaKolicina_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPotvrdaKolicina.ItemClick
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        SetHourGlass(True)
        ' Every service call here builds a fresh client with the global auto-login credentials and
        ' an endpoint from Get_BL_Service_URI("CloudRM"). The client is closed on success and
        ' aborted on an exception, because a faulted WCF channel cannot be closed cleanly.
        Dim xClient As New CloudRMClient
        xClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        xClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim greska As String = ""
        Try
            greska = xClient.NarudzbeDob_PotvrdiSveKolicine(gFirmaGUID, GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            xClient.Close()
            If Not String.IsNullOrEmpty(greska) Then
                WarningMessage(greska)
            Else
                PopulateGridStavke(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            End If
        Catch ex As Exception
            xClient.Abort()
            GlobalServiceMessage("NarudzbeDobavForm_" + System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        End Try
        ' Reached on both the success and the exception path, because the Catch does not rethrow,
        ' so the hourglass is always cleared.
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Same call pattern as quantity confirmation, but the service is asked to cancel the confirmed
    ''' quantities of the focused header.
    ''' </summary>
    Private Sub btnPonistiKolicine_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPonistiKolicine.ItemClick
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        SetHourGlass(True)
        Dim xClient As New CloudRMClient
        xClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        xClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim greska As String = ""
        Try
            greska = xClient.NarudzbeDob_PonistiPotvrdjeneKolicine(gFirmaGUID, GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            xClient.Close()
            If Not String.IsNullOrEmpty(greska) Then
                WarningMessage(greska)
            Else
                PopulateGridStavke(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            End If
        Catch ex As Exception
            xClient.Abort()
            GlobalServiceMessage("NarudzbeDobavForm_" + System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        End Try
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Same call pattern again, with NarudzbeDob_PonistiNC for the focused header. The items are
    ''' reloaded only when the service returns an empty string.
    ''' </summary>
    Private Sub btnPonistiNC_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPonistiNC.ItemClick
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        SetHourGlass(True)
        Dim xClient As New CloudRMClient
        xClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        xClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim greska As String = ""
        Try
            greska = xClient.NarudzbeDob_PonistiNC(gFirmaGUID, GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            xClient.Close()
            If Not String.IsNullOrEmpty(greska) Then
                WarningMessage(greska)
            Else
                PopulateGridStavke(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            End If
        Catch ex As Exception
            xClient.Abort()
            GlobalServiceMessage("NarudzbeDobavForm_" + System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        End Try
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Toggles "enter as receipt" mode. While it is on, the quantity, currency price and extra
    ''' description editors leave the Tab order, the toolbar image changes and a hint label appears.
    ''' The flag also makes an edit save jump to a new item.
    ''' </summary>
    Private Sub btnUnosKaoPrimka_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUnosKaoPrimka.ItemClick
        unosKaoPrimka = Not unosKaoPrimka
        If unosKaoPrimka = True Then
            btnUnosKaoPrimka.ImageIndex = 8
            ceKolicina.TabStop = False
            ceCijenaValuta.TabStop = False
            txtDodatniOpis.TabStop = False
            lblPrebaciUnos.Visible = True
        Else
            btnUnosKaoPrimka.ImageIndex = 0
            ceKolicina.TabStop = True
            ceCijenaValuta.TabStop = True
            txtDodatniOpis.TabStop = True
            lblPrebaciUnos.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Requests NaruzbeDob_DonesiNC for the focused header ID, if that ID is zero or more. A
    ''' missing warehouse becomes "0" before the call. A returned message or an exception exits
    ''' before the reload, so the items are refreshed only on success.
    ''' </summary>
    Private Sub btnDonesiNC_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDonesiNC.ItemClick
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        Dim myID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        If myID >= 0 Then
            Dim mySkl As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE))
            ' NullToPrazno turns a null cell into "", and "" is then replaced so the service
            ' always receives a warehouse value.
            If mySkl = "" Then
                mySkl = "0"
            End If
            Dim xClient As New CloudRMClient
            xClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xClient.ClientCredentials.UserName.Password = gAutoLoginPassword
            xClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Dim greska As String = ""
            Try
                greska = xClient.NaruzbeDob_DonesiNC(gFirmaGUID, myID, mySkl)
                xClient.Close()
                If greska <> "" Then
                    WarningMessage(greska)
                    Exit Sub
                End If
            Catch ex As Exception
                xClient.Abort()
                GlobalServiceMessage("NarudzbeDobavForm_" + System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
                Exit Sub
            End Try
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        End If
    End Sub

    Private Sub btnExportXLSX_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportXLSX.ItemClick
        _excelExportNovi()
    End Sub

    ''' <summary>
    ''' Asks the service for the focused header's export data. Errors come back through the ByRef
    ''' greska argument. The first table of the returned DataSet replaces the empty "EXCEL" table,
    ''' and it is passed with VrstaJet to Export_DT_Excel_Specific.
    ''' </summary>
    Private Sub _excelExport(ByVal VrstaJet As Short)
        Dim RMZ_ID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        If RMZ_ID >= 0 Then
            Dim xClient As New CloudRMClient
            xClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xClient.ClientCredentials.UserName.Password = gAutoLoginPassword
            xClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Dim myDt As New DataTable("EXCEL")
            Dim greska As String = ""
            Try
                myDt = xClient.Narudzba_Excel(gFirmaGUID, RMZ_ID, greska).Tables(0)
                xClient.Close()
                ' A non-empty greska stops before the export, so no file is produced from a
                ' partial result.
                If greska <> "" Then WarningMessage(greska) : Exit Sub
            Catch ex As Exception
                xClient.Abort()
                GlobalServiceMessage("NarudzbeDobavForm_" + System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
                Exit Sub
            End Try
            Export_DT_Excel_Specific(myDt, "Export",, VrstaJet)
            ' The table is disposed only after the export, so Export_DT_Excel_Specific must finish
            ' with the table before it returns.
            myDt.Dispose()
        End If
    End Sub

End Class
