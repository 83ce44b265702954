' Lets the user edit a service work order's header rows (GVZag) and their item rows (GVSta)
' through two grids and two overlay edit panels. Keys, double-clicks and buttons lead into the
' header and item edit routines, and LockBasicWindow switches between browsing mode (0), the
' header panel (1) and the item panel (2). The save routines check the inputs, fill clZag or
' clSta, and start a background thread that stores the record. The grid row is added or updated at
' once, without waiting for that thread. SnimiZagEnd and SnimiStaEnd then run with the result:
' they either replace the old ID (zagid or staid) with the new one, or remove the row and show the
' error. isNew, myFazRowIndex and myFasRowIndex link the panel being edited to its grid row.
Imports System
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Export
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Layout

Partial Public Class RadniNalogServisaForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Events"

    ''' <summary>
    ''' Enter opens the focused header for editing and Delete deletes it. The grid's own key
    ''' handling still runs, because e.Handled is not set.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call IzmjeniZaglavlje(False)
            Case Keys.Delete
                Call BrisiZaglavlje()
        End Select
    End Sub

    ''' <summary>
    ''' Row handle Integer.MinValue is DevExpress's InvalidRowHandle, so this indicator cell belongs
    ''' to no data row. It is drawn by default first and then covered with a semi-transparent red
    ''' fill and a red border.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = -2147483648 Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Dim myBrush As New System.Drawing.SolidBrush(Color.FromArgb(100, 255, 0, 0))
            e.Cache.FillRectangle(myBrush, rect)
            ' The border shrinks by one pixel in each direction so its right and bottom edges stay
            ' inside e.Bounds.
            rect.Height -= 1
            rect.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, rect)
        End If
        ' Data rows show a 1-based number: handle 0 shows "1", handle 4 shows "5". Group and
        ' special rows have negative handles and keep their default text.
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If
    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call IzmjeniStavku(True)
            Case Keys.Delete
                Call BrisiStavku()
        End Select
    End Sub

#End Region

    Private Sub GCSta_DoubleClick(sender As Object, e As System.EventArgs) Handles GCSta.DoubleClick
        Dim Info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        ' MousePosition is in screen coordinates, so it is converted to the grid control's client
        ' space before hit testing.
        Info = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))
        ' Only real data rows with a backing DataRow open the item editor. Headers, group rows and
        ' empty space are ignored.
        If Info.RowHandle >= 0 Then
            If GVSta.GetDataRow(Info.RowHandle) IsNot Nothing Then '-23 (RowHandle za GridView prilikom inserta)
                IzmjeniStavku(True)
            End If
        End If
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As System.EventArgs) Handles GCZag.DoubleClick
        Dim Info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        ' Same hit test as for the item grid, but on the header view. A valid row opens the header
        ' for editing.
        Info = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))
        If Info.RowHandle >= 0 Then
            If GVZag.GetDataRow(Info.RowHandle) IsNot Nothing Then '-23 (RowHandle za GridView prilikom inserta)
                IzmjeniZaglavlje(False)
            End If
        End If
    End Sub

    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        ' A right click on a column header opens the custom column menu. A left press stores its
        ' hit info in dragHitInfo for other handlers to read.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hi As GridHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
            Call gvZagPokaziMenuGoreLijevo(hi)
        ElseIf e.Button = MouseButtons.Left Then
            dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hi As GridHitInfo = GVSta.CalcHitInfo(New Point(e.X, e.Y))
            Call gvStaPokaziMenuGoreLijevo(hi)
        End If
    End Sub

#Region "Popup Menu"

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' Only a click on a column header shows the menu. A new GridViewGoreLijevoMenu is built
        ' for each click, bound to GVZag, and shown at the click point.
        If hi.HitTest = GridHitTest.Column Then
            Dim popupMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            popupMenu.Init(hi)
            popupMenu.Show(hi.HitPoint)
        End If
    End Sub

    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' Works like the header grid's menu, but the menu is bound to GVSta.
        If hi.HitTest = GridHitTest.Column Then
            Dim popupMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            popupMenu.Init(hi)
            popupMenu.Show(hi.HitPoint)
        End If
    End Sub

#End Region

#Region "Save, Cancel"

    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        ' Grid work happens only after SnimiStavku accepts the input and starts the save. When it
        ' returns False, the panel stays open with the user's input.
        If SnimiStavku() = True Then
            Sviraj("STAVKA")
            If isNew = True Then
                ' On the first item of an empty list, the grid may have no source yet. dtSta gets
                ' its schema cloned from the cached tblRMSta table and is then bound.
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                ' The new row is added with the temporary staid, and focus is moved onto it.
                ' SnimiStaEnd later finds the row by that ID and writes the stored ID into it.
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow()))
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                clSta.Dispose()
                ' After an insert, the panel is reset for the next new item, so several items can
                ' be entered in a row.
                Call NovaStavka(False)
            Else
                ' When editing, the grid row at myFasRowIndex gets the new values, and focus tries
                ' to move to the next row. Example: editing row 2 of 3 moves focus to row 3 and
                ' opens it. On the last row, MoveNext leaves the handle unchanged, so the panel
                ' closes and browsing mode returns.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                Dim oldFocusedRow As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                If oldFocusedRow = GVSta.FocusedRowHandle Then
                    clSta.Dispose()
                    Call SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    Call IzmjeniStavku(False)
                End If
            End If
            ButtonsEnabled()
        End If
    End Sub

    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ' Cancel throws away the item panel's input and returns to browsing without touching the
        ' grid.
        ClearStavke()
        SwitchControls(False)
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje(False)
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

    Private Sub btnPrint_Click_1(sender As Object, e As EventArgs) Handles btnPrint.Click
        Call Printaj(False, False, False)
    End Sub

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        ' Nothing happens when no header row is focused (InvalidRowHandle) or the focus is on the
        ' auto-filter row (-2147483646).
        If GVZag.FocusedRowHandle = -2147483648 Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        ' The focused header's ID is passed with the value 1. The header grid is then reloaded,
        ' and the item grid is filled for whichever header ends up focused, or cleared when no
        ' data row has focus.
        classServisiRM.RadniNaloziServisiranja_Zakljuci(GVZag.GetFocusedRowCellValue(colRMZ_ID), 1)
        PopulateGridZagPrekoKlaseAsync()
        If GVZag.FocusedRowHandle < 0 Then
            GCSta.DataSource = Nothing
        Else
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        End If

    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnVratiDefaultIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVratiDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        ' After a header save, the panel closes. For a new header, the old items are cleared from
        ' dtSta and focus moves to the add-item button, so items can be entered next.
        If SnimiZaglavlje() = True Then
            Call Sviraj("STAVKA")
            LockBasicWindow(0)
            If isNew = True Then
                ButtonsEnabled()
                If dtSta IsNot Nothing Then
                    dtSta.Rows.Clear()
                End If
                btnNovaStavka.Focus()
            End If
        End If
    End Sub

    Private Sub btnOzkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        Call Sviraj("OTKAZ")
    End Sub

#End Region

#Region "CRUD"

    Private Function SnimiZaglavlje() As Boolean
        ' Users whose trenutnoPravo is below 2 cannot save a header. The warning text depends on
        ' whether the header is new or an edit.
        If trenutnoPravo < 2 Then
            If isNew = True Then
                WarningMessage(LR(2179, -1))
            Else
                WarningMessage(LR(2169, -1))
            End If
            Return False
        End If
        Dim AllOk As Boolean = True
        Dim missingValues As String = ""
        Dim cEditSetFocus As Control = Nothing
        ' Empty required fields are gathered into one message. The heading line is added once,
        ' before the first missing field, and focus goes to the first empty control. Example: with
        ' customer and servicer both empty, the message is the heading, then " - " plus the
        ' customer label, then " - " plus the servicer label, and the cursor goes to txtNarucilac.
        If txtNarucilac.Text = "" Then
            missingValues = LR(176, -1) & vbNewLine
            missingValues = missingValues & " - " & lblNarucilac.Text & vbNewLine
            cEditSetFocus = txtNarucilac
        End If
        If txtServiser.Text = "" Then
            If missingValues = "" Then 'Ako je ovo prvi po redu onda upali cursor
                missingValues = LR(176, -1) & vbNewLine
                cEditSetFocus = txtServiser
            End If
            missingValues = missingValues & " - " & lblServiser.Text & vbNewLine
        End If
        If LookUpSkladistaNa.EditValue = Nothing Then
            If missingValues = "" Then 'Ako je ovo prvi po redu onda upali cursor
                missingValues = LR(176, -1) & vbNewLine
                cEditSetFocus = LookUpSkladistaNa
            End If
            missingValues = missingValues & " - " & lblSkladiste.Text & vbNewLine
        End If

        ' A code that was typed but has an empty name label did not resolve to a record. Each such
        ' field adds its own LR(177) line and entry, and focus only moves there if no earlier
        ' field has claimed it.
        If String.IsNullOrWhiteSpace(lbnNarucilac.Text) And Not String.IsNullOrWhiteSpace(txtNarucilac.Text) Then
            missingValues = missingValues & LR(177, -1) & vbNewLine
            missingValues = missingValues & " - " & lblNarucilac.Text & vbNewLine
            If cEditSetFocus Is Nothing Then cEditSetFocus = txtNarucilac
        End If
        If String.IsNullOrWhiteSpace(lbnServiser.Text) And Not String.IsNullOrWhiteSpace(txtServiser.Text) Then
            missingValues = missingValues & LR(177, -1) & vbNewLine
            missingValues = missingValues & " - " & lblServiser.Text & vbNewLine
            If cEditSetFocus Is Nothing Then cEditSetFocus = txtServiser
        End If
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            missingValues = missingValues & LR(177, -1) & vbNewLine
            missingValues = missingValues & " - " & lblObrJed.Text & vbNewLine
            If cEditSetFocus Is Nothing Then cEditSetFocus = txtObrJed
        End If
        If missingValues <> "" Then
            WarningMessage(missingValues & vbNewLine & LR(352, -1))
            cEditSetFocus.Focus()
            Return False
        End If

        ' A unit typed by the user wins. Without one, the customer's unit is used if the customer
        ' exists (its Naziv is not empty). Next comes the SKH_OBRJED of the warehouse selected in
        ' LookUpSkladistaNa. Last, the first unit returned by GetObrJedPrvuNasilno is used.
        Dim obrJed As String = txtObrJed.Text
        If String.IsNullOrEmpty(txtObrJed.Text) Then
            If Not String.IsNullOrWhiteSpace(txtNarucilac.Text) Then
                cPartner = New classPartneri(txtNarucilac.Text)
                If cPartner.Naziv <> "" Then
                    obrJed = cPartner.ObrJed
                End If
                cPartner.Dispose()
            End If
            If String.IsNullOrWhiteSpace(obrJed) Then
                obrJed = classSklad.cacheSklad.Rows.Find(LookUpSkladistaNa.EditValue)("SKH_OBRJED")
            End If
            If String.IsNullOrWhiteSpace(obrJed) Then  'prvi iz tabele
                Dim KojiSkladNije As String = ""
                obrJed = classObrJed.GetObrJedPrvuNasilno(KojiSkladNije)
            End If
        End If
        ' When the document date is empty, it takes the value of the header date.
        If deDatumIzdatnice.EditValue = Nothing Then deDatumIzdatnice.EditValue = deDatum.EditValue

        Cursor.Current = Cursors.WaitCursor
        missingValues = String.Empty
        ' clZag carries both the stored columns (P-prefixed) and the display-only customer name
        ' (F13). The same object then fills the grid row below.
        With clZag
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = CShort(LookUpSkladistaNa.EditValue)
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = obrJed
            .P09_RMZ_VD = VrsteDokumenata.RadniNalogServisa
            .P10_RMZ_PodVD = ""
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P24_RMZ_DOKPRATECI = txtBrojIzdatnice.Text
            .P25_RMZ_DATDOKPRATECI = deDatumIzdatnice.EditValue
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = GetFirma.DomVal
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P46_RMZ_TKM = ""
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Nothing

            .P13_RMZ_PARTNER = txtNarucilac.Text 'partnerid
            .P15_RMZ_PRIMALAC = txtServiser.Text 'Servis

            .P33_RMZ_POS_SIFRAOSIGURANJA = txtOznaka.Text

            .F13_PARTNERNAZIV = lbnNarucilac.Text
        End With
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' oldID holds the temporary zagid, so that SnimiZagEnd can find the grid row again
            ' when the background save completes. The thread is a background thread, so it does
            ' not keep the process alive on exit.
            Dim clSnimiZag As New classRMSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower, "", "")
            clSnimiZag.iTip = RMSource.TipRM.RadniNalogServisa
            clSnimiZag.pomocniDT = Nothing
            clSnimiZag.oldID = zagid
            SnimiZagThread = New Thread(AddressOf clSnimiZag.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
        Cursor.Current = Cursors.Default

        ' The grid is changed here, right after the thread starts, not after it finishes. A new
        ' header becomes a grid row with the temporary ID and gets focus, while an edit overwrites
        ' the row at myFazRowIndex.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If AllOk Then
                If isNew Then
                    ' isLoading is raised only around the row insert, so code that checks it can
                    ' see that this change was made by the program.
                    isLoading = True
                    dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow()))
                    isLoading = False
                    GCZag.RefreshDataSource()
                    myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
                    GVZag.FocusedRowHandle = myFazRowIndex
                Else
                    clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
                End If
            End If
        End If
        clZag.Dispose()
        Return AllOk

    End Function

    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ' OldID is the temporary ID the row was added with. LocateByValue returns InvalidRowHandle
        ' when the row is no longer in the view.
        Dim iRowHandle As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        ' A non-empty message means the save failed. The inserted row is removed. A numeric
        ' message is passed to LR as a resource number, and any other text is shown with a
        ' "CallBack: " prefix.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If iRowHandle <> -2147483648 AndAlso iRowHandle >= 0 Then GVZag.DeleteRow(iRowHandle)
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Return
        End If
        If iRowHandle <> -2147483648 AndAlso iRowHandle >= 0 Then
            ' Both the grid cell and the source DataRow get the new ID. GetDataSourceRowIndex maps
            ' the view handle to the table index, and these differ when the view is sorted or
            ' filtered.
            GVZag.SetRowCellValue(iRowHandle, colRMZ_ID, newID)
            dtZag.Rows(GVZag.GetDataSourceRowIndex(iRowHandle))("RMZ_ID") = newID
            btnNovaStavka.Enabled = True
            ' AcceptChanges marks every row of dtZag as unchanged, so the rows are no longer
            ' flagged as added or modified.
            dtZag.AcceptChanges()

        End If
    End Sub

    Private Function SnimiStavku() As Boolean
        ' Users whose trenutnoPravo is below 2 cannot save items, whether new or existing.
        If trenutnoPravo < 2 Then
            If isNew = True Then
                WarningMessage(LR(2180, -1))
            Else
                WarningMessage(LR(2180, -1))
            End If
            Return False
        End If

        Dim AllOk As Boolean = True
        Dim missingValues As String = ""
        Dim cEditSetFocus As Control = Nothing
        ' Uses the same scheme as the header check: one heading, then one line for each empty
        ' field, with focus on the first one. The fields are the article code and the quantity.
        If txtSifra.Text = "" Then
            missingValues = LR(176, -1) & vbNewLine
            missingValues = missingValues & " - " & lblSifra.Text & vbNewLine
            cEditSetFocus = txtSifra
        End If
        If ceKolicina.Text = "" Then
            If missingValues = "" Then 'Ako je ovo prvi po redu onda upali cursor
                missingValues = LR(176, -1) & vbNewLine
                cEditSetFocus = ceKolicina
            End If
            missingValues = missingValues & " - " & lblKolicina.Text & vbNewLine
        End If
        If missingValues <> "" Then
            WarningMessage(missingValues & vbNewLine & LR(352, -1))
            cEditSetFocus.Focus()
            Return False
        End If
        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P03_RMS_SIFRA = txtSifra.Text
            .P04_RMS_ULAZ = Decimal.Zero
            .P05_RMS_IZLAZ = ceKolicina.EditValue
            .P06_RMS_UNESENIBARKOD = String.Empty
            .P07_RMS_FC = Decimal.Zero
            .P08_RMS_ZAVISNI_NIV = Decimal.Zero
            ' Prices, tax rate, packaging, name and group come from myArtikalStruktura, the
            ' article data loaded for the code in txtSifra. All value totals are left at zero.
            .P09_RMS_NC = myArtikalStruktura.NC
            .P10_RMS_MARZA = Decimal.Zero
            .P11_RMS_VPC = myArtikalStruktura.VPC
            .P12_RMS_MPC = myArtikalStruktura.MPC
            .P13_RMS_POPUSTPOS = Decimal.Zero
            .P14_RMS_POPUSTV = Decimal.Zero
            .P15_RMS_POPUSTRACUNICA = String.Empty
            .P16_RMS_POPUSTOPIS = String.Empty
            .P17_RMS_TARIFA = myArtikalStruktura.Tarifa
            .P18_RMS_POREZPOS = myArtikalStruktura.PorezPos
            .P19_RMS_POREZ = Decimal.Zero
            .P20_RMS_ULAZNV = Decimal.Zero
            .P21_RMS_ULAZMARZAV = Decimal.Zero
            .P22_RMS_ULAZVPV = Decimal.Zero
            .P23_RMS_ULAZPOREZV = Decimal.Zero
            .P24_RMS_ULAZMPV = Decimal.Zero
            .P25_RMS_IZLAZNV = Decimal.Zero
            .P26_RMS_IZLAZMARZAV = Decimal.Zero
            .P27_RMS_IZLAZVPV = Decimal.Zero
            .P28_RMS_IZLAZPOREZV = Decimal.Zero
            .P29_RMS_IZLAZMPV = Decimal.Zero
            .P30_RMS_SERBR = txtSerBr.Text
            .P31_RMS_GARANCIJA = txtGarancija.Text
            .P32_RMS_ROK = String.Empty
            .P33_RMS_DODATNIOPIS = txtOpis.Text
            ' The two check boxes become the flags 1 or 0. The warehouse goes in only when the
            ' lookup shows text, and is an empty string otherwise.
            .P34_RMS_POS_PRINTORDER = If(ceCijenaNula.Checked, 1, 0)
            If LookUpSaSkladista.Text = "" Then
                .P36_RMS_POS_DOKTOR = ""
            Else
                .P36_RMS_POS_DOKTOR = LookUpSaSkladista.EditValue
            End If
            .P37_RMS_STATUS = If(ceUgradjeno.Checked, 1, 0)
            .P38_RMS_OTACID = 0
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F10_RMS_MARZAPOS = Decimal.Zero
        End With
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' oldID holds the temporary staid, which SnimiStaEnd uses to find the row. When
            ' offline, the method returns False, so btnSnimiSta_Click leaves the grid alone.
            Dim clSnimiSta As New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)
            clSnimiSta.iTip = RMSource.TipRM.RadniNalogServisa
            clSnimiSta.pomocniDS = Nothing
            clSnimiSta.oldID = staid
            SnimiStaThread = New Thread(AddressOf clSnimiSta.SnimiSta)
            SnimiStaThread.Name = "SnimiRMSta"
            SnimiStaThread.IsBackground = True
            SnimiStaThread.Start()
        Else
            OpcijaNijeDostupnaUOffLine()
            AllOk = False
        End If
        Return AllOk

    End Function

    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ' Works like SnimiZagEnd for items. On failure the row is removed from GVSta. On success
        ' the new RMS_ID is written to the dtSta row and then to the grid cell.
        Dim iRowHandle As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If iRowHandle <> -2147483648 AndAlso iRowHandle >= 0 Then GVSta.DeleteRow(iRowHandle)
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Return
        End If
        If iRowHandle <> -2147483648 AndAlso iRowHandle >= 0 Then
            ' The table index comes from the view handle, because the two differ when the view is
            ' sorted or filtered.
            Dim DataSourceRowIndex As Integer = GVSta.GetDataSourceRowIndex(iRowHandle)
            dtSta.Rows(DataSourceRowIndex)("RMS_ID") = newID
            GVSta.SetRowCellValue(iRowHandle, colRMS_ID, newID)
        End If
    End Sub

#End Region

#Region "IO"

    Private Sub ClearZaglavlje()
        txtBroj.Text = String.Empty
        deDatum.EditValue = Nothing
        txtNarucilac.Text = String.Empty
        lbnNarucilac.Text = String.Empty
        txtServiser.Text = String.Empty
        lbnServiser.Text = String.Empty
        LookUpSkladistaNa.EditValue = Nothing
        txtBrojIzdatnice.Text = String.Empty
        deDatumIzdatnice.EditValue = Nothing
        txtNapomena.Text = String.Empty
        txtOznaka.Text = ""
        txtObrJed.Text = String.Empty
        lbnObrJed.Text = String.Empty
    End Sub

    Private Sub ClearStavke()
        txtSifra.Text = String.Empty
        lbnNaziv.Text = String.Empty
        ' Quantity is reset to a formatted zero and not cleared, so it is never empty after a
        ' reset.
        ceKolicina.EditValue = FMDec(0D, gK)
        txtSerBr.Text = String.Empty
        txtOpis.Text = String.Empty
        LookUpSaSkladista.EditValue = Nothing
        ceUgradjeno.Checked = False
        ceCijenaNula.Checked = False
        txtGarancija.Text = ""
    End Sub

    Private Sub LockBasicWindow(ByVal iNacin As Int16)
        ' Mode 0 hides both panels and makes Esc trigger Exit. Mode 1 shows the header panel and
        ' mode 2 the item panel. Each panel is moved to the top-left corner and brought to the
        ' front, and Esc is mapped to that panel's Cancel button.
        Select Case iNacin
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                Me.CancelButton = btnIzlaz
            Case 1
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select
        ' Any mode other than 0 hides the browsing buttons and the container SCC, and takes GCSta
        ' out of the tab order, so Tab stays within the open panel.
        If iNacin = 0 Then
            SCC.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True
        Else
            SCC.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False
        End If
    End Sub

#End Region
End Class
