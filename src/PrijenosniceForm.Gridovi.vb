' Drives the header and item grids of this form and keeps its buttons in step with them. Headers
' load either on a background thread, whose result comes back through
' PopulateGridZagPrekoKlaseCallBack and is applied on the UI thread, or synchronously. Focusing a
' header row sets rights from one of its two storage columns and loads that header's items. Every
' load ends in ButtonsEnabled, which sets buttons from the view mode and row counts, then lets
' user rights and GL_PRO only turn buttons off. The remaining handlers colour cells and rows,
' number item rows, map Enter, Delete and double-click to edit or delete, and open a header
' context menu.
Imports LineWin
Imports System.Threading
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports LineWin.ModConstants
Imports LineWin.modPomocneFunkcije
Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Works in three passes whose order matters. The first pass sets buttons from myPRIKAZ, the
    ''' grid row counts and the storage type. The rights pass and ProvjeriProVerziju only ever set
    ''' Enabled to False, so they can narrow the first pass but never widen it. A button ends up
    ''' enabled only if the first pass enabled it and neither later pass disabled it.
    ''' </summary>
    Private Sub ButtonsEnabled()
        ' With myPRIKAZ at 0, editing and service buttons follow GVZag's rows and item-level
        ' buttons follow GVSta's rows. Any other value turns off every editing button and leaves
        ' only print and export, which depend on items.
        If myPRIKAZ = 0 Then
            btnNovoZaglavlje.Enabled = True
            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnNovaStavka.Enabled = True
                btnServisNedostajucihKolicina.Enabled = True
                btnServisPriOdKalk.Enabled = True
                btnServisPraznjenjePolaznog.Enabled = True
                btnServisPriOdManjkova.Enabled = True
                btnPrijenosniceIzPomocnih.Enabled = True
                btnServisPoRadnimNalozima.Enabled = True
                btnServisOdIstorijeAutoSerivsa.Enabled = True
            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnNovaStavka.Enabled = False
                btnServisNedostajucihKolicina.Enabled = False
                btnServisPriOdKalk.Enabled = False
                btnServisPraznjenjePolaznog.Enabled = False
                btnServisPriOdManjkova.Enabled = False
                btnPrijenosniceIzPomocnih.Enabled = False
                btnServisPoRadnimNalozima.Enabled = False
                btnServisOdIstorijeAutoSerivsa.Enabled = False
            End If
            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
                btnExportDeklaracija.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnExportDeklaracijaCSV.Enabled = True
                btnExportKolicinskeDeklaracijeCSV.Enabled = True
                btnServisRascjepPoPri.Enabled = True
                btnServisiRascjepPoSpecTezini.Enabled = True
                btnZavisniTroskovi0.Enabled = True
                btnZavisniTroskovi1.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
                btnExportDeklaracija.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnExportDeklaracijaCSV.Enabled = False
                btnExportKolicinskeDeklaracijeCSV.Enabled = False
                btnServisRascjepPoPri.Enabled = False
                btnServisiRascjepPoSpecTezini.Enabled = False
                btnZavisniTroskovi0.Enabled = False
                btnZavisniTroskovi1.Enabled = False
            End If
            ' This runs after the item-count branch, so a retail warehouse never gets the two cost
            ' buttons, even when items exist.
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                btnZavisniTroskovi0.Enabled = False
                btnZavisniTroskovi1.Enabled = False
            End If
        Else
            ' This branch does not touch btnKontrolaCijena, and neither does the first pass. Its
            ' state changes in this file only when ProvjeriProVerziju disables it.
            btnKnjizi.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisNedostajucihKolicina.Enabled = False
            btnServisPriOdKalk.Enabled = False
            btnServisPraznjenjePolaznog.Enabled = False
            btnServisPriOdManjkova.Enabled = False
            btnPrijenosniceIzPomocnih.Enabled = False
            btnServisPoRadnimNalozima.Enabled = False
            btnServisRascjepPoPri.Enabled = False
            btnServisiRascjepPoSpecTezini.Enabled = False
            btnZavisniTroskovi0.Enabled = False
            btnZavisniTroskovi1.Enabled = False
            btnServisOdIstorijeAutoSerivsa.Enabled = False
            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
                btnExportDeklaracija.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnExportDeklaracijaCSV.Enabled = True
                btnExportKolicinskeDeklaracijeCSV.Enabled = True
            Else
                btnPrint.Enabled = False
                btnExportDeklaracija.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnExportDeklaracijaCSV.Enabled = False
                btnExportKolicinskeDeklaracijeCSV.Enabled = False
            End If
        End If


        ' The rights level for the current firm narrows the buttons. Below 2, every create, edit
        ' and service button is off. Levels 2 and 4 keep the two create buttons, but 2 also
        ' disables btnServisPoRadnimNalozima and 4 does not. Neither level disables
        ' btnServisOdIstorijeAutoSerivsa. Level 3, and any value above 4, changes nothing.
        Select Case GetUser.UserRights(modConstants.gFirmaGUID).Prijenosnice
            Case Is < 2
                btnNovoZaglavlje.Enabled = False
                btnIzmjeniZaglavlje.Enabled = False
                btnNovaStavka.Enabled = False
                btnIzmjeniStavku.Enabled = False
                btnZavisniTroskovi0.Enabled = False
                btnZavisniTroskovi1.Enabled = False
                btnServisNedostajucihKolicina.Enabled = False
                btnServisPoRadnimNalozima.Enabled = False
                btnServisPriOdKalk.Enabled = False
                btnServisPraznjenjePolaznog.Enabled = False
                btnServisPriOdManjkova.Enabled = False
                btnPrijenosniceIzPomocnih.Enabled = False
                btnServisRascjepPoPri.Enabled = False
                btnServisiRascjepPoSpecTezini.Enabled = False
                btnServisOdIstorijeAutoSerivsa.Enabled = False
            Case 2
                btnIzmjeniZaglavlje.Enabled = False
                btnIzmjeniStavku.Enabled = False
                btnZavisniTroskovi0.Enabled = False
                btnZavisniTroskovi1.Enabled = False
                btnServisNedostajucihKolicina.Enabled = False
                btnServisPriOdKalk.Enabled = False
                btnServisPraznjenjePolaznog.Enabled = False
                btnServisPriOdManjkova.Enabled = False
                btnPrijenosniceIzPomocnih.Enabled = False
                btnServisRascjepPoPri.Enabled = False
                btnServisiRascjepPoSpecTezini.Enabled = False
                btnServisPoRadnimNalozima.Enabled = False
            Case 3
            Case 4
                btnIzmjeniZaglavlje.Enabled = False
                btnIzmjeniStavku.Enabled = False
                btnZavisniTroskovi0.Enabled = False
                btnZavisniTroskovi1.Enabled = False
                btnServisNedostajucihKolicina.Enabled = False
                btnServisPriOdKalk.Enabled = False
                btnServisPraznjenjePolaznog.Enabled = False
                btnServisPriOdManjkova.Enabled = False
                btnPrijenosniceIzPomocnih.Enabled = False
                btnServisRascjepPoPri.Enabled = False
                btnServisiRascjepPoSpecTezini.Enabled = False
        End Select

        ' This is called last, so when GL_PRO is 0 its disables win over everything set above.
        ProvjeriProVerziju()
    End Sub

    ''' <summary>
    ''' When GL_PRO is 0 this turns off price control, including the context menu item, and the
    ''' service buttons. It never enables anything, so when GL_PRO is not 0 the buttons keep
    ''' whatever ButtonsEnabled gave them.
    ''' </summary>
    Private Sub ProvjeriProVerziju()
        If GL_PRO = 0 Then
            cm_KontrolaCijena.Enabled = False
            btnKontrolaCijena.Enabled = False
            btnServisNedostajucihKolicina.Enabled = False
            btnServisPraznjenjePolaznog.Enabled = False
            btnServisPriOdKalk.Enabled = False
            btnServisPriOdManjkova.Enabled = False
            btnServisRascjepPoPri.Enabled = False
            btnServisiRascjepPoSpecTezini.Enabled = False
            btnServisPoRadnimNalozima.Enabled = False
            btnServisOdIstorijeAutoSerivsa.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the fToDo list only when that form is set.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then
            fToDo.PopulateList()
        End If
    End Sub

#Region "Populate grid"

    ''' <summary>
    ''' Turns cboGodina into three filter values, then loads headers on a worker thread. "Dnevnik"
    ''' gives kind 0 with month and year 0. A non-numeric value such as "3-2024" gives kind 1 with
    ''' month 3 and year 2024, so any other non-numeric entry must contain a hyphen with the month
    ''' before it. A number such as 2024 gives kind 2, month 0, year 2024.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()
        SetHourGlass(True)

        Dim vrstaZag As Integer
        Dim godZag As Short
        Dim mjesecZag As Short
        If cboGodina.EditValue = "Dnevnik" Then
            vrstaZag = 0
            mjesecZag = 0
            godZag = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            vrstaZag = 1
            Dim vrijednostCombo() As String
            vrijednostCombo = cboGodina.EditValue.ToString().Split("-"c)
            mjesecZag = vrijednostCombo(0).ToString()
            godZag = vrijednostCombo(1).ToString()
        Else
            vrstaZag = 2
            mjesecZag = 0
            godZag = cboGodina.EditValue
        End If

        ' Disposes the previous clAsync and aborts a load that is still running, so a new request
        ' replaces the earlier one instead of running beside it.
        If clAsync IsNot Nothing Then clAsync.Dispose()
        If populateThread IsNot Nothing AndAlso populateThread.IsAlive Then populateThread.Abort()

        ' The new clAsync lives for this load and is disposed in UpdateGridZagThreadSafe, or by
        ' the next call here.
        clAsync = New classRMAsync(Me, Name, "Zag")
        ' The lambda captures the filter values computed above. As a background thread, it does
        ' not keep the process alive if the form's application exits while it runs.
        populateThread = New Thread(Sub() classRMZag.PopulateGridZagPrijenosniceBG(Me, _Konto, _vrstaDokumenta, vrstaZag, godZag, mjesecZag))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Stores the loaded table and clears isLoading, then queues UpdateGridZagThreadSafe with
    ''' BeginInvoke on GCZag. This way the grid is touched only on the thread that owns the control,
    ''' whichever thread called in.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        isLoading = False
        dtZag = myDT
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after a background load. It binds the table, focuses the first row,
    ''' sets rights for that row's storage, releases clAsync, refreshes the buttons and clears the
    ''' hourglass.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            ' Since isLoading was already cleared, when this moves the focus,
            ' GVZag_FocusedRowChanged runs normally and loads the first header's items.
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ' Non-negative handles are data rows. A non-zero colX selects RMZ_SKLADISTE2 for rights,
        ' otherwise RMZ_SKLADISTE, the same rule GVZag_FocusedRowChanged uses.
        If GVZag.FocusedRowHandle >= 0 Then
            If NullToInt32(GVZag.GetFocusedRowCellValue(colX)) <> 0 Then
                PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE2)) 'POSTAVIse PRAVa za preuzimanje
            Else
                PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE)) 'POSTAVIse PRAVa za preuzimanje
            End If
        End If
        If clAsync IsNot Nothing Then clAsync.Dispose()
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Same filter parsing as the async path, but the load blocks the UI thread. This path neither
    ''' sets rights here nor touches isLoading or clAsync. Rights and items follow only from the
    ''' focus change event that setting row 0 may raise.
    ''' </summary>
    Private Sub PopulateGridZaglavljaSinhrono()
        SetHourGlass(True)

        Dim vrstaZag As Short
        Dim godZag As Short
        Dim mjesecZag As Short
        If cboGodina.EditValue = "Dnevnik" Then
            vrstaZag = 0
            mjesecZag = 0
            godZag = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            vrstaZag = 1
            Dim vrijednostCombo() As String
            vrijednostCombo = cboGodina.EditValue.ToString().Split("-"c)
            mjesecZag = vrijednostCombo(0).ToString()
            godZag = vrijednostCombo(1).ToString()
        Else
            vrstaZag = 2
            mjesecZag = 0
            godZag = cboGodina.EditValue
        End If

        '*** Zaglavlja ***'
        dtZag = classRMZag.PopulateGridZagPrijenosnice(_Konto, _vrstaDokumenta, vrstaZag, godZag, mjesecZag)
        GCZag.DataSource = dtZag

        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Loads items only when headers exist and a row is focused. Integer.MinValue is the grid's
    ''' invalid row handle. Otherwise the item grid is unbound, so a stale list never stays under an
    ''' empty or unfocused header grid.
    ''' </summary>
    Private Sub PopulateGridStavke(ZagID As Integer, ZaOtacID As Integer)

        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then
            '*** Stavke ***'
            dtSta = classRMSta.PopulateGridStaPrijenosnice(ZagID, ZaOtacID)
            GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
        Else
            GCSta.DataSource = Nothing
        End If

        ' Called on both branches so that print, export and item-editing buttons follow
        ' GVSta.RowCount right after each item reload.
        ButtonsEnabled()
    End Sub

#End Region

#Region "Grid events"

    ''' <summary>
    ''' Shows the document column in red for headers whose RMZ_ID display text converts to a
    ''' negative number. Only data rows, with handle 0 or above, are checked.
    ''' </summary>
    Private Sub GVZag_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        If e.Column.FieldName = "RMZ_DOK" Then
            If e.RowHandle >= 0 Then
                Dim myID As Integer
                myID = GVZag.GetRowCellDisplayText(e.RowHandle, colRMZ_ID)
                If myID < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rows with a non-zero colX get a WhiteSmoke to YellowGreen gradient. The same flag decides
    ''' which storage column supplies rights for that row.
    ''' </summary>
    Private Sub GVZag_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GVZag.RowStyle
        Dim View As GridView = CType(sender, GridView)
        If e.RowHandle >= 0 AndAlso NullToInt32(View.GetRowCellValue(e.RowHandle, colX)) <> 0 Then
            e.Appearance.BackColor = Color.WhiteSmoke
            e.Appearance.BackColor2 = Color.YellowGreen
        End If
    End Sub

    ''' <summary>
    ''' Invalid row handle marks the indicator cell beside the column headers. The default look is
    ''' drawn first, then a red fill at alpha 100 is laid over it, then a red border.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using brush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(brush, rect)
            End Using

            ' Width and height shrink by 1 because DrawRectangle paints one pixel past its width
            ' and height. Without this, the right and bottom edges would fall outside the cell.
            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)
        End If
    End Sub

    ''' <summary>
    ''' Ignored while isLoading is set. For a data row it sets rights from the row's storage column,
    ''' then loads items by RMZ_ID and RMZ_OTAC_ID. For a negative handle the item grid is just
    ''' unbound, and ButtonsEnabled is not called on that path.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If Not isLoading Then
            If GVZag.FocusedRowHandle >= 0 Then
                If NullToInt32(GVZag.GetFocusedRowCellValue(colX)) <> 0 Then
                    PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE2)) 'POSTAVIse PRAVa za preuzimanje
                Else
                    PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE)) 'POSTAVIse PRAVa za preuzimanje
                End If
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
            Else
                GCSta.DataSource = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter edits and Delete deletes the focused header.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub

    ''' <summary>
    ''' Draws the same tinted corner cell as the header grid. It also numbers data rows from 1, so
    ''' handle 0 shows "1".
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using brush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(brush, rect)
            End Using

            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)

        End If
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Shows the code in red for items whose RMS_ID display text is negative. Only when
    ''' GetFirma.PracenjeFEFO is 3 does it also colour the expiry column by the item's code length.
    ''' </summary>
    Private Sub GVSta_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" Then
            If e.RowHandle >= 0 Then
                Dim myID As Integer
                myID = GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ID)
                If myID < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            End If
        End If
        '-  se bojaju redovi za Rokove
        If e.Column.FieldName = "RMS_ROK" Then
            If GetFirma.PracenjeFEFO = 3 Then
                If e.RowHandle >= 0 Then
                    Dim sifra As String
                    Dim datDok As String
                    Dim datDok2 As String
                    Dim rok As Date
                    sifra = GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_SIFRA)
                    ' The focused header's document date is passed to StatusStavke as both date
                    ' arguments.
                    datDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    datDok2 = datDok
                    ' For 11-character codes, a blank or unparseable expiry leaves the cell
                    ' transparent and stops. Otherwise StatusStavke decides the colour: 0
                    ' transparent, 1 orange, anything else red.
                    If sifra.Length = 11 Then
                        Try
                            rok = CDate(GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ROK))
                        Catch
                            e.Appearance.BackColor = Color.Transparent
                            Exit Sub
                        End Try
                        Select Case clsFEFO3.StatusStavke(sifra, CDate(datDok), CDate(datDok2), rok, 5)
                            Case 0
                                e.Appearance.BackColor = Color.Transparent
                            Case 1
                                e.Appearance.BackColor = Color.Orange
                            Case Else
                                e.Appearance.BackColor = Color.Red
                        End Select
                    ElseIf sifra.Length = 5 Then
                        Dim myArtikl As New classArtikal(sifra)
                        If Convert.ToBoolean(NullToNula(myArtikl.DaniTrajanja > 0)) Then e.Appearance.BackColor = Color.Red
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter edits the focused item through IzmjeniStavku(True), and Delete removes it.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    ''' <summary>
    ''' The mouse position is turned into grid coordinates and hit-tested. Only a double-click on a
    ''' real data row opens the item editor, so clicks on headers or empty space do nothing.
    ''' </summary>
    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        Dim ghi As GridHitInfo = GVSta.CalcHitInfo((TryCast(sender, Control)).PointToClient(Control.MousePosition))
        If ghi.RowHandle >= 0 AndAlso GVSta.GetDataRow(ghi.RowHandle) IsNot Nothing Then
            IzmjeniStavku(True)
        End If
    End Sub

    ''' <summary>
    ''' Same hit test for headers: only a data row with a DataRow behind it opens header editing.
    ''' </summary>
    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim ghi As GridHitInfo = GVZag.CalcHitInfo((TryCast(sender, Control)).PointToClient(Control.MousePosition))
        If ghi.RowHandle >= 0 AndAlso GVZag.GetDataRow(ghi.RowHandle) IsNot Nothing Then
            IzmjeniZaglavlje()
        End If
    End Sub

    ''' <summary>
    ''' A right mouse press passes its hit info to the header menu, which opens only over a column
    ''' header.
    ''' </summary>
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    ''' <summary>
    ''' Same right-click handling for the item grid.
    ''' </summary>
    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh GridViewGoreLijevoMenu for GVZag on each header right-click. The menu is
    ''' initialised with the hit info before it is shown at the clicked point.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(hi As GridHitInfo)
        If (hi.HitTest = GridHitTest.Column) Then
            Dim gvZagGoreLijevoMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)

            gvZagGoreLijevoMenu.Init(hi)
            gvZagGoreLijevoMenu.Show(hi.HitPoint)
        End If
    End Sub

    ''' <summary>
    ''' Same menu handling for GVSta; other hit areas get no menu.
    ''' </summary>
    Private Sub gvStaPokaziMenuGoreLijevo(hi As GridHitInfo)
        If (hi.HitTest = GridHitTest.Column) Then
            Dim gvStaGoreLijevoMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)

            gvStaGoreLijevoMenu.Init(hi)
            gvStaGoreLijevoMenu.Show(hi.HitPoint)
        End If
    End Sub

#End Region

End Class
