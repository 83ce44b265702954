' Manages the dependent-cost grid and the item totals on the calculation form. A dependent-cost
' row is deleted after a yes/no prompt, or added or edited through ZavisniCallBack. Online, that
' callback writes straight to the grid's bound DataTable. Otherwise it writes to the cached table
' tblRMZavisni and then calls PopulateGridZavisnihAsync for the header. PrikazKalkulacijeUStavci
' adds up the item rows into the calculation totals, taking the focused or new item from its
' editors. Other handlers set item fields by entry type, copy suggested prices on PageDown
' (Keys.Next), load the tender lookup, open the price-control report and apply discount details
' before calling PreracunStavki.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing unless a data row is focused (non-negative handle). Otherwise it shows the
    ''' localized prompt with the cost's TRO_NAZIV and deletes the row only when the shared gYesNo
    ''' answer is true.
    ''' </summary>
    Private Sub BrisiZavisniTrosak()
        If GVZavTroskovi.FocusedRowHandle >= 0 Then
            Dim Naziv As String = modPomocneFunkcije.LR(2362, -1) 'Vi ste odabrali brisanje zavisnog troška: 
            modPomocneFunkcije.ShowYesNo(Naziv, CStr(GVZavTroskovi.GetRowCellValue(GVZavTroskovi.FocusedRowHandle, colTRO_NAZIV)), "lorneTra EDI", False)

            If gYesNo Then
                GVZavTroskovi.DeleteRow(GVZavTroskovi.FocusedRowHandle)

                ' AcceptChanges right after DeleteRow removes the row from the DataTable
                ' completely, so no row in Deleted state is left for later change tracking.
                CType(GCZavTroskovi.DataSource, DataTable).AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' jeNovi chooses between building a new row and updating the row whose primary key equals
    ''' KZ_ID. For an edit, KZ_ID must match a row already in the target table. Both branches write
    ''' the same set of columns.
    ''' </summary>
    Private Sub ZavisniCallBack(ByVal jeNovi As Boolean,
                                ByVal KZ_ID As Integer,
                                ByVal zagID As Integer,
                                ByVal troID As Integer,
                                ByVal troNaziv As String,
                                ByVal dobavljac As String,
                                ByVal dobavljacNaziv As String,
                                ByVal kontoDobavljaca As String,
                                ByVal DOK As String,
                                ByVal datDok As DateTime,
                                ByVal PDVKnjiga As Int16,
                                ByVal KontoOsnovica As String,
                                ByVal decOsnovica As Decimal,
                                ByVal kontoPDV As String,
                                ByVal decPDV As Decimal,
                                ByVal decIznos As Decimal,
                                ByVal VD As Int16,
                                ByVal TipZavisnogTroska As Int16,
                                ByVal decOsnovicaCarina As Decimal,
                                ByVal kontoPDVKUF As String,
                                ByVal kontoCarinaKUF As String,
                                ByVal SpediterPlaca As Byte)

        '### OFFLINE
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            ' A grid with no source yet gets an empty Clone of the cached tblRMZavisni. Clone
            ' copies the schema and primary key but no rows, so the NewRow and Rows.Find calls
            ' below work against it.
            If (GCZavTroskovi.DataSource Is Nothing) Then
                GCZavTroskovi.DataSource = classRMOffLine.cachoRM.Tables("tblRMZavisni").Clone
            End If

            Dim workrow As DataRow

            If jeNovi = True Then
                workrow = CType(GCZavTroskovi.DataSource, DataTable).NewRow
            Else
                workrow = CType(GCZavTroskovi.DataSource, DataTable).Rows.Find(KZ_ID)
                ' AcceptChanges first sets the found row to Unchanged, so the assignments below
                ' leave it Modified against the values it held just before this call.
                workrow.AcceptChanges()
            End If

            workrow("KZ_ID") = KZ_ID
            workrow("ZAG_ID") = zagID
            workrow("KZ_TRO_ID") = troID
            workrow("TRO_NAZIV") = troNaziv
            workrow("KZ_DOBAVLJAC") = dobavljac
            workrow("P_NAZIV") = dobavljacNaziv
            workrow("KZ_DOK") = DOK
            workrow("KZ_DATDOK") = datDok
            workrow("KZ_PDVKNJIGA") = PDVKnjiga
            workrow("KZ_IZNOS") = decIznos
            workrow("KZ_OSNOVICA") = decOsnovica
            workrow("KZ_PDV") = decPDV
            workrow("KZ_VD") = vrstaDokumenta
            workrow("KZ_KONTODOBAVLJACA") = kontoDobavljaca
            workrow("KZ_KONTOOSNOVICA") = KontoOsnovica
            workrow("KZ_KONTOPDV") = kontoPDV
            workrow("TRO_CARINA") = TipZavisnogTroska
            workrow("KZ_OSNOVICA_CARINA") = decOsnovicaCarina
            workrow("KZ_KONTOPDVKUF") = kontoPDVKUF
            workrow("KZ_KONTOCARINAKUF") = kontoCarinaKUF
            workrow("KZ_SPEDITERPLACA") = SpediterPlaca

            If jeNovi Then
                ' A new row belongs to the table only once it is added. An edited row is already
                ' in it.
                CType(GCZavTroskovi.DataSource, DataTable).Rows.Add(workrow)
            End If
        Else
            Dim workrow As DataRow

            If jeNovi = True Then
                ' Offline, the row is built in the shared cache table instead of the grid's own
                ' source.
                workrow = classRMOffLine.cachoRM.Tables("tblRMZavisni").NewRow
            Else
                workrow = classRMOffLine.cachoRM.Tables("tblRMZavisni").Rows.Find(KZ_ID)
                workrow.AcceptChanges()
            End If

            workrow("KZ_ID") = KZ_ID
            workrow("ZAG_ID") = zagID
            workrow("KZ_TRO_ID") = troID
            workrow("TRO_NAZIV") = troNaziv
            workrow("KZ_DOBAVLJAC") = dobavljac
            workrow("P_NAZIV") = dobavljacNaziv
            workrow("KZ_DOK") = DOK
            workrow("KZ_DATDOK") = datDok
            workrow("KZ_PDVKNJIGA") = PDVKnjiga
            workrow("KZ_IZNOS") = decIznos
            workrow("KZ_OSNOVICA") = decOsnovica
            workrow("KZ_PDV") = decPDV
            workrow("KZ_VD") = vrstaDokumenta
            workrow("KZ_KONTODOBAVLJACA") = kontoDobavljaca
            workrow("KZ_KONTOOSNOVICA") = KontoOsnovica
            workrow("KZ_KONTOPDV") = kontoPDV
            workrow("TRO_CARINA") = TipZavisnogTroska
            workrow("KZ_OSNOVICA_CARINA") = decOsnovicaCarina
            workrow("KZ_KONTOPDVKUF") = kontoPDVKUF
            workrow("KZ_KONTOCARINAKUF") = kontoCarinaKUF
            workrow("KZ_SPEDITERPLACA") = SpediterPlaca

            If jeNovi = True Then
                classRMOffLine.cachoRM.Tables("tblRMZavisni").Rows.Add(workrow)
            End If
            ' Only this branch calls PopulateGridZavisnihAsync with the header id, because the
            ' online branch has already changed the table the grid is bound to.
            PopulateGridZavisnihAsync(zagID)
        End If
    End Sub

    ''' <summary>
    ''' Enter edits the focused dependent cost and Delete removes it, using the same routines as the
    ''' mouse and confirmation paths.
    ''' </summary>
    Private Sub GVZavTroskovi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVZavTroskovi.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZavisni()
            Case Keys.Delete
                BrisiZavisniTrosak()
        End Select
    End Sub

    Private Sub GVZavTroskovi_RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs) Handles GVZavTroskovi.RowClick
        ' Only a left-button double click (or more) on a data row opens editing. Clicks on
        ' negative handles are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                IzmjeniZavisni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each total adds, for every grid row, the per-row cell times that row's RMS_ULAZ. The current
    ''' item instead contributes its editor values as they stand. With novaStavka false, the focused
    ''' row uses the editors in place of its grid cells. With novaStavka true, every grid row is
    ''' read from the grid and the editors are added once after the loop. Example: rows with RMS_FC
    ''' 10 and 5, RMS_ULAZ 3 and 2, row 1 focused and FCStavka at 12 give 30 + 12 = 42.
    ''' </summary>
    Private Sub PrikazKalkulacijeUStavci(ByVal novaStavka As Boolean)
        Dim rb As Integer
        Dim decFCKalk As Decimal = 0
        Dim PopustSta As Decimal = 0
        Dim decNetoFCKalk As Decimal = 0
        Dim decNetoFCKMKalk As Decimal = 0
        Dim decZavisniStavka As Decimal = 0
        Dim decNCKalk As Decimal = 0
        Dim MarzaStStavka As Decimal = 0
        Dim decVPCKalk As Decimal = 0
        Dim decPorezKalk As Decimal = 0
        Dim decMPCKalk As Decimal = 0


        For rb = 0 To GVSta.RowCount - 1
            If novaStavka Then
                decFCKalk += GVSta.GetRowCellValue(rb, colRMS_FC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                PopustSta += GVSta.GetRowCellValue(rb, colRMS_POPUSTV) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decNetoFCKalk += (GVSta.GetRowCellValue(rb, colRMS_FC) - GVSta.GetRowCellValue(rb, colRMS_POPUSTV)) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                ' The net foreign amount is multiplied by the rate typed in txtKursValutaA, so
                ' that text must convert with CDec for the loop to finish.
                decNetoFCKMKalk += (GVSta.GetRowCellValue(rb, colRMS_FC) - GVSta.GetRowCellValue(rb, colRMS_POPUSTV)) * GVSta.GetRowCellValue(rb, colRMS_ULAZ) * CDec(txtKursValutaA.Text)
                decZavisniStavka += GVSta.GetRowCellValue(rb, colRMS_ZAVISNI_NIV) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decNCKalk += GVSta.GetRowCellValue(rb, colRMS_NC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                MarzaStStavka += GVSta.GetRowCellValue(rb, colRMS_MARZA) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decVPCKalk += GVSta.GetRowCellValue(rb, colRMS_VPC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decPorezKalk += GVSta.GetRowCellValue(rb, colRMS_POREZ) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decMPCKalk += GVSta.GetRowCellValue(rb, colRMS_MPC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)

            ElseIf GVSta.FocusedRowHandle = rb Then
                decFCKalk += FCStavka.EditValue
                PopustSta += PopustStavka.EditValue
                ' Editor values enter the sums with no RMS_ULAZ factor, unlike the grid cells in
                ' the other branches.
                decNetoFCKalk += FCStavka.EditValue - PopustStavka.EditValue
                decNetoFCKMKalk += NetoFCKMStavka.EditValue
                decZavisniStavka += ZavisniStavka.EditValue
                decNCKalk += NCStavka.EditValue
                MarzaStStavka += MarzaStavka.EditValue
                decVPCKalk += VPCStavka.EditValue
                decPorezKalk += PorezStavka.EditValue
                decMPCKalk += MPCStavka.EditValue
            Else
                decFCKalk += GVSta.GetRowCellValue(rb, colRMS_FC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                PopustSta += GVSta.GetRowCellValue(rb, colRMS_POPUSTV) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decNetoFCKalk += (GVSta.GetRowCellValue(rb, colRMS_FC) - GVSta.GetRowCellValue(rb, colRMS_POPUSTV)) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decNetoFCKMKalk += (GVSta.GetRowCellValue(rb, colRMS_FC) - GVSta.GetRowCellValue(rb, colRMS_POPUSTV)) * GVSta.GetRowCellValue(rb, colRMS_ULAZ) * CDec(txtKursValutaA.Text)
                decZavisniStavka += GVSta.GetRowCellValue(rb, colRMS_ZAVISNI_NIV) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decNCKalk += GVSta.GetRowCellValue(rb, colRMS_NC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                MarzaStStavka += GVSta.GetRowCellValue(rb, colRMS_MARZA) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decVPCKalk += GVSta.GetRowCellValue(rb, colRMS_VPC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decPorezKalk += GVSta.GetRowCellValue(rb, colRMS_POREZ) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
                decMPCKalk += GVSta.GetRowCellValue(rb, colRMS_MPC) * GVSta.GetRowCellValue(rb, colRMS_ULAZ)
            End If
        Next

        ' A new item is not a grid row yet, so its editor values are added once here after all
        ' grid rows.
        If novaStavka Then
            decFCKalk += FCStavka.EditValue
            PopustSta += PopustStavka.EditValue
            decNetoFCKalk += FCStavka.EditValue - PopustStavka.EditValue
            decNetoFCKMKalk += NetoFCKMStavka.EditValue
            decZavisniStavka += ZavisniStavka.EditValue
            decNCKalk += NCStavka.EditValue
            MarzaStStavka += MarzaStavka.EditValue
            decVPCKalk += VPCStavka.EditValue
            decPorezKalk += PorezStavka.EditValue
            decMPCKalk += MPCStavka.EditValue
        End If

        ' Every total is passed through FMDec with 2 before it is shown in its summary editor.
        FCKalk.EditValue = modPomocneFunkcije.FMDec(decFCKalk, 2)
        PopustKalk.EditValue = modPomocneFunkcije.FMDec(PopustSta, 2)
        NetoFCKalk.EditValue = modPomocneFunkcije.FMDec(decNetoFCKalk, 2)
        NetoFCKMKalk.EditValue = modPomocneFunkcije.FMDec(decNetoFCKMKalk, 2)
        ZavisniKalk.EditValue = modPomocneFunkcije.FMDec(decZavisniStavka, 2)
        NCKalk.EditValue = modPomocneFunkcije.FMDec(decNCKalk, 2)
        MarzaKalk.EditValue = modPomocneFunkcije.FMDec(MarzaStStavka, 2)
        VPCKalk.EditValue = modPomocneFunkcije.FMDec(decVPCKalk, 2)
        PorezKalk.EditValue = modPomocneFunkcije.FMDec(decPorezKalk, 2)
        MPCKalk.EditValue = modPomocneFunkcije.FMDec(decMPCKalk, 2)
    End Sub

    ''' <summary>
    ''' Case 0 disables and locks the tariff and naming fields, takes them out of tab order and
    ''' clears bMozeClickKurs_i_Zavisni. Case 2 reverses all of that. Case 1 sets only the flag and
    ''' leaves the fields as an earlier call set them. Any other value changes nothing.
    ''' </summary>
    Private Sub PostavljanjePoljaNaStavci(ByVal VrstaUnosa As Int16)
        Select Case VrstaUnosa
            Case 0 'Klasicni (nema tenderskog)

                txtCarinskaTarifaA.Enabled = False
                txtNaimenovanjeA.Enabled = False

                txtCarinskaTarifaA.Properties.ReadOnly = True
                txtNaimenovanjeA.Properties.ReadOnly = True

                txtCarinskaTarifaA.TabStop = False
                txtNaimenovanjeA.TabStop = False

                bMozeClickKurs_i_Zavisni = False

            Case 1 'Klasicni (ima tenderski)

                bMozeClickKurs_i_Zavisni = True

            Case 2 'Uvozni

                txtCarinskaTarifaA.Enabled = True
                txtNaimenovanjeA.Enabled = True

                txtCarinskaTarifaA.Properties.ReadOnly = False
                txtNaimenovanjeA.Properties.ReadOnly = False

                txtCarinskaTarifaA.TabStop = True
                txtNaimenovanjeA.TabStop = True

                bMozeClickKurs_i_Zavisni = True

        End Select
    End Sub

    Private Sub ceVPC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ceVPCA.KeyDown
        ' PageDown copies the price shown in lbbVPC into the editor, then PreracunStavki
        ' recomputes the item from this field.
        If e.KeyCode = Keys.Next Then
            ceVPCA.EditValue = CDec(lbbVPC.Text)
            PreracunStavki(ceVPCA)
        End If
    End Sub

    Private Sub ceMPC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ceMPCA.KeyDown
        ' Same as the VPC handler, using the price in lbbMPC.
        If e.KeyCode = Keys.Next Then
            ceMPCA.EditValue = CDec(lbbMPC.Text)
            PreracunStavki(ceMPCA)
        End If
    End Sub

    Private Sub ceMarzaPos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ceMarzaPosA.KeyDown
        ' Same pattern, copying the value from ceMarzaPosLBB.
        If e.KeyCode = Keys.Next Then
            ceMarzaPosA.EditValue = ceMarzaPosLBB.EditValue
            PreracunStavki(ceMarzaPosA)
        End If
    End Sub

    Private Sub KontrolaCijenaIzvjestaj()
        If GVSta.RowCount = 0 Then Exit Sub
        ' No report is opened when the header grid's focused handle equals either of these two
        ' special values.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' The report opens non-modally as a child of this form's MDI parent, for the focused
        ' header's RMZ_ID.
        Dim kontrolaCijenaForm As New RMKontrolaCijenaForm(vrstaDokumenta) With {
            .MdiParent = Me.MdiParent,
            .zagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        }

        kontrolaCijenaForm.Show()
    End Sub

    Private Sub deDatum_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles deDatum.Validating
        Dim Datumpolje As DevExpress.XtraEditors.DateEdit = sender
        ' An empty date skips the check. Any other date is passed to ProvjeriTekucuGodinu.
        If Datumpolje.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(CDate(Datumpolje.EditValue))
        End If
    End Sub

    Private Sub PopulateLookupTenderi(naDan As DateTime, zaPartnera As String)
        ' When ImaLicencuSLobodnihUgovora returns true, the partner argument becomes "%" instead
        ' of the given partner.
        If ImaLicencuSLobodnihUgovora() Then zaPartnera = "%"

        Dim dtaT As New DataTable("Tenderi")

        ' The empty table created above is replaced by this result, which the checks below allow
        ' to be Nothing.
        dtaT = clZag.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 1)

        GLETenderi.Properties.DataSource = dtaT

        GLETenderi.Properties.DisplayMember = "DM"
        GLETenderi.Properties.ValueMember = "VM"
        ' The selection is cleared on every reload, so no value from an earlier list stays
        ' selected.
        GLETenderi.EditValue = Nothing

        ' The lookup stays in tab order only when the result has at least one row. Nothing or an
        ' empty table removes it.
        If dtaT IsNot Nothing Then
            If dtaT.Rows.Count = 0 Then
                GLETenderi.TabStop = False
            Else
                GLETenderi.TabStop = True
            End If
        Else
            GLETenderi.TabStop = False
        End If
    End Sub

    Private Sub LayoutControlStavki_ShowCustomization(sender As Object, e As EventArgs) Handles LayoutControlStavki.ShowCustomization
        ' Set as soon as the customization window opens, so the item layout is saved on closing.
        bMijenjaoLayoutStavki = True
    End Sub

    Private Sub btnPopustiA_Click(sender As Object, e As EventArgs) Handles btnPopustiA.Click
        Using wForma As New FakturePopustiForm
            ' The Tag holds the discount percentages in database format and AccessibleDescription the
            ' discount names, as RucniResetPopusta keeps them.
            wForma.myPopusti = txtPopustRacunicaA.Tag
            wForma.myPopustiOpis = txtPopustRacunicaA.Properties.AccessibleDescription
            ' The dialog reports the chosen discounts back through PopustiDetaljiCallBack.
            wForma.SetPopustiCallBack = AddressOf PopustiDetaljiCallBack
            wForma.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Puts the total into cePopustPosA, the names into AccessibleDescription, the display form
    ''' into Text and the database-format string into Tag. These are the same places
    ''' btnPopustiA_Click reads, so the next dialog opens with these values. PreracunStavki then
    ''' recomputes the item from the discount field.
    ''' </summary>
    Private Sub PopustiDetaljiCallBack(ByVal nazivi As String, ByVal popusti As String, ByVal TotalPopust As Decimal)
        cePopustPosA.EditValue = FMDec(TotalPopust, 2)
        txtPopustRacunicaA.Properties.AccessibleDescription = nazivi
        txtPopustRacunicaA.Text = classPolitike.BazaToDisplay_Broj(popusti)
        txtPopustRacunicaA.Tag = popusti
        PreracunStavki(cePopustPosA)
    End Sub
End Class
