' Switches the order form into editing for a new line item, the focused order's header, or the
' focused line item. Each entry routine first checks the user's permission level and the focused
' grid row, then loads a fresh or stored record object into the editors. Header editor handlers
' check the customer, recipient and unit codes against stored data. When a code isn't found, a
' picker dialog opens and returns its choice through a callback that writes the code, the label
' and the partner fields. Shared form fields such as zagid, staid, isNew, myFazRowIndex,
' myFasRowIndex and cPartner are set here and read by the routines that follow.
Imports LineWin.modMain
Imports LineWin.modConstants
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel

Partial Public Class RMNarudzbeKupacaForm
    Inherits XtraForm

#Region "Proceduraza Dodavanje zaglavlja, Stavke, Izmjenu Zaglavlja i Stavke"
    ''' <summary>
    ''' Prepares the line editors for a new item on the focused order. A button call also clears the
    ''' line grid filter, switches the controls into entry mode, locks the window in mode 2 and sets
    ''' myFasRowIndex to 0. Other callers only reset the editors and the IDs.
    ''' </summary>
    Private Sub NovaStavka(pritisnutoJeDugme As Boolean)

        ' A button-initiated call is ignored while the button is disabled. Calls with False skip
        ' this check.
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Return ' ako je poziv NovaStavka_Click and novu stavku ne mozemo dodati

        ' Permission levels below 2 get a warning and no editing. IzmjeniZaglavlje and
        ' IzmjeniStavku use the same threshold.
        If (trenutnoPravo < 2) Then
            WarningMessage(LR(2180, -1))
            Return
        End If

        ' Integer.MinValue is the grid's invalid handle, and the auto-filter row and group rows hold
        ' no order, so none of them can supply a header ID.
        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Or GVZag.IsGroupRow(GVZag.FocusedRowHandle)) Then
            ' Make sure the dataset/dataview has a row selected.
            zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            ' The numeric status column is compared, but the message shows the text of the
            ' separate POS_STATUS column. Answering No leaves before any editor is cleared, so the
            ' current entry is kept.
            If GVZag.GetFocusedRowCellValue(colRMZ_POS_STATUS) > 1 Then
                ShowYesNo(LR(3137, -1) & " " & GVZag.GetFocusedRowCellValue(colPOS_STATUS), LR(1811, -1), "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            End If

            ' Runs on both paths, so the editors never keep values from the previously loaded
            ' item.
            ClearStavke()

            If pritisnutoJeDugme Then
                GVSta.ClearColumnsFilter()

                ' enable unos stavke
                SwitchControls(True)
                LockBasicWindow(2)

                myFasRowIndex = 0
            End If

            ' Marks the editors as holding an unsaved item. IzmjeniStavku sets it back to False.
            isNew = True

            ' Create new object RMStaID
            clSta = New classRMSta
            ' A blank classRMSta and a new staid replace whatever line was loaded before.
            staid = NewInt()

            ' setovanje fokusa na prvi editabilni element
            txtSifra.Focus()
            txtSifra.Select()

        End If

    End Sub

    ''' <summary>
    ''' Loads the focused order header into the header editors and locks the window in mode 1 for
    ''' header editing. Group rows aren't rejected here; LoadZaglavlje resolves them to a data row
    ''' of that group.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()

        ' The disabled-button check is unconditional here, because this routine has no non-button
        ' caller flag.
        If Not btnIzmjeniZaglavlje.Enabled Then Return

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2169, -1))
            Return
        End If

        ' Only the invalid handle and the auto-filter row are excluded. The handle that passes is
        ' stored in myFazRowIndex for LoadZaglavlje.
        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            ' There is a valid datarow under the cursor.

            myFazRowIndex = GVZag.FocusedRowHandle

            SetHourGlass(True)

            ' prepare Fields for Zaglavlje modification
            ClearZaglavlje()
            ' LoadZaglavlje reads myFazRowIndex, so the handle must be stored before this call.
            ' ClearZaglavlje runs first so that fields the record leaves untouched are empty.
            LoadZaglavlje()
            LockBasicWindow(1)

            ' An existing header is being edited, not a new one.
            isNew = False

            ' setovanje fokusa na prvi element
            txtBroj.Focus()
            txtBroj.Select()

            SetHourGlass(False)

        End If

    End Sub

    ' pritisnutoJeDugme kaze da li je proceduru pozvalo kliknuto dugme, ili metode koje podrzavaju i prikaz detalja
    Private Sub IzmjeniStavku(pritisnutoJeDugme As Boolean)

        ' Same guard as in NovaStavka: only button-initiated calls require the button to be
        ' enabled.
        If pritisnutoJeDugme AndAlso Not btnIzmjeniStavku.Enabled Then Return ' ako je poziv IzmjeniStavku_Click and novu stavku ne mozemo dodati

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180, -1))
            Return
        End If

        ' The header status confirmation below is identical to NovaStavka's and runs before the
        ' line grid is inspected.
        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            ' Make sure the dataset/dataview has a row selected.

            zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            If GVZag.GetFocusedRowCellValue(colRMZ_POS_STATUS) > 1 Then
                ShowYesNo(LR(3137, -1) & " " & GVZag.GetFocusedRowCellValue(colPOS_STATUS), LR(1811, -1), "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            End If

            ' A negative line handle means no data row is focused, such as a group row, the filter
            ' row or the invalid handle, so nothing is loaded. zagid has already been updated by
            ' this point.
            If GVSta.FocusedRowHandle < 0 Then Return

            ClearStavke()
            ' LoadStavku reads the focused line row, sets staid and clSta, and fills the line
            ' editors.
            LoadStavku()


            ' A button call enters edit mode and remembers the focused line handle. Other callers
            ' only display the item. Both paths refresh the article-dependent settings with False.
            If pritisnutoJeDugme Then

                ' enablujem unos stavke
                PostaviStvariZaArtikal(txtSifra.EditValue, False)
                SwitchControls(True)
                LockBasicWindow(2)
                myFasRowIndex = GVSta.FocusedRowHandle

            Else

                PostaviStvariZaArtikal(txtSifra.EditValue, False)

            End If

            ' Stock per warehouse for the loaded item code is shown on both paths.
            PopulateStanjaArtiklaPoSkladistima(txtSifra.EditValue)

            ' The editors now hold an existing line, so isNew is False.
            isNew = False

            ' setovanje fokusa na artikal
            txtSifra.Focus()
            txtSifra.Select()

        End If

    End Sub
#End Region

#Region "Pomocne Metode za dodavanje zaglavlja, Stavke, Izmjenu zaglavlja i Stavke"
    ''' <summary>
    ''' Builds a classRMZag for the header ID taken from the stored row handle and copies its fields
    ''' into the header editors. It relies on myFazRowIndex having been set by IzmjeniZaglavlje.
    ''' </summary>
    Private Sub LoadZaglavlje()
    ' funkcija treba da cita postojece vrijednosti iz baze i stavi u objekat clZag

        Dim zaglavlje As classRMZag

        ' A group row has no RMZ_ID of its own, so the ID is read from a data row resolved from
        ' that group.
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If

        ' Create new object clZag
        clZag = New classRMZag(zagid)

        zaglavlje = clZag

        txtBroj.Text = zaglavlje.P03_RMZ_DOK
        deDatum.EditValue = zaglavlje.P04_RMZ_DATDOK

        txtKupac.Text = zaglavlje.P13_RMZ_PARTNER
        partnerKonto = zaglavlje.P14_RMZ_KONTOPAR
        txtPrimalac.Text = zaglavlje.P15_RMZ_PRIMALAC
        txtPrimalacOpis.Text = zaglavlje.P16_RMZ_PRIMALACOPIS

        txtNapomena.Text = zaglavlje.P12_RMZ_NAPOMENA
        txtNapomena2.Text = zaglavlje.P24_RMZ_DOKPRATECI

        deDatumIsporuke.EditValue = MinDatumToNothing(zaglavlje.P25_RMZ_DATDOKPRATECI)

        ' Status maps to combo index status minus 1. For example, status 2 becomes index 1, and
        ' statuses 1 to 4 cover indexes 0 to 3. Status 5 is also shown at index 3, so statuses 4
        ' and 5 share one entry.
        If zaglavlje.P30_RMZ_POS_STATUS = 5 Then
            cboStatus.SelectedIndex = 3
        Else
            cboStatus.SelectedIndex = zaglavlje.P30_RMZ_POS_STATUS - 1
        End If

        ' cboNacinPlacanja popuniti iz tabele Nacin Placanja i setovati cboNacinPlacanja 
        Dim indexOfItem As Integer
        ' Payment items are expected as text of the form code, dot, description. The text before
        ' the first dot is compared with P31 as a string, so an item "3.xxx" matches a stored
        ' value of 3. If no item matches, the previous selection stays.
        For i As Integer = 0 To cboNacinPlacanja.Properties.Items.Count - 1
            Dim obj As Object = cboNacinPlacanja.Properties.Items(i)
            If (obj IsNot Nothing) Then
                Dim slovo As String = obj.ToString()
                indexOfItem = slovo.IndexOf(".")
                If slovo.Substring(0, indexOfItem) = CStr(zaglavlje.P31_RMZ_POS_STOL) Then
                    cboNacinPlacanja.SelectedIndex = i
                    Exit For
                End If
            End If

        Next i

        txtNapomena.Text = zaglavlje.P12_RMZ_NAPOMENA
        ' NullToPrazno turns a null order mark into text the editor accepts. The unit code gets
        ' the same treatment.
        txtOznaka.Text = NullToPrazno(zaglavlje.P48_RMZ_NARUDZBA)

        txtObrJed.Text = NullToPrazno(zaglavlje.P08_RMZ_OBRJED)
        ' The unit name is looked up only for a non-empty code; otherwise the label is cleared.
        If txtObrJed.Text <> "" Then
            lbnObrJed.Text = classObrJed.GetObrJedNaziv(txtObrJed.Text)
        Else
            lbnObrJed.Text = ""
        End If

        ' The tender list is filtered by the header's date and partner and is filled before the
        ' stored contract ID is assigned. Without this, the ID would have no matching entry to
        ' select.
        PopulateLookupTenderi(clZag.P04_RMZ_DATDOK, clZag.P13_RMZ_PARTNER)
        GLETenderi.EditValue = clZag.P36_RMZ_REAL_UGOVORID

        ' Calling the Validating handler directly refreshes the customer label and the partner
        ' book, warning and type fields. The fresh CancelEventArgs is discarded, so a failed check
        ' can't block loading, although an unknown code still opens the picker.
        If Not String.IsNullOrEmpty(txtKupac.Text) Then
            txtKupac_Validating(txtKupac, New CancelEventArgs())
        End If

    End Sub

    ''' <summary>
    ''' Builds a classRMSta for the focused line's RMS_ID and fills the line editors, the article
    ''' labels and the derived per-unit prices and margin kept in form fields.
    ''' </summary>
    Private Overloads Sub LoadStavku()
        ' funkcija treba da cita postojece vrijednosti iz baze i stavi ih u objekat clSta

        ' Create new object clSta
        Dim stavka As classRMSta

        staid = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)
        clSta = New classRMSta(staid)

        ' LocateByValue searches from row 0 for the same ID. Integer.MinValue means the row wasn't
        ' found, and focus is then left unchanged.
        Dim row As Integer = GVSta.LocateByValue(0, colRMS_ID, staid)

        If (row <> Integer.MinValue) Then
            GVSta.FocusedRowHandle = row
            GVSta.SelectRow(row)
        End If

        stavka = clSta

        txtSifra.EditValue = stavka.P03_RMS_SIFRA

        ' Article details come from the price-list lookup using the item code and _Konto, and fill
        ' the catalogue, name with unit, group and package labels.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(stavka.P03_RMS_SIFRA, _Konto, False)
        lbnKataloski.Text = myArtikalStruktura.KatBr
        lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
        lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
        lbnPakovanje.Text = myArtikalStruktura.Pakovanje

        txtTarifa.Text = stavka.P17_RMS_TARIFA
        txtPorezPos.EditValue = FMDec(stavka.P18_RMS_POREZPOS, 2)
        ' Precision differs by field: quantity uses gK decimals, wholesale prices use gZ, and
        ' retail prices use 2.
        ceKolicina.EditValue = FMDec(stavka.P04_RMS_ULAZ, gK)
        ceVPC.EditValue = FMDec(stavka.P11_RMS_VPC, gZ)
        txtPorez.Text = FMDec(stavka.P19_RMS_POREZ, 2)
        ' The Tag keeps the tax at 10 decimals for later arithmetic while the text shows 2. The
        ' accessible description keeps the line's tax value.
        txtPorez.Tag = FMDec(stavka.P19_RMS_POREZ, 10)
        txtPorez.Properties.AccessibleDescription = FormatNumber(stavka.P23_RMS_ULAZPOREZV, 2)
        ceMPC.EditValue = FMDec(stavka.P12_RMS_MPC, 2)
        ' Discounted unit prices start at zero and are recomputed below only when the quantity
        ' allows it.
        ceVPCPopust.EditValue = FMDec(0, gZ)
        ceMPCPopust.EditValue = FMDec(0, 2)
        ' Discount percent is shown with 2 decimals for retail orders and with gZ+1 for other
        ' document types.
        If _vrstaDokumenta = VrsteDokumenata.NarudzbeOdKupacaMal Then
            cePopustPos.EditValue = FMDec(stavka.P13_RMS_POPUSTPOS, 2)
        Else
            cePopustPos.EditValue = FMDec(stavka.P13_RMS_POPUSTPOS, gZ + 1)
        End If

        cePopust.EditValue = FMDec(stavka.P14_RMS_POPUSTV, gZ)
        ' The display text comes from classPolitike, while the Tag keeps the raw stored value.
        txtPopustOpis.EditValue = classPolitike.BazaToDisplay_Naziv(stavka.P16_RMS_POPUSTOPIS)
        txtPopustOpis.Tag = stavka.P16_RMS_POPUSTOPIS
        txtPopustracunica.EditValue = classPolitike.BazaToDisplay_Broj(stavka.P15_RMS_POPUSTRACUNICA)
        txtPopustracunica.Tag = stavka.P15_RMS_POPUSTRACUNICA

        ceIznosSa.EditValue = FMDec(stavka.P24_RMS_ULAZMPV, 2)
        ceIznosBez.EditValue = FMDec(stavka.P22_RMS_ULAZVPV, 2)

        ' Per-unit discounted price is the line amount divided by the quantity. For example, a net
        ' amount of 150 over a quantity of 3 gives 50. The zero check avoids division by zero.
        If ceKolicina.EditValue <> 0 Then ' u nekim formama ide na ove dvije informacije
            ceVPCPopust.EditValue = FMDec(stavka.P22_RMS_ULAZVPV / stavka.P04_RMS_ULAZ, gZ)
            ceMPCPopust.EditValue = FMDec(stavka.P24_RMS_ULAZMPV / stavka.P04_RMS_ULAZ, 2)
        End If

        txtDodatniOpis.EditValue = stavka.P33_RMS_DODATNIOPIS

        _NC = stavka.P09_RMS_NC
        _Marza = stavka.P10_RMS_MARZA

        ' Margin percent is (VPC minus NC) divided by NC, times 100. For example, NC 80 and VPC
        ' 100 give 25. A zero purchase price yields 100.
        If stavka.P09_RMS_NC <> 0 Then
            _MarzaPos = FMDec((stavka.P11_RMS_VPC - stavka.P09_RMS_NC) / stavka.P09_RMS_NC * 100, gZ + 1)
        Else
            _MarzaPos = FMDec(100, gZ + 1)
        End If

    End Sub

#End Region

#Region "Dodatak rutinama za kontrole koje se nalaze na zaglavlju"

    ''' <summary>
    ''' Each header editor selects its whole content on focus so typing replaces it. sender is
    ''' late-bound, so every listed control must support SelectAll.
    ''' </summary>
    Private Sub KontroleZaglavlja_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBroj.GotFocus, deDatum.GotFocus, txtKupac.GotFocus, txtPrimalac.GotFocus, txtPrimalacOpis.GotFocus,
                deDatumIsporuke.GotFocus, cboNacinPlacanja.GotFocus, txtNapomena.GotFocus, txtNapomena2.GotFocus, cboStatus.GotFocus

        sender.SelectAll()

    End Sub

    ''' <summary>
    ''' After a non-empty customer code validates, the customer account is chosen from four company
    ''' accounts. The choice depends on whether the partner TIP is "254", which the code treats as a
    ''' legal entity, and whether the partner's country equals the company's. Tenders are then
    ''' reloaded for the current date and customer.
    ''' </summary>
    Private Sub txtKupac_Validated(sender As Object, e As EventArgs) Handles txtKupac.Validated
        Dim ctl As TextEdit = sender
        If Not ctl.Text = "" Then
            cPartner = New classPartneri(ctl.Text)
            If cPartner.TIP = "254" Then
                ' primila se pravna firma
                If Not cPartner.DrzavaPartnera = GetFirma().DrzavaID Then
                    ' firma nije domaca
                    partnerKonto = GetFirma().KontoKupacSTPravno
                Else
                    ' domaca firma
                    partnerKonto = GetFirma().KontoKupacBHPravno
                End If
            Else
                ' primilo se fizicko lice
                If Not cPartner.DrzavaPartnera = GetFirma().DrzavaID Then
                    ' firma nije domaca
                    partnerKonto = GetFirma().KontoKupacSTFizicko
                Else
                    partnerKonto = GetFirma().KontoKupacBHFizicko
                End If
            End If
            cPartner.Dispose()
            PopulateLookupTenderi(deDatum.EditValue, txtKupac.Text)
        End If
    End Sub

    ''' <summary>
    ''' A non-empty code goes through KupacLostFocus. A False result cancels validation and keeps
    ''' focus on the field. An empty code clears every partner-derived field.
    ''' </summary>
    Private Sub txtKupac_Validating(sender As Object, e As CancelEventArgs) Handles txtKupac.Validating
        Dim ctl As TextEdit = sender
        If Not ctl.Text = "" Then
            If Not KupacLostFocus(False, ctl) Then
                e.Cancel = True
            End If
        Else
            lbnKupac.Text = ""
            partnerKnjigaKIF = 0
            partnerKnjigaKUF = 0
            partnerPorukaUpozorenja = ""
            partnerKonto = ""
            partnerTipPartnera = ""
        End If
    End Sub

    ''' <summary>
    ''' Receives the partner chosen in the picker. A partner with forbidden invoices is rejected:
    ''' its code and label are cleared and a warning is shown. Otherwise the name, books, warning
    ''' text and type are copied. Tenders reload in both cases.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, partnerNaziv As String, knjigaKUF As Short, knjigaKIF As Short,
                                      ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, porukaUpozorenja As String, TipPartnera As String, isZabranjeneFakture As Boolean, DPO As Integer)
        ' mogucnost da povratna funkcija dobije delegat za povratnu informaciju

        If isZabranjeneFakture Then
            txtKupac.Text = ""
            lbnKupac.Text = ""
            partnerKnjigaKIF = 0
            WarningMessage(LR(2551, -1))
        Else
            txtKupac.Text = PartnerSifra
            lbnKupac.Text = partnerNaziv
            partnerKnjigaKIF = knjigaKIF
            partnerKnjigaKUF = knjigaKUF
            partnerPorukaUpozorenja = porukaUpozorenja
            partnerTipPartnera = TipPartnera
        End If
        PopulateLookupTenderi(deDatum.EditValue, txtKupac.Text)
    End Sub

    ''' <summary>
    ''' Only a non-empty recipient that fails the lookup and the picker cancels validation. An empty
    ''' recipient passes.
    ''' </summary>
    Private Sub txtPrimalac_Validating(sender As Object, e As CancelEventArgs) Handles txtPrimalac.Validating
        Dim ctl As TextEdit = sender
        If Not ctl.Text = "" Then
            If Not PrimalacLostFocus(ctl) Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the recipient code and its full description chosen in the picker.
    ''' </summary>
    Private Sub PrimalacOpisCallBack(ByVal PartnerSifra As String, ByVal opisPrimaocaPuni As String)
        ' mogucnost da povratna funkcija dobije delegat za povratnu informaciju
        txtPrimalac.Text = PartnerSifra
        txtPrimalacOpis.Text = opisPrimaocaPuni
    End Sub

    ''' <summary>
    ''' Returns True when the typed customer code exists and is allowed, or when the picker returns
    ''' OK. It returns False when the partner has forbidden invoices or the picker is cancelled,
    ''' clearing the code and label.
    ''' </summary>
    Private Function KupacLostFocus(pozvanPrekoPrimaoca As Boolean, ctl As TextEdit) As Boolean
        KupacLostFocus = True
        ' Validate Selected item
        cPartner = New classPartneri(ctl.Text)
        ' An empty Naziv means no partner has this code, which opens the picker.
        If Not cPartner.Naziv = String.Empty Then
            If cPartner.IsZabranjeneFakture Then
                ' zabranjene fakture neka budu kolo teze... korisnik mora biti obavijesten i ne smije moci unositi dokument
                WarningMessage(LR(2551, -1))
                txtKupac.Text = ""
                lbnKupac.Text = ""
                partnerKnjigaKIF = 0
                KupacLostFocus = False
            Else
                lbnKupac.Text = cPartner.Naziv
                partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                partnerPorukaUpozorenja = cPartner.Upozorenje
                partnerTipPartnera = cPartner.TipPartnera
            End If
        Else

            Dim partneriForma = New PartneriForm(1) ' pozivam partnere za unos

            ' A leading "-" switches the picker to searching by name instead of by code.
            If ctl.Text.StartsWith("-") Then
                partneriForma.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If

            ' The label "Kupac" is set before the picker opens, and the picker's result arrives
            ' through PartnerPuniCallBack.
            trenutnidelegatPartner = "Kupac"
            partneriForma.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf Me.PartnerPuniCallBack)
            partneriForma.PosiljalacVrijednost = ctl.Text ' prosljedjujem tekst koji je unesen u SearchLookUpEdit
            ' On OK the callback has already written txtKupac, so the partner object is rebuilt
            ' from that code.
            If (partneriForma.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

                ' selektuj partnera u matici
                cPartner = New classPartneri(txtKupac.Text)

            Else
                ' ne podrzava unos partnera
                ctl.Text = ""
                lbnKupac.Text = ""
                KupacLostFocus = False
            End If
            partneriForma.Close()
            partneriForma.Dispose()

        End If
        ' cPartner is a form field replaced on every call and is disposed on all paths before
        ' returning.
        cPartner.Dispose()

    End Function

    ''' <summary>
    ''' Fills the recipient description when the code exists. Otherwise it opens the picker, whose
    ''' callback writes code and description. Any result other than OK clears both and returns
    ''' False.
    ''' </summary>
    Private Function PrimalacLostFocus(ctl As TextEdit) As Boolean
        PrimalacLostFocus = True

        ' provjeriti postoji li u bazi partner sa tim id
        cPartner = New classPartneri(ctl.Text)
        If Not cPartner.Naziv = "" Then
            txtPrimalacOpis.Text = cPartner.PuniOpisPrimaoca
        Else
            Dim partneriForma = New PartneriForm(1)

            If ctl.Text.StartsWith("-") Then
                partneriForma.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If

            partneriForma.SetPrimalacCallBack = New SetPrimalacOpisDelegat(AddressOf Me.PrimalacOpisCallBack)
            partneriForma.PosiljalacVrijednost = ctl.Text
            If partneriForma.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = String.Empty
                txtPrimalacOpis.Text = String.Empty
                PrimalacLostFocus = False
            End If
            partneriForma.Close()
            partneriForma.Dispose()

        End If
        cPartner.Dispose()

    End Function

    ''' <summary>
    ''' Opens the customer picker with no search text. Any choice arrives only through
    ''' PartnerPuniCallBack, and the dialog result is ignored.
    ''' </summary>
    Private Sub lblKupac_Click(sender As Object, e As EventArgs) Handles lblKupac.Click
        Using partneriForma As New PartneriForm(1)
            trenutnidelegatPartner = "Kupac"
            partneriForma.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf Me.PartnerPuniCallBack)
            partneriForma.StartPosition = FormStartPosition.WindowsDefaultLocation
            partneriForma.ShowDialog(Me)
            partneriForma.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Same as the customer label, but the choice fills the recipient fields through
    ''' PrimalacOpisCallBack.
    ''' </summary>
    Private Sub lblPrimalac_Click(sender As Object, e As EventArgs) Handles lblPrimalac.Click
        Using partneriForma = New PartneriForm(1)
            partneriForma.SetPrimalacCallBack = New SetPrimalacOpisDelegat(AddressOf Me.PrimalacOpisCallBack)
            partneriForma.PosiljalacVrijednost = String.Empty
            partneriForma.ShowDialog(Me)
            partneriForma.Close()
        End Using
    End Sub

    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        ' delegatNapomene tells NapomeneCallBack which remark box receives the chosen text.
        delegatNapomene = "Napomena"
        Using cForm = New NapomeneForm
            cForm.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf Me.NapomeneCallBack)
            cForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            cForm.ShowDialog(Me)
            cForm.Close()
        End Using
    End Sub

    Private Sub lblNapomena2_Click(sender As Object, e As EventArgs) Handles lblNapomena2.Click
        ' Same as the first remark label, but targets the second remark box.
        delegatNapomene = "Napomena2"
        Using cForm = New NapomeneForm
            cForm.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf Me.NapomeneCallBack)
            cForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            cForm.ShowDialog(Me)
            cForm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Appends the chosen remark on a new line, or replaces the text when the box is blank or
    ''' whitespace. Any target other than "Napomena" goes to the second box.
    ''' </summary>
    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If delegatNapomene = "Napomena" Then
            If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
                txtNapomena.Text = donesenaNapomena
            Else
                txtNapomena.Text += ControlChars.NewLine & donesenaNapomena
            End If
        Else
            If String.IsNullOrWhiteSpace(txtNapomena2.Text) Then
                txtNapomena2.Text = donesenaNapomena
            Else
                txtNapomena2.Text += ControlChars.NewLine & donesenaNapomena
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the unit picker with no search text; the choice comes back through ObrJedCallBack.
    ''' </summary>
    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click
        Using cObrJed = New ObrJedForm
            cObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf Me.ObrJedCallBack)
            cObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
            cObrJed.PosiljalacVrijednost = ""
            cObrJed.ShowDialog(Me)
            cObrJed.Close()
        End Using
    End Sub

    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        ' mogucnost da povratna funkcija dobije delegat za povratnu informaciju
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' Looks up the typed unit code and shows its name. An empty name opens the picker, searching
    ''' by name when the text starts with "-". A result other than OK clears the code and label. It
    ''' never cancels validation.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As CancelEventArgs) Handles txtObrJed.Validating
        Dim ctl As TextEdit = sender

        Dim DT As DataRow
        If Not ctl.Text = "" Then
            ' provjeriti postoji li u bazi ObrJed sa tim id
            DT = classObrJed.GetObrJed(ctl.Text)
            If DT("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = DT("OJ_NAZIV")
            Else
                Dim cObrJed = New ObrJedForm
                cObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf Me.ObrJedCallBack)
                If ctl.Text.StartsWith("-") Then
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If

                cObrJed.PosiljalacVrijednost = ctl.Text

                If cObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = ""
                    lbnObrJed.Text = ""
                End If
                cObrJed.Close()
                cObrJed.Dispose()

            End If
        Else
            lbnObrJed.Text = ""
        End If

    End Sub

#End Region

#Region "Dodatak rutinama za kontrole koje se nalaze na Stavki"
    ''' <summary>
    ''' Remembers the item code as it was before editing, with null turned into empty text, then
    ''' selects it for overtyping.
    ''' </summary>
    Private Sub txtSifra_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSifra.GotFocus

        myOLDSifra = NullToPrazno(DirectCast(sender, TextEdit).EditValue)
        sender.SelectAll()

    End Sub

    ''' <summary>
    ''' A single first character picks the label. "/" and any plain character show one of two
    ''' labels, swapped by bUnosPoKataloskom. "*" and "-" have their own labels. Clearing the field
    ''' resets the label and empties the article labels. Longer text leaves the label as it was.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    If bUnosPoKataloskom Then
                        lblSifra.Text = LR(181, -1) ' •Šifra• 
                    Else
                        lblSifra.Text = LR(340, -1) ' •Šifra•
                    End If
                Case "*"
                    lblSifra.Text = LR(339, -1)
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                Case Else
                    If bUnosPoKataloskom Then
                        lblSifra.Text = LR(340, -1) ' •Šifra• 
                    Else
                        lblSifra.Text = LR(181, -1) ' •Šifra•
                    End If

            End Select
        Else
            If txtSifra.Text.Length = 0 Then
                If bUnosPoKataloskom Then
                    lblSifra.Text = LR(340, -1) ' •Šifra• 
                Else
                    lblSifra.Text = LR(181, -1) ' •Šifra• 
                End If
                lbnKataloski.Text = String.Empty
                lbnNaziv.Text = String.Empty
                lbnGrupa.Text = String.Empty
                lbnPakovanje.Text = String.Empty
            End If
        End If
    End Sub

#End Region

End Class
