' Header-field handlers for an invoice form: they check what the user typed into the
' organisational unit, driver, buyer and recipient fields against stored data, and open a picker
' dialog whenever a code yields no name. Buyer handling sets the payment days, account,
' tax-treatment flag and tender list. PostaviStvariZaArtikal later reads that tax flag when it
' fills item fields. Recipient handling can fill the buyer itself and then run the buyer logic.
' PreracunStavki sends the item editor values through clSta, copies the recalculated values back
' and then refreshes the invoice total. Several handlers reuse the shared cPartner field, and each
' creates and disposes its own instance.
Imports LineWin.modMain
Imports LineWin.FirmeVeza
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.Repository

Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Looks up the typed code. A row whose OJ_NAZIV is non-empty means a match, and its name goes
    ''' into the label. Otherwise a picker opens, and ObrJedCallBack fills the code and label from
    ''' the picker. When the picker is not confirmed, both are cleared. The handler never reads or
    ''' sets e, which is why KupacLostFocus can call it directly with Nothing.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim tElement As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If tElement.Text <> "" Then
            Dim drRowPartner As DataRow = classObrJed.GetObrJed(tElement.Text)
            If drRowPartner("OJ_NAZIV") <> "" Then
                Me.lbnObrJed.Text = drRowPartner("OJ_NAZIV")
                Exit Sub
            Else
                Dim ObrJed As New ObrJedForm
                ObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
                ' Text with a leading "-" opens the picker in name-search mode. Any other text
                ' opens it in code-search mode.
                If tElement.Text.StartsWith("-") = True Then
                    ObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    ObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                ObrJed.PosiljalacVrijednost = tElement.Text
                If ObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    tElement.Text = ""
                    Me.lbnObrJed.Text = ""
                End If
                ObrJed.Close()
            End If
        Else
            Me.lbnObrJed.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Target of the picker delegate: it writes the chosen code and its name back into the form
    ''' together.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        Me.lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' An empty exchange rate falls back to 1, formatted to 6 decimals through FMDec.
    ''' </summary>
    Private Sub ceKurs_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Dim tElement As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If tElement.EditValue = Nothing Then
            tElement.EditValue = FMDec(1, 6)
        End If
    End Sub

    Private Sub deDatum_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)

    End Sub

    ''' <summary>
    ''' A blank day count becomes "0", so later numeric use of the field always sees a number.
    ''' </summary>
    Private Sub txtDpoDani_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtDpoDani.Validating
        Dim myTextedit As TextEdit = CType(sender, TextEdit)
        If String.IsNullOrWhiteSpace(myTextedit.Text) Then
            myTextedit.Text = "0"
        End If
    End Sub

    Private Sub txtVozac_GotFocus(sender As Object, e As System.EventArgs) Handles txtVozac.GotFocus
        ' Records the driver value as it was when focus arrived, before the user edits it, in the
        ' form field oldVozac.
        oldVozac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Same lookup-or-pick flow as the organisational unit field, but based on classPartneri. When
    ''' the picker is cancelled, e.Cancel is also set, so focus stays in the driver box until a
    ''' valid driver or an empty value is given.
    ''' </summary>
    Private Sub txtVozac_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVozac.Validating
        Dim tElement As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If tElement.Text <> "" Then
            Me.cPartner = New classPartneri(tElement.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnVozac.Text = Me.cPartner.Naziv
            Else
                Dim Vozac As New FaktureVozaci
                Vozac.SetPartnerCallBack = New SetPartnerDelegat(AddressOf VozacCallBack)
                If Vozac.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    tElement.Text = ""
                    Me.lbnVozac.Text = ""
                    e.Cancel = True
                End If
                Vozac.Close()
            End If
            ' Reached after both the found and the picked case, so the partner object created
            ' above is always disposed before the handler returns.
            Me.cPartner.Dispose()
        Else
            Me.lbnVozac.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Validates the buyer code in ctl and loads the buyer's settings into the form. It returns
    ''' False if the partner is barred from invoicing, the picker is cancelled or no customer
    ''' account can be resolved. pozvanPrekoPrimaoca is True when PrimalacLostFocus makes the call;
    ''' in that case an organisational unit already in the field is kept.
    ''' </summary>
    Private Function KupacLostFocus(ByVal pozvanPrekoPrimaoca As Boolean, ByVal ctl As TextEdit) As Boolean
        Dim ret As Boolean = True
        Me.cPartner = New classPartneri(ctl.Text)
        If Me.cPartner.Naziv <> String.Empty Then
            ' A barred partner clears the buyer fields and resets partnerKnjigaKIF, so no part of
            ' its data stays on the document.
            If Me.cPartner.IsZabranjeneFakture Then
                WarningMessage(LR(2551, -1))
                Me.txtKupac.Text = ""
                Me.lbnKupac.Text = ""
                Me.partnerKnjigaKIF = 0
                ret = False
            Else
                Me.lbnKupac.Text = Me.cPartner.Naziv
                Me.partnerKnjigaKIF = Me.cPartner.PDVKnjigaKIF
                Me.partnerKnjigaKUF = Me.cPartner.PDVKnjigaKUF
                Me.partnerPorukaUpozorenja = Me.cPartner.Upozorenje
                Me.PartnerTipPartnera = Me.cPartner.TipPartnera
            End If
        Else
            Dim Partner As New PartneriForm(1)
            If (ctl.Text.StartsWith("-")) Then Partner.VrstaPoziva = VrstaPozivaEnum.Naziv
            'Kupac
            trenutnidelegatPartner = "Kupac"

            Partner.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            Partner.PosiljalacVrijednost = ctl.Text
            ' A confirmed dialog still fails if txtKupac is empty afterwards, because the code
            ' below reloads the partner from txtKupac rather than from ctl.
            If Partner.ShowDialog(Me) <> Windows.Forms.DialogResult.OK OrElse Me.txtKupac.Text = "" Then
                ctl.Text = ""
                Me.lbnKupac.Text = ""
                ret = False
            Else
                Me.cPartner.Dispose()
                Me.cPartner = New classPartneri(Me.txtKupac.Text)
            End If
            Partner.Close()
        End If
        If ret Then
            ' The partner's agreed payment days take priority. Only a value of 0 falls back to the
            ' firm default: InicijalniDPO for the three invoice kinds and InicijalniDPOPred for
            ' any other kind.
            If Me.cPartner.DogovoreniDPO <> 0 Then
                Me.txtDpoDani.Text = Me.cPartner.DogovoreniDPO
            Else
                If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                    Me.txtDpoDani.Text = GetFirma().InicijalniDPO
                Else
                    Me.txtDpoDani.Text = GetFirma().InicijalniDPOPred
                End If
            End If
            If Not pozvanPrekoPrimaoca Then Me.txtObrJed.Text = Me.cPartner.ObrJed
            ' Re-runs the organisational unit validation so its label matches the code just set.
            ' The picker may open if the code is unknown.
            If String.IsNullOrWhiteSpace(txtObrJed.Text) = False Then
                Me.txtObrJed_Validating(Me.txtObrJed, Nothing)
            End If
            If Me.vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or Me.vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or Me.vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then 'nove fakture veza
                Me.PopulateLookupTenderi(Now, Me.txtKupac.Text)
            End If


            ' Picks one of four firm accounts by partner type and by country. A partner in the
            ' firm's own country sets bPoreskiTretmanSaPorezom to True, and any other country sets
            ' it to False. PostaviStvariZaArtikal reads this flag when filling item tariffs.
            If Me.cPartner.TIP = "254" 'pravno lice
                If Me.cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    bPoreskiTretmanSaPorezom = True
                    Me.txtKontoPar.Text = GetFirma.KontoKupacBHPravno
                Else
                    bPoreskiTretmanSaPorezom = False
                    Me.txtKontoPar.Text = GetFirma.KontoKupacSTPravno
                End If
            Else 'fizicko lice
                If Me.cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    bPoreskiTretmanSaPorezom = True
                    Me.txtKontoPar.Text = GetFirma.KontoKupacBHFizicko
                Else
                    bPoreskiTretmanSaPorezom = False
                    Me.txtKontoPar.Text = GetFirma.KontoKupacSTFizicko
                End If
            End If

            ' If the chosen firm account setting is empty, the user is warned and the method
            ' fails. Otherwise the account field goes through its own validation, as though the
            ' user had typed it.
            If String.IsNullOrWhiteSpace(Me.txtKontoPar.Text) Then 'zaista nema konta
                WarningMessage(LR(1445, -1))
                ret = False
            Else
                txtKontoPar_Validating(txtKontoPar, Nothing)
            End If
            classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.MaloprodajnoSkladiste)
        End If
        ' Disposes the partner on every path. This includes the barred-partner path, and the path
        ' where the partner was replaced after the picker.
        Me.cPartner.Dispose()
        Return ret
    End Function

    ''' <summary>
    ''' Validates the recipient code in ctl and shows its full description. When a buyer may be
    ''' derived, it then sets the buyer from the recipient and runs KupacLostFocus. The value
    ''' returned is always this method's own result, and KupacLostFocus's result is not passed on.
    ''' </summary>
    Private Function PrimalacLostFocus(ByVal ctl As TextEdit) As Boolean
        Dim ret As Boolean = True
        Me.cPartner = New classPartneri(ctl.Text)
        If Me.cPartner.Naziv <> "" Then
            Me.txtPrimalacOpis.Text = Me.cPartner.PuniOpisPrimaoca
        Else
            Dim Primalac As New PartneriForm(1)
            If (ctl.Text.StartsWith("-")) Then Primalac.VrstaPoziva = VrstaPozivaEnum.Naziv
            Primalac.SetPrimalacCallBack = New SetPrimalacOpisDelegat(AddressOf PrimalacOpisCallBack)
            Primalac.PosiljalacVrijednost = ctl.Text
            If Primalac.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = String.Empty
                Me.txtPrimalacOpis.Text = String.Empty
                ret = False
            End If
            Primalac.Close()
        End If

        ' After a confirmed picker, cPartner still holds the unmatched lookup with an empty name.
        ' It is reloaded from whatever txtPrimalac contains after the dialog closes.
        If ret Then
            If Me.cPartner.Naziv = "" Then
                Me.cPartner.Dispose()
                Me.cPartner = New classPartneri(txtPrimalac.Text)
            End If

            ' The buyer is derived only when GL_PRO is positive and both the buyer and the account
            ' are still empty, so a buyer the user already chose is never overwritten. The buyer
            ' is the recipient's CentralaKupca. If that is empty, the recipient's own code is
            ' used.
            If GL_PRO > 0 And String.IsNullOrWhiteSpace(Me.txtKupac.Text) And String.IsNullOrWhiteSpace(Me.txtKontoPar.Text) Then
                Me.txtKupac.Text = Me.cPartner.CentralaKupca
                If String.IsNullOrWhiteSpace(txtObrJed.Text) Then Me.txtObrJed.Text = Me.cPartner.ObrJed
                If String.IsNullOrWhiteSpace(Me.txtKupac.Text) Then Me.txtKupac.Text = Me.txtPrimalac.Text
                ' The partner is disposed here before KupacLostFocus assigns a new cPartner, and
                ' the early return skips the second Dispose below.
                Me.cPartner.Dispose()
                Me.KupacLostFocus(True, Me.txtKupac)
                Return ret
            End If
        End If
        Me.cPartner.Dispose()
        Return ret

    End Function

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As System.EventArgs) Handles txtDpoDani.GotFocus, txtNarudzba.GotFocus, deDatumNarudzbe.GotFocus, txtBrojIsporuke.GotFocus, txtOtpremnica.GotFocus, deDatumOtpreme.GotFocus, txtObrJed.GotFocus, txtKontoPar.GotFocus, txtNapomena.GotFocus, ceStatVrijednostIzvoza.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Keeps the value a numeric item editor had on entry in oldVrijednostKontroleStavke. A
    ''' non-numeric value leaves the previously stored value as it was.
    ''' </summary>
    Private Sub ceKontroleStavke_GotFocus(sender As Object, e As System.EventArgs) Handles cePopust.GotFocus, ceVPC.GotFocus, ceMarza.GotFocus, ceMarzaPos.GotFocus, ceMPC.GotFocus, ceKolicina.GotFocus, ceVPCPopust.GotFocus
        Dim ctl As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If IsNumeric(ctl.EditValue) Then
            oldVrijednostKontroleStavke = ctl.EditValue
        End If
        sender.selectAll()
    End Sub

    Private Sub TextKontroleStavki_GotFocus(sender As Object, e As System.EventArgs) Handles deRokTrajanja.GotFocus, txtGarancija.GotFocus, txtSerBr.GotFocus, txtDodatniOpis.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Fills the tender lookup. For the three invoice kinds it loads the tenders valid for the date
    ''' and partner, and turns TabStop off when there are none, so tabbing skips an empty lookup.
    ''' For any other kind it shows a fixed list of five statuses with values 0, 10, 20, 30 and 40
    ''' and display prefixes "0." to "4.".
    ''' </summary>
    Private Sub PopulateLookupTenderi(ByVal naDan As Date, ByVal zaPartnera As String)
        Me.GLETenderi.Properties.DataSource = Nothing
        Dim dtTenderi As DataTable
        If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Then
            dtTenderi = New DataTable("Tenderi")
            ' The empty table created on the line above is replaced by the returned table, which
            ' may be Nothing. That case is handled below.
            dtTenderi = clZag.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 0)
            Me.GLETenderi.Properties.DataSource = dtTenderi
            Me.GLETenderi.Properties.ValueMember = "VM"
            Me.GLETenderi.Properties.DisplayMember = "DM"
            If dtTenderi IsNot Nothing Then
                If dtTenderi.Rows.Count = 0 Then
                    Me.GLETenderi.TabStop = False
                Else
                    Me.GLETenderi.TabStop = True
                End If
            Else
                Me.GLETenderi.TabStop = False
            End If
        Else
            dtTenderi = New DataTable("Statusi")
            dtTenderi.Columns.Add("VM", GetType(Int16))
            dtTenderi.Columns.Add("DM", GetType(String))
            Dim drRow As DataRow = dtTenderi.NewRow
            drRow("VM") = 0
            drRow("DM") = "0. " & LR(1152, -1)
            dtTenderi.Rows.Add(drRow)
            drRow = dtTenderi.NewRow
            drRow("VM") = 10
            drRow("DM") = "1. " & LR(1635, -1)
            dtTenderi.Rows.Add(drRow)
            drRow = dtTenderi.NewRow
            drRow("VM") = 20
            drRow("DM") = "2. " & LR(1004, -1)
            dtTenderi.Rows.Add(drRow)
            drRow = dtTenderi.NewRow
            drRow("VM") = 30
            drRow("DM") = "3. " & LR(1056, -1)
            dtTenderi.Rows.Add(drRow)
            drRow = dtTenderi.NewRow
            drRow("VM") = 40
            drRow("DM") = "4. " & LR(1636, -1)
            dtTenderi.Rows.Add(drRow)
            Me.GLETenderi.Properties.DataSource = dtTenderi
            Me.GLETenderi.Properties.ValueMember = "VM"
            Me.GLETenderi.Properties.DisplayMember = "DM"
        End If
        ' Clears the selection on every path, so a tender or status chosen for an earlier partner
        ' never stays selected.
        Me.GLETenderi.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Sets trenutnoPravo to the user's invoice or pro-forma right and caps it at the warehouse's
    ''' VrstaPrava from the tree. A VrstaPrava of 2 or more imposes no cap. Example: with right 3
    ''' and VrstaPrava 1, the result is 1. If the warehouse node is missing, VrstaPrava stays 0, so
    ''' any positive right is capped to 0.
    ''' </summary>
    Private Sub PostaviPravo(ByVal Skladiste As Int16)

        Dim rn As TreeListNode = Me.TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim VrstaPrava As Int16 = 0
        If rn IsNot Nothing Then VrstaPrava = rn.GetValue(tlvVrstaPrava)
        If Me.vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or Me.vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or Me.vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
            Me.trenutnoPravo = GetUser().UserRights(gFirmaGUID).Racuni
        Else
            Me.trenutnoPravo = GetUser().UserRights(gFirmaGUID).Predracuni
        End If
        If VrstaPrava < 2 Then If Me.trenutnoPravo > VrstaPrava Then Me.trenutnoPravo = VrstaPrava
    End Sub

    Private Sub PopulateLookUpTarife()
        Me.LookUpTarifa.Properties.DataSource = classTarife.PopulateLookUpTarife
        Me.LookUpTarifa.Properties.ValueMember = "VM"
        ' Both ValueMember and DisplayMember are VM, so the closed box shows the tariff code. The
        ' DM column added below appears only in the dropdown, at width 200.
        Me.LookUpTarifa.Properties.DisplayMember = "VM"
        Dim lookupInfo1 As LookUpColumnInfo = New LookUpColumnInfo("DM", "DM", 200)
        Me.LookUpTarifa.Properties.Columns.Add(lookupInfo1)
    End Sub

    ''' <summary>
    ''' Fills the item editors from myArtikalStruktura. bKompletIzmjene must be True for anything to
    ''' change. A tender row whose UGS_SIFRA matches the item code case-insensitively overrides
    ''' prices and discounts. The dtTenderi used here is the form-level table, not the local table
    ''' of the same name in PopulateLookupTenderi.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        Dim imaTenderPromotivnacijena As Boolean = False
        Dim idxRow As Integer = -1
        If dtTenderi.Rows.Count > 0 Then
            ' idxRow is set before the comparison, so when the loop exits early it points at the
            ' matching row. When no row matches, it ends at the last row, but it is only read when
            ' a match was found.
            For i As Integer = 0 To dtTenderi.Rows.Count - 1
                idxRow = i
                If CType(dtTenderi.Rows(i)("UGS_SIFRA"), String).ToLower = Sifra.ToLower Then
                    imaTenderPromotivnacijena = True
                    Exit For
                End If
            Next
        End If

        Dim dtdummy As Date

        If bKompletIzmjene Then
            ' A firm in the PDV system selling to a partner outside its country gets tariff "K"
            ' and a 0 rate. This depends on bPoreskiTretmanSaPorezom having been set by
            ' KupacLostFocus.
            If GetFirma.USistemuPDV AndAlso bPoreskiTretmanSaPorezom = False Then 'Inovacija za EU Trzista
                myArtikalStruktura.Tarifa = "K"
                myArtikalStruktura.PorezPos = 0
            End If
            Me.txtGarancija.EditValue = myArtikalStruktura.Garancija
            Me.txtDodatniOpis.EditValue = myArtikalStruktura.DodatniOpisStavke
            Me.ceNC.EditValue = FMDec(myArtikalStruktura.NC, gNC)
            Me.lblVPCCijen.Text = "VPC:" & FormatNumber(myArtikalStruktura.VPC, gZ)
            Me.lblMPCCijen.Text = "MPC:" & FormatNumber(myArtikalStruktura.MPC, 2)
            Me.lbnMinMarza.Text = LR(2775, -1) & ":" & FormatNumber(myArtikalStruktura.MinimalnaMarza, 2)
            Me.LookUpTarifa.EditValue = myArtikalStruktura.Tarifa
            Me.txtPorezPos.EditValue = myArtikalStruktura.PorezPos


            ' Computes the regular discount from the focused header row's partner and partner type
            ' together with the item's attributes and prices. The display values go into the Text
            ' properties and the stored values into the Tags, for later saving.
            Me.clPopust = New classPolitike.classPopust(CType(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_PARTNER), String), _
                                                        Sifra, _
                                                        dtdummy, _
                                                        NullToPrazno(Me.GVZag.GetFocusedRowCellValue(Me.colP_TIPPARTNERA)), _
                                                        myArtikalStruktura.Proizvodjac, _
                                                        myArtikalStruktura.Marka, _
                                                        myArtikalStruktura.GrupaID.ToString, _
                                                        myArtikalStruktura.Rang, _
                                                        0, _
                                                        VrstaSkladista, _
                                                        _Konto, _
                                                        myArtikalStruktura.NC, _
                                                        myArtikalStruktura.VPC, _
                                                        myArtikalStruktura.MPC)
            Me.txtPopustOpis.EditValue = Me.clPopust.NazivDisplay
            CType(Me.txtPopustOpis, Windows.Forms.Control).Tag = Me.clPopust.NazivBaza
            Me.txtPopustRacunica.Text = Me.clPopust.PopustDisplay
            CType(Me.txtPopustRacunica, Windows.Forms.Control).Tag = Me.clPopust.PopustBaza
            Me.cePopustPos.EditValue = FMDec(Me.clPopust.PopustUkupno, 2)
            Me.clPopust.Dispose()

            If imaTenderPromotivnacijena Then
                Me.ceVPC.EditValue = FMDec(dtTenderi.Rows(idxRow)("UGS_UGOVORENAVPC"), gZ)
                Me.ceMPC.EditValue = FMDec(dtTenderi.Rows(idxRow)("UGS_UGOVORENAMPC"), 2)
                Dim popVPCIznos As Decimal = FMDec(dtTenderi.Rows(idxRow)("UGS_POPUSTPOS_IZNOS"), gZ)
                ' Tender discount type 0 is a percentage: VPC 100 at 5 gives a 5 % rate and an
                ' amount of 100 × 5 / 100 = 5. Type 1 is an amount based on MPC: an amount of 5 at
                ' MPC 117 gives 5 / 117 × 100 ≈ 4.27 %. The unrounded rate goes into the Tag. Any
                ' other type leaves the regular discount from above in place.
                If dtTenderi.Rows(idxRow)("UGS_TIPPOPUSTA") = 0 Then
                    Me.cePopustPos.EditValue = FMDec(dtTenderi.Rows(idxRow)("UGS_POPUSTPOS_IZNOS"), 2)
                    Me.cePopust.EditValue = FMDec((FMDec(dtTenderi.Rows(idxRow)("UGS_UGOVORENAVPC"), gZ) * FMDec(dtTenderi.Rows(idxRow)("UGS_POPUSTPOS_IZNOS"), gZ) / 100), gZ)
                ElseIf dtTenderi.Rows(idxRow)("UGS_TIPPOPUSTA") = 1 Then
                    Me.cePopustPos.EditValue = FMDec((FMDec(dtTenderi.Rows(idxRow)("UGS_POPUSTPOS_IZNOS"), gZ) / FMDec(dtTenderi.Rows(idxRow)("UGS_UGOVORENAMPC"), gZ) * 100), 2)
                    CType(Me.cePopustPos, Windows.Forms.Control).Tag = (FMDec(dtTenderi.Rows(idxRow)("UGS_POPUSTPOS_IZNOS"), gZ) / FMDec(dtTenderi.Rows(idxRow)("UGS_UGOVORENAMPC"), gZ) * 100)
                    Me.cePopust.EditValue = FMDec(dtTenderi.Rows(idxRow)("UGS_POPUSTPOS_IZNOS"), gZ)
                End If
                Me.txtPopustOpis.Text = "Tender"
                Me.txtPopustRacunica.Text = Me.cePopustPos.EditValue
            Else
                Me.ceVPC.EditValue = Me.myArtikalStruktura.VPC
                Me.ceMPC.EditValue = FMDec(Me.myArtikalStruktura.MPC, 2)
                Me.cePOSUdioZavoda.EditValue = FMDec(Me.myArtikalStruktura.FiksnaCijena, 2)
                ' A negative retail price from the item data is shown as 0.
                If Me.ceMPC.EditValue < 0 Then Me.ceMPC.EditValue = FMDec(0, 2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the item editors into clSta and calls PreracunFaktSta with the name of the control
    ''' that changed, so the calculation knows which value is the input. It then writes every
    ''' derived value back and refreshes the invoice running total. An empty tax rate is sent as 17.
    ''' </summary>
    Private Sub PreracunStavki(ByVal sender As Object)
        With clSta
            .P05_RMS_IZLAZ = CDec(Me.ceKolicina.EditValue)
            .P09_RMS_NC = CDec(Me.ceNC.EditValue)
            .F10_RMS_MARZAPOS = CDec(Me.ceMarzaPos.EditValue)
            .P10_RMS_MARZA = CDec(Me.ceMarza.EditValue)
            .P11_RMS_VPC = CDec(Me.ceVPC.EditValue)
            .P12_RMS_MPC = CDec(Me.ceMPC.EditValue)
            .P13_RMS_POPUSTPOS = CDec(Me.cePopustPos.EditValue)
            .P14_RMS_POPUSTV = CDec(Me.cePopust.EditValue)
            .P18_RMS_POREZPOS = CDec(NullToNesto(Me.txtPorezPos.EditValue, "17"))
            Dim myValue1 As Decimal = 0
            Dim myValue2 As Decimal = 0
            ' myValue1 carries the discounted wholesale price into the calculation only when that
            ' field triggered it. Otherwise it starts at 0. myValue2 always starts at 0, and both
            ' are written back to their editors afterwards.
            If CType(sender, Object).name = "ceVPCPopust" Then
                myValue1 = CDec(ceVPCPopust.EditValue)
            End If
            .PreracunFaktSta(CType(sender, Object).Name, VrstaSkladista, myValue1, myValue2)
            Me.ceMarzaPos.EditValue = .F10_RMS_MARZAPOS
            Me.ceMarza.EditValue = .P10_RMS_MARZA
            Me.ceVPC.EditValue = .P11_RMS_VPC
            Me.ceVPCPopust.EditValue = myValue1
            Me.ceMPC.EditValue = .P12_RMS_MPC
            Me.ceMPCPopust.EditValue = myValue2
            Me.cePopustPos.EditValue = .P13_RMS_POPUSTPOS
            Me.cePopust.EditValue = .P14_RMS_POPUSTV
            Me.txtPorez.EditValue = FMDec(.P19_RMS_POREZ, 2)
            ' The Tag keeps the tax to 10 decimals, while the editor shows it rounded to 2.
            CType(Me.txtPorez, Windows.Forms.Control).Tag = FormatNumber(.P19_RMS_POREZ, 10)
            Me.txtPorez.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)
            ' Margin after discount relative to purchase price: with NC 10 and discounted VPC 12,
            ' the result is (12 − 10) / 10 × 100 = 20. A purchase price of 0 would divide by zero,
            ' so 100 is shown instead.
            If .P09_RMS_NC <> 0 Then
                Me.ceMarzaPosPopust.EditValue = FMDec((myValue1 - .P09_RMS_NC) / .P09_RMS_NC * 100, gZ + 1)
            Else
                Me.ceMarzaPosPopust.EditValue = FMDec(100, gZ + 1)
            End If
            Me.ceIznosBez.EditValue = .P27_RMS_IZLAZVPV
            Me.ceIznos.EditValue = .P29_RMS_IZLAZMPV
        End With
        RuningTotalFakture(True)

    End Sub

End Class
