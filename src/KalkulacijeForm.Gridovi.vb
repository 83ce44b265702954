' Drives the calculation form's master-detail view: focusing a warehouse node in the TLV tree sets
' _Konto and the user's right, and starts loading header rows into GVZag. Focusing a header loads
' its item rows into both GCSta and GCSta2, plus the header's dependent costs and contract items.
' After each grid load, ButtonsEnabled recomputes which commands are available from the view mode,
' the row counts, the user's rights level and finally the GL_PRO check. The isLoading flag is
' shared by the tree and header focus handlers to suppress reloads while a load is under way.
' Mouse handlers on GVZag keep dragHitInfo so a header row can be dragged out as a string.
Imports LineWin
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the command state in three passes, where each later pass only ever disables. First
    ''' myPRIKAZ and the GVZag/GVSta row counts set a baseline, then the rights level for gFirmaGUID
    ''' turns off editing, and last ProvjeriProVerziju applies the GL_PRO limits. If the order
    ''' changed, the baseline pass would switch back on what rights or GL_PRO had just turned off.
    ''' myPozivalac is not read anywhere in the body.
    ''' </summary>
    Private Sub ButtonsEnabled(ByVal myPozivalac As String)
        'Provjera PRIKAZ radio grupe ce se desiti samo ako je predzadnji button Enable=true. Na ovaj nacin znamo da su buttons xtragrid update-ovani
        If myPRIKAZ = 0 Then
            ' With myPRIKAZ = 0 the quantity-distribution commands are off and everything else
            ' depends on row counts. For example, an empty header grid disables every
            ' header-dependent command but still leaves btnNovoZaglavlje on.
            btnRasporedNarucenihKolicina.Enabled = False
            btnRasporedSlobodniKolicina.Enabled = False
            cm_RasporedNarucenihKolicina.Enabled = False
            cm_RasporedSlobodnihKolicina.Enabled = False

            btnNovoZaglavlje.Enabled = True ' Ovo vise nema veze gdje smo, moguce odavde kreirati kalkulaciju

            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                subMenuImport.Enabled = True
                btnNovaStavka.Enabled = True
                btnSpajanjeKalkulacija.Enabled = True
                btnSpojiDvijeKalkulacije.Enabled = True
                btnKreiranjeKalkIzNarudzbi.Enabled = True
                cm_KalkIzNarudzbi.Enabled = True
                btnKreiranjeKalkIzPomocnih.Enabled = True
                ' Mobile readers need a header row and a nonzero GL_PRO; ProvjeriProVerziju
                ' repeats the GL_PRO check at the end anyway.
                If GL_PRO = 0 Then
                    btnMobilniCitaci.Enabled = False
                Else
                    btnMobilniCitaci.Enabled = True
                End If
                cm_VezaSaNarudzbama.Enabled = True
                btnVezaSaNarudzbama.Enabled = True
            Else
                btnIzmjeniZaglavlje.Enabled = False
                subMenuImport.Enabled = False
                btnNovaStavka.Enabled = False
                btnSpajanjeKalkulacija.Enabled = False
                btnSpojiDvijeKalkulacije.Enabled = False
                btnKreiranjeKalkIzNarudzbi.Enabled = False
                cm_KalkIzNarudzbi.Enabled = False
                btnMobilniCitaci.Enabled = False
                btnKreiranjeKalkIzPomocnih.Enabled = False
                cm_VezaSaNarudzbama.Enabled = False
                btnVezaSaNarudzbama.Enabled = False
            End If

            ' Item-level commands (edit, print, posting, exports, naming, price control, cost
            ' distribution) need at least one row in GVSta.
            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True

                btnExportJedinicneDeklaracije.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnGenerisanjeNaimenovanja.Enabled = True

                btnKontrolaCijena.Enabled = True
                cm_KontrolaCijena.Enabled = True
                cm_RasporedZavTroskova.Enabled = True

                btnServisRasporedZavTroskova.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False

                btnExportJedinicneDeklaracije.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnGenerisanjeNaimenovanja.Enabled = False

                btnKontrolaCijena.Enabled = False
                cm_KontrolaCijena.Enabled = False
                cm_RasporedZavTroskova.Enabled = False

                btnServisRasporedZavTroskova.Enabled = False
            End If
        Else
            ' In any nonzero myPRIKAZ mode, distribution is enabled and every create, edit, import
            ' and posting command is off whatever the row counts are. Only the order link follows
            ' the header count, and only print, export and price control follow the item count.
            btnRasporedNarucenihKolicina.Enabled = True
            btnRasporedSlobodniKolicina.Enabled = True
            cm_RasporedNarucenihKolicina.Enabled = True
            cm_RasporedSlobodnihKolicina.Enabled = True

            'Ove tri vrste disable-u. Uglavno vrste koje nisu potrosni po default

            btnKreiranjeKalkIzPomocnih.Enabled = False
            btnKnjizi.Enabled = False

            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            subMenuImport.Enabled = False
            btnMobilniCitaci.Enabled = False

            btnSpajanjeKalkulacija.Enabled = False
            btnSpojiDvijeKalkulacije.Enabled = False
            btnGenerisanjeNaimenovanja.Enabled = False
            btnKreiranjeKalkIzNarudzbi.Enabled = False
            cm_KalkIzNarudzbi.Enabled = False
            cm_RasporedZavTroskova.Enabled = False
            btnServisRasporedZavTroskova.Enabled = False
            If GVZag.RowCount > 0 Then
                cm_VezaSaNarudzbama.Enabled = True
                btnVezaSaNarudzbama.Enabled = True
            Else
                cm_VezaSaNarudzbama.Enabled = False
                btnVezaSaNarudzbama.Enabled = False
            End If
            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True

                btnExportJedinicneDeklaracije.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True

                btnKontrolaCijena.Enabled = True
                cm_KontrolaCijena.Enabled = True
            Else
                btnPrint.Enabled = False

                btnExportJedinicneDeklaracije.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False

                btnKontrolaCijena.Enabled = False
                cm_KontrolaCijena.Enabled = False
            End If

        End If

        'SecurityActions
        If GetUser.UserRights.Item(gFirmaGUID).Kalkulacije < 2 Then
            'Nema nikakvu
            cm_VezaSaNarudzbama.Enabled = False
            ' Rights below 2 disable every create, edit, import, copy and merge command. This pass
            ' touches only those controls, so the print and export states set above stay as they
            ' were.
            btnVezaSaNarudzbama.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnMobilniCitaci.Enabled = False
            subMenuImport.Enabled = False
            cm_Kopiranje.Enabled = False
            btnGenerisanjeNaimenovanja.Enabled = False
            btnSpajanjeKalkulacija.Enabled = False
            btnSpojiDvijeKalkulacije.Enabled = False
            btnKreiranjeKalkIzNarudzbi.Enabled = False
            cm_KalkIzNarudzbi.Enabled = False
            cm_RasporedZavTroskova.Enabled = False
            btnServisRasporedZavTroskova.Enabled = False
            btnKreiranjeKalkIzPomocnih.Enabled = False
        ElseIf GetUser.UserRights.Item(gFirmaGUID).Kalkulacije = 2 Then
            'Read Only
            cm_VezaSaNarudzbama.Enabled = False
            ' Levels 2 and 4 disable the same seven controls: the order link, header and item
            ' editing, naming and cost distribution. Creating new headers and items keeps its
            ' baseline state. Level 3, and any value not matched here, leaves the baseline
            ' unchanged.
            btnVezaSaNarudzbama.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnGenerisanjeNaimenovanja.Enabled = False
            cm_RasporedZavTroskova.Enabled = False
            btnServisRasporedZavTroskova.Enabled = False
        ElseIf GetUser.UserRights.Item(gFirmaGUID).Kalkulacije = 3 Then
            'FULL
        ElseIf GetUser.UserRights.Item(gFirmaGUID).Kalkulacije = 4 Then
            cm_VezaSaNarudzbama.Enabled = False
            btnVezaSaNarudzbama.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnGenerisanjeNaimenovanja.Enabled = False
            cm_RasporedZavTroskova.Enabled = False
            btnServisRasporedZavTroskova.Enabled = False
        End If

        ' Runs last so the GL_PRO restrictions win over every earlier pass.
        ProvjeriProVerziju()
    End Sub

    Private Sub ProvjeriProVerziju()
        ' When GL_PRO is 0 this also disables several print commands that no other method in this
        ' file touches, so their state otherwise comes from elsewhere.
        If GL_PRO = 0 Then
            btnMobilniCitaci.Enabled = False
            btnKreiranjeKalkIzNarudzbi.Enabled = False
            cm_KalkIzNarudzbi.Enabled = False
            cm_KontrolaCijena.Enabled = False
            btnKontrolaCijena.Enabled = False
            btnPrintEvidencijaMaterijala.Enabled = False
            btnPrintCarinskihTarifaStanje.Enabled = False
            btnPrintUlazSpedicija.Enabled = False
            btnPrintRazduzniList.Enabled = False
            btnPrintRazduzniListDodatak.Enabled = False
            btnPrintZbirnoPrintanje.Enabled = False
            cm_VezaSaNarudzbama.Enabled = False
            btnVezaSaNarudzbama.Enabled = False
        End If
    End Sub

    Private Sub PopulateTLV()
        ' Fetches the warehouse list for VrstaSkladista. A null or empty result warns the user,
        ' disables the main commands and the year selector, and returns before any grid is loaded.
        dtTLV = classSklad.PopulateSkladistaTLV(VrstaSkladista, True, -1)

        If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then
            WarningMessage(LR(1395, -1))

            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnKnjizi.Enabled = False
            cboGodina.Enabled = False
            Exit Sub
        End If

        dvTLV = dtTLV.DefaultView
        ' Sorting the view by ID fixes the node order that UpdateTLVThreadSafe relies on when it
        ' moves to the next node.
        dvTLV.Sort = "ID"

        ' Binding is posted through BeginInvoke, so UpdateTLVThreadSafe runs on the thread that
        ' owns TLV's handle rather than the caller's thread.
        TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))
    End Sub

    Private Sub UpdateTLVThreadSafe()
        TLV.DataSource = dvTLV
        TLV.ExpandAll()

        ' With more than one node, focus steps to the next node of the fully expanded tree. The
        ' right is set from that node's tlvSKL_ID value and _Konto from its display text, then
        ' headers load asynchronously and PopulateSvega runs. With zero or one node, _Konto
        ' becomes -1 and the user gets no rights, so nothing is loaded.
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))
            PopulateGridZagPrekoKlaseAsync()
            PopulateSvega()
        Else
            _Konto = -1
            trenutnoPravo = PravaKorisnika.BezPrava
        End If


    End Sub

    ''' <summary>
    ''' Acts only when isLoading is False and sets it to True before the async header load. Further
    ''' tree or header focus changes are then ignored until isLoading is cleared again. _Konto is
    ''' assigned from the node's display text by implicit conversion here, not CShort.
    ''' </summary>
    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        If isLoading = False Then
            isLoading = True
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            PopulateGridZagPrekoKlaseAsync()
        End If
    End Sub

    ''' <summary>
    ''' Paints the focused node itself with the system highlight brushes and sets Handled, so the
    ''' default drawing of that cell is skipped.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(sender As Object, e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat())
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Image index 0 marks top-level nodes, 2 a focused child node and 1 any other child node.
    ''' </summary>
    Private Sub TLV_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        Else
            If e.FocusedNode = True Then
                e.NodeImageIndex = 2
            Else
                e.NodeImageIndex = 1
            End If
        End If
    End Sub

    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)

        Dim TipGodine As Int16
        Dim GOD As Int16
        Dim GOD1 As Int16

        ' The year selector chooses the query type. "Dnevnik" gives type 0 with both years 0.
        ' Non-numeric text is split on "-", so "A-B" gives type 1 with GOD = A and GOD1 = B, and
        ' such text must contain a dash or godina(1) throws. A plain number N gives type 2 with
        ' GOD = 0 and GOD1 = N.
        If cboGodina.EditValue = "Dnevnik" Then
            TipGodine = 0
            GOD = 0
            GOD1 = 0

        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            TipGodine = 1
            Dim godina() As String = cboGodina.EditValue.ToString.Split("-")
            GOD = godina(0).ToString
            GOD1 = godina(1).ToString
        Else
            TipGodine = 2
            GOD = 0
            GOD1 = cboGodina.EditValue
        End If

        ' GOD1 is passed before GOD, matching the argument order PopulateGridZagKalk takes.
        dtZag = classRMZag.PopulateGridZagKalk(_Konto, CShort(vrstaDokumenta), TipGodine, GOD1, GOD)

        ' Selection is cleared and the first row focused after binding, and ButtonsEnabled runs
        ' afterwards, so the row counts it reads come from the new data.
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If

        Call ButtonsEnabled("PopulateGridZaglavlja")
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Loads items only while a header row is focused. The same DataTable is bound to GCSta and
    ''' GCSta2, so both grids show the same rows. Otherwise both grids are cleared, and
    ''' ButtonsEnabled then sees zero item rows.
    ''' </summary>
    Private Sub PopulateGridStavke(ZagID As Integer)
        'ucitavanje stavki
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            dtSta = classRMSta.PopulateGridStaKalk(ZagID)
            GCSta.DataSource = dtSta
            GCSta2.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
        Else
            GCSta.DataSource = Nothing
            GCSta2.DataSource = Nothing
        End If

        Call ButtonsEnabled("PopulateGridStavki")
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim hi As GridHitInfo
        Dim localGrid As DevExpress.XtraGrid.GridControl = TryCast(sender, GridControl)

        ' MousePosition is in screen coordinates, so it is converted to the grid's client
        ' coordinates before hit-testing. Only data rows (handle >= 0) with a backing DataRow open
        ' the header editor; group rows have negative handles.
        hi = GVZag.CalcHitInfo(localGrid.PointToClient(MousePosition))
        If hi.RowHandle >= 0 Then
            If GVZag.GetDataRow(hi.RowHandle) IsNot Nothing Then
                IzmjeniZaglavlje()
            End If
        End If
    End Sub

    Private Sub GVZag_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        If e.Column.FieldName = "RMZ_DOK" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVZag.GetRowCellDisplayText(e.RowHandle, colRMZ_ID)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' The indicator cell with no row (InvalidRowHandle) is painted normally first, then
        ' overlaid with semi-transparent red (alpha 100). The border rectangle is shrunk by one
        ' pixel so its right and bottom edges fall inside the bounds.
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds

            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    ''' <summary>
    ''' Skipped while isLoading is True. For a data row it sets the right from the header's
    ''' warehouse, loads its items by RMZ_ID and loads dependent costs asynchronously. Contract
    ''' items are fetched only when online and RMZ_REAL_UGOVORID is nonzero. A negative handle
    ''' clears both item grids without calling ButtonsEnabled.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If Not isLoading Then
            If GVZag.FocusedRowHandle >= 0 Then
                PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE))
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID))
                LoadZavisnihTroskovaStavkaAsync(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID))
                If gOnlineOffLine = OnlineOffLine.OnLine AndAlso GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_REAL_UGOVORID) <> 0 Then
                    NapuniUgovorneStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_REAL_UGOVORID))
                End If
            Else
                GCSta.DataSource = Nothing
                GCSta2.DataSource = Nothing
            End If
        End If
    End Sub

    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        ' Enter opens the focused header for editing and Delete deletes it.
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub

    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds

            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)

        End If
        ' Row numbers shown in the indicator are 1-based, so handle 0 displays "1".
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If
    End Sub

    Private Sub GVSta_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ID)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If

        'Podrska za FEFO3
        If e.Column.FieldName = "RMS_ROK" AndAlso GetFirma.PracenjeFEFO = 3 AndAlso e.RowHandle >= 0 Then
            ' FEFO3 colouring applies only to RMS_ROK cells when the firm's PracenjeFEFO is 3, and
            ' only to items whose code has exactly 11 characters. Both header dates come from the
            ' focused GVZag row as strings.
            Dim sifra As String = GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_SIFRA)
            Dim datPrateci As String = GVZag.GetFocusedRowCellValue(colRMZ_DATDOKPRATECI)
            Dim datDok As String = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)

            If sifra.Length = 11 Then
                Dim DDM As Date
                Try
                    ' The expiry text is converted to a Date. If the conversion fails, the cell
                    ' gets a transparent background and no status check is made.
                    DDM = GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ROK)
                Catch
                    e.Appearance.BackColor = Color.Transparent
                    Return
                End Try

                ' The status result maps 0 to transparent, 1 to orange and any other value to red.
                Select Case clsFEFO3.StatusStavke(sifra, datDok, datPrateci, DDM, 6)
                    Case 0
                        e.Appearance.BackColor = Color.Transparent
                    Case 1
                        e.Appearance.BackColor = Color.Orange
                    Case Else
                        e.Appearance.BackColor = Color.Red
                End Select
            End If
        End If

    End Sub

    Private Sub GVSta2_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GVSta2.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVSta2.GetRowCellDisplayText(e.RowHandle, colRMS_ID2)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub


    Private Sub GVSta_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown
        ' Enter opens the focused item for editing and Delete deletes it.
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        Dim hi As GridHitInfo
        Dim localGrid As DevExpress.XtraGrid.GridControl = TryCast(sender, GridControl)

        ' Same hit test as the header double-click: only a real data row under the pointer opens
        ' the item editor.
        hi = GVSta.CalcHitInfo(localGrid.PointToClient(MousePosition))
        If hi.RowHandle >= 0 Then
            If GVSta.GetDataRow(hi.RowHandle) IsNot Nothing Then
                IzmjeniStavku(True)
            End If
        End If
    End Sub
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            'prikazuje meni
            Dim hitInfo As GridHitInfo
            ' A right click shows the header context menu for whatever the click hit. A left click
            ' only records the hit point, which GVZag_MouseMove later uses to decide whether a
            ' drag has started.
            hitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
            gvZagPokaziMenuGoreLijevo(hitInfo)
            '/prikazuje meni
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            '   drag & drop
            dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub GVZag_MouseMove(sender As Object, e As MouseEventArgs) Handles GVZag.MouseMove
        If dragHitInfo IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
            ' A drag starts only once the pointer leaves a DragSize rectangle centred on the press
            ' point. For example, with a 4x4 DragSize and a press at (100,50), the rectangle spans
            ' (98,48) to (102,52), so moving to (103,50) starts the drag. It must also have begun
            ' on a row or its indicator.
            Dim rectSelected As New Rectangle(New Point(dragHitInfo.HitPoint.X - SystemInformation.DragSize.Width \ 2, dragHitInfo.HitPoint.Y - SystemInformation.DragSize.Height \ 2), SystemInformation.DragSize)
            If rectSelected.Contains(New Point(e.X, e.Y)) = False AndAlso (dragHitInfo.InRow Or dragHitInfo.HitTest = GridHitTest.RowIndicator) Then
                ' The header row is turned into a string by PretvoriDataRow and offered with the
                ' Move effect.
                Dim data As String = PretvoriDataRow(GVZag.GetDataRow(dragHitInfo.RowHandle))
                'prevucena stavka
                GCZag.DoDragDrop(data, DragDropEffects.Move)
            End If
        End If
    End Sub

End Class
