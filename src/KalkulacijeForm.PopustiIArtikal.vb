' Handles the purchase calculation form's supplier entry, focus and discount editors,
' dependent-cost grid and item lookup. Supplier resolution fills the shared partner fields
' (cPartner, partnerKnjigaKIF/KUF, warning and type), then proposes supplier and input-VAT
' accounts and runs their Validating handlers. Focus handlers store each editor's prior value so
' the Validated handlers recalculate only on a real change. Dependent costs load on a background
' thread when online and from the offline cache otherwise. Item setup checks the tender table
' first, then the price list, then rebate rules, and stops early with cleared labels when the
' price-list row has SKC_WEB_IDE false.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Win
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Returns True once a supplier is resolved, either directly by code or through the
    ''' PartneriForm picker. It returns False when the picker is cancelled or when no supplier
    ''' account can be proposed. The parameter pozvanPrekoPrimaoca is not read in this body.
    ''' </summary>
    Private Function DobavljacLostFocus(ByVal pozvanPrekoPrimaoca As Boolean, ctl As TextEdit) As Boolean
        DobavljacLostFocus = True

        ' cPartner is a form-level field shared with the rest of the form, and every path through
        ' this function disposes it at the end.
        cPartner = New classPartneri(ctl.Text)

        If cPartner.Naziv <> String.Empty Then
            lbnDobavljac.Text = cPartner.Naziv
            partnerKnjigaKIF = cPartner.PDVKnjigaKIF


            ' For entry type 2, the partner's KUF book is used only when the document year is
            ' after 2020. Otherwise, and also when no date is entered, the fixed value 2009 is
            ' used. For example, a 2020 date gives 2009, while a 2021 date gives the partner's
            ' book.
            If rgVrstaUnosa.SelectedIndex = 2 Then 'sastavnica ima malo drugaciju priču
                If deDatum.Text <> "" Then
                    If Year(CDate(deDatum.EditValue)) > 2020 Then
                        partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                        lbnKUF.Text = LR(partnerKnjigaKUF, -1)
                    Else
                        partnerKnjigaKUF = 2009
                        lbnKUF.Text = LR(partnerKnjigaKUF, -1)
                    End If
                Else
                    partnerKnjigaKUF = 2009
                    lbnKUF.Text = LR(partnerKnjigaKUF, -1)
                End If
            Else
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                ' Only in this branch does a failed label lookup fall back to a message that no
                ' KUF book is selected, instead of raising an error.
                Try
                    lbnKUF.Text = LR(partnerKnjigaKUF, -1)
                Catch ex As Exception
                    lbnKUF.Text = "Nije odabran KUF za dobavljača!"
                End Try

            End If


            partnerPorukaUpozorenja = cPartner.Upozorenje
            partnerTipPartnera = cPartner.TipPartnera

        Else

            ' A code starting with "-" makes the picker search by name instead of by code.
            Dim pmForm As New PartneriForm(PartneriForm.PoziviPartnerForm.FormaPoziv)
            If ctl.Text.StartsWith("-") Then pmForm.VrstaPoziva = VrstaPozivaEnum.Naziv

            trenutnidelegatPartner = "Dobavljac"
            pmForm.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            pmForm.PosiljalacVrijednost = ctl.Text

            If pmForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' The reload reads txtDobavljac.Text, not ctl.Text, so it depends on that box
                ' holding the chosen supplier after the dialog closes.
                cPartner = New classPartneri(txtDobavljac.Text)
            Else
                ' On cancel, the supplier text, labels and both VAT books are cleared, and the
                ' False result skips all account and DPO setup below.
                ctl.Text = ""
                lbnDobavljac.Text = ""
                partnerKnjigaKIF = 0
                partnerKnjigaKUF = 0
                lbnKUF.Text = String.Empty
                DobavljacLostFocus = False
            End If

            pmForm.Close()
            pmForm.Dispose()

        End If

        Dim tmpDatumDPO As DateTime
        If DobavljacLostFocus Then
            ' The payment due date is set only for a nonzero agreed DPO; otherwise the existing
            ' DPO fields are left as they were. For example, 30 agreed days on an invoice dated 1
            ' March gives 31 March.
            If cPartner.DogovoreniDPO <> 0 Then
                tmpDatumDPO = DateAdd(DateInterval.Day, cPartner.DogovoreniDPO, CDate(deDatumFaktura.EditValue))
                txtDpoDani.Text = cPartner.DogovoreniDPO
                deDPO.EditValue = FMDT(tmpDatumDPO, DateFormat.ShortDate)
            End If

            PopulateLookupTenderi(CDate(deDatum.EditValue), txtDobavljac.Text)

            ' A supplier in the firm's own country gets the domestic supplier account, and input
            ' VAT is proposed with True; a foreign supplier gets the foreign account and False.
            ' When the uninvoiced-goods box is checked, the transitional account replaces either
            ' one.
            If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                If chkNefakturisanaRoba.Checked Then
                    txtKontoPar.Text = GetFirma.KontoDobavljacaPrelazni
                Else
                    txtKontoPar.Text = GetFirma.KontoDobavljacBHPravno
                End If

                txtKontoUlazniPDV.Text = classSklad.PrijedlogKontaPretporeza(_Konto, True)
            Else
                If chkNefakturisanaRoba.Checked Then
                    txtKontoPar.Text = GetFirma.KontoDobavljacaPrelazni
                Else
                    txtKontoPar.Text = GetFirma.KontoDobavljacSTPravno
                End If

                txtKontoUlazniPDV.Text = classSklad.PrijedlogKontaPretporeza(_Konto, False)
            End If
            ' Entry type 2 never gets an input-VAT account proposal.
            If rgVrstaUnosa.SelectedIndex = 2 Then
                txtKontoUlazniPDV.Text = ""
            End If

            ' An empty supplier-account proposal stops here with a warning and a False result.
            ' Otherwise the account Validating handlers are called directly with Nothing as the
            ' event arguments, and input VAT is checked only when an account was proposed.
            If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                WarningMessage(LR(1445, -1)) 'prijedlog konta za partnera nije definisan!" & vbCrLf & "Vratit ste na unos dobavljača!"
                DobavljacLostFocus = False
            Else
                txtKontoPar_Validating(txtKontoPar, Nothing)
                If Not String.IsNullOrEmpty(txtKontoUlazniPDV.Text) Then txtKontoUlazniPDV_Validating(txtKontoUlazniPDV, Nothing)
            End If
        End If
        cPartner.Dispose()
    End Function

    ''' <summary>
    ''' Any currency change triggers a full header recalculation.
    ''' </summary>
    Private Sub LookUpValuta_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpValuta.EditValueChanged
        PreracunZaglavlja()
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtNapomena.GotFocus, ceStatVrijednostIzvoza.GotFocus, deDatumFaktura.GotFocus, txtFakturaDobav.GotFocus _
    , txtObrJed.GotFocus, deDPO.GotFocus, txtDpoDani.GotFocus, txtKontoPar.GotFocus, deDatum.GotFocus, txtBroj.GotFocus, ceNetoFaktVrijednost.GotFocus, ceNetoFaktVrijednostEUR.GotFocus _
    , cePDVNE.GotFocus, cePDVDA.GotFocus, txtKontoUlazniPDV.GotFocus, ceZapreminaUkupno.GotFocus, ceMasaUkupno.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub TEXTControleStavke_GotFocus(sender As Object, e As EventArgs) Handles ceKolicinaA.GotFocus, ceFCA.GotFocus, ceNetoFCA.GotFocus, ceZavisniA.GotFocus, ceZavisniPosA.GotFocus _
    , ceMarzaA.GotFocus, ceMarzaPosA.GotFocus, ceVPCA.GotFocus, ceMPCA.GotFocus, ceNCA.GotFocus
        ' The prior value is stored only when it is numeric, so an empty editor leaves
        ' myOldVrijednost holding whatever the previously focused editor stored.
        If IsNumeric(CType(sender, CalcEdit).EditValue) Then
            myOldVrijednost = CType(sender, CalcEdit).EditValue
        End If
        sender.selectAll()
    End Sub

    Private Sub txtNaimenovanje_GotFocus(sender As Object, e As EventArgs) Handles txtNaimenovanjeA.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub cePopusti_GotFocus(sender As Object, e As EventArgs) Handles cePopustPosA.GotFocus
        sender.SelectAll()
        ' Kept so that cePopustPos_Validated can skip recalculation when the item percentage has
        ' not changed.
        oldValuePopustPos = CType(sender, CalcEdit).EditValue
    End Sub

    Private Sub cePopust_GotFocus(sender As Object, e As EventArgs) Handles cePopustA.GotFocus
        sender.SelectAll()
        ' Kept so that cePopusti_Validated can skip recalculation when the discount amount has not
        ' changed.
        oldValuePopust = CType(sender, CalcEdit).EditValue
    End Sub

    Private Sub cePopusti_Validated(sender As Object, e As EventArgs) Handles cePopustA.Validated
        Dim Izvor As CalcEdit = sender
        ' Item recalculation runs both before and after the dependent-cost recalculation. The
        ' breakdown is then reset from the item percentage, so any manual amount change replaces
        ' the rebate breakdown with a single base discount.
        If oldValuePopust <> Izvor.EditValue Then
            PreracunStavki(sender)
            PreracunZavisnihTroskova(False)
            PreracunStavki(sender)
            RucniResetPopusta(cePopustPosA.EditValue)
        End If
    End Sub

    Private Sub cePopustPos_Validated(sender As Object, e As EventArgs) Handles cePopustPosA.Validated
        Dim Izvor As CalcEdit = sender
        If oldValuePopustPos <> Izvor.EditValue Then
            ' Here the breakdown is reset before recalculating, so the recalculation sees the new
            ' single-component breakdown.
            RucniResetPopusta(CType(sender, CalcEdit).EditValue)
            PreracunStavki(sender)
            PreracunZavisnihTroskova(False)
            PreracunStavki(sender)
        End If
    End Sub

    ''' <summary>
    ''' Zero clears the breakdown text, Tag and description. Any other value becomes one base
    ''' component followed by three zero components. For example, 5 gives the text "5.00", the Tag
    ''' "5.00+0.00+0.00+0.00" (with the number format following the current culture) and the
    ''' description "Osnovni+Ne+Ne+Ne".
    ''' </summary>
    Private Sub RucniResetPopusta(novaVrijednost As Decimal)
        If novaVrijednost = 0 Then
            txtPopustRacunicaA.Tag = String.Empty
            txtPopustRacunicaA.Properties.AccessibleDescription = String.Empty
            txtPopustRacunicaA.Text = String.Empty
        Else
            txtPopustRacunicaA.Text = FormatNumber(novaVrijednost, 2)
            txtPopustRacunicaA.Tag = FormatNumber(novaVrijednost, 2) + "+" + FormatNumber(0, 2) + "+" + FormatNumber(0, 2) + "+" + FormatNumber(0, 2)
            txtPopustRacunicaA.Properties.AccessibleDescription = "Osnovni+Ne+Ne+Ne"
        End If
    End Sub

    Private Sub PostaviPravo(ByVal Skladiste As Short)
        ' A warehouse not found in the tree leaves VrstaPrava at 0.
        Dim trNode As TreeListNode = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim VrstaPrava As Short = 0
        If Not trNode Is Nothing Then VrstaPrava = trNode.GetValue(tlvVrstaPrava)
        trenutnoPravo = GetUser.UserRights(gFirmaGUID).Kalkulacije

        ' Only a warehouse right below 2 can lower the user's Kalkulacije right. For example, a
        ' user right of 3 and a warehouse right of 1 give 1, while a warehouse right of 2 or more
        ' keeps 3.
        If VrstaPrava < 2 Then
            If trenutnoPravo > VrstaPrava Then trenutnoPravo = VrstaPrava
        End If
    End Sub

#Region "Zavisni troškovi"

    Private Sub PopulateGridZavisnihAsync(ByVal zaKazID As Integer)

        Dim xData As New KalkulacijeForm.PopulateGridZavTroskoviOffInsertData With {.ZagID = zaKazID}
        ' When online, each call overwrites zavisniThread with a new background thread, so the
        ' thread does not keep the process alive. When offline, the grid is bound to a filtered
        ' view of the cached table for this header ID.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim xciVar As New KalkulacijeForm.PopulateGridZavTroskoviOffData With {.DataID = xData}

            xciVar.DataClassPomocni = New classRMZag(Me, "Zavisni", Me.Name)
            zavisniThread = New System.Threading.Thread(AddressOf xciVar.ImplementationGridZavisnihTroskova)
            zavisniThread.IsBackground = True
            zavisniThread.Name = "InfoArtikla"
            zavisniThread.Start()
        Else
            Dim xDV As New DataView(classRMOffLine.cachoRM.Tables("tblRMZavisni"))
            xDV.RowFilter = "ZAG_ID=" & xData.ZagID
            GCZavTroskovi.DataSource = xDV
        End If
    End Sub

    Friend Sub PopulateGridZavisnihCallback(ByVal xDT As DataTable, ByVal msg As String)

        ' The grid is cleared first, so it stays empty when a message is reported.
        GCZavTroskovi.DataSource = Nothing
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)
            Exit Sub
        End If

        ' Setting KZ_ID as the primary key allows rows to be located by key, for example with
        ' Rows.Find.
        xDT.PrimaryKey = New System.Data.DataColumn() {xDT.Columns("KZ_ID")}

        GCZavTroskovi.DataSource = xDT
    End Sub

#End Region

    ''' <summary>
    ''' bKompletIzmjene controls whether the price-list values and discounts are refilled.
    ''' PrikaziInfoArtikla controls whether the info labels are reset and the last-purchase info is
    ''' loaded.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean, ByVal PrikaziInfoArtikla As Boolean)
        Dim cTempArtikal As classArtikal

        Dim Koeficijent As Decimal = 1
        Dim TarifaNaziv As String = String.Empty
        Dim bUTenderu As Boolean = False
        Dim nUTenderuRedniBroj As Integer = -1
        Dim za_grupaNaziv As String = String.Empty, za_grupaID As String = String.Empty, za_proizvodjac As String = String.Empty, za_garancija As String = String.Empty, za_naziv As String = String.Empty
        Dim za_marka As String = String.Empty, za_rang As String = String.Empty
        Dim nabavnaCijenaTemp As Decimal = 0
        Dim zavisno As Boolean
        Dim naziv2 As String = String.Empty
        Dim tarifaTemp As Decimal = 0
        Dim BiteUMrezi As Boolean = True
        ' The tender match ignores case. With an empty table the index stays -1, and the index is
        ' only used when a match was found.
        If dtTenderi.Rows.Count > 0 Then

            For nUTenderuRedniBroj = 0 To dtTenderi.Rows.Count - 1
                If CStr(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_SIFRA")).ToLower = Sifra.ToLower Then
                    bUTenderu = True
                    Exit For
                End If
            Next

        End If

        If bKompletIzmjene Then

            ' When no price-list row is returned, the tariff stays empty, the rate and purchase
            ' price stay 0, and BiteUMrezi stays True. A null tariff in a row that is found
            ' becomes "E".
            Dim dtTemp As DataRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)

            If dtTemp IsNot Nothing Then
                zavisno = NullToNula(dtTemp("ART_TROSARINA"))
                za_grupaID = Convert.ToInt32(NullToNula(dtTemp("ART_GRUPA")))
                za_proizvodjac = NullToPrazno(dtTemp("ART_PROIZVID"))
                za_garancija = NullToPrazno(dtTemp("ART_GARANCIJA"))
                naziv2 = NullToPrazno(dtTemp("ART_NAZIV2"))
                za_marka = NullToPrazno(dtTemp("ART_MARKA"))
                za_rang = NullToPrazno(dtTemp("ART_RANG"))
                TarifaNaziv = NullToNesto(dtTemp("ART_TARIFA"), "E")
                nabavnaCijenaTemp = dtTemp("SKC_NC")
                Dim VPC As Decimal = dtTemp("SKC_CIJENABEZ")
                Dim MPC As Decimal = dtTemp("SKC_CIJENASA")
                tarifaTemp = NullToNula(dtTemp("TAR_POSTO"))
                _TrenutnaGrupnaMarza = NullToNula(dtTemp("AGP_MARZA"))
                _TrenutnaMinMarzaCjenovnika = NullToNula(dtTemp("SKC_MINMARZA"))
                BiteUMrezi = dtTemp("SKC_WEB_IDE")
            End If
            dtTemp = Nothing

            txtTarifaA.EditValue = TarifaNaziv

            txtPorezPosA.EditValue = tarifaTemp

            ' The purchase price is prefilled from the price list only with the PRIBEZA licence.
            If ImaLicencuPRIBEZA() Then ceFCA.EditValue = FMDec(nabavnaCijenaTemp, gNC)

        End If

        ' This stop can happen only after a price-list read, because BiteUMrezi otherwise keeps
        ' its True default. It clears the code and labels and exits before discounts and item info
        ' are set.
        If Not BiteUMrezi Then
            WarningMessage(LR(3251, -1) & " (Šperovan)")
            txtSifraA.Text = String.Empty

            If bUnosPoKataloskom Then
                laySifra.Text = LR(340, -1)
            Else
                laySifra.Text = LR(181, -1)
            End If

            lbnNaziv.Text = String.Empty
            lbnKataloski.Text = String.Empty
            lbnPakovanje.Text = String.Empty
            lbnGrupa.Text = String.Empty
            lbnLokacija.Text = String.Empty
            txtCarinskaTarifaA.Text = String.Empty

            layCarinskaTarifaLbn.Text = String.Empty
            lblUneseniBarkod.Text = String.Empty
            Exit Sub
        End If

        If bKompletIzmjene Then

            ' The focused header row's document date is combined with the current time of day, and
            ' the resulting string is converted to DateTime.
            Dim za_datdok As DateTime = FMDT(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), DateFormat.ShortDate) & " " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now)

            ' The rebate inputs come from myArtikalStruktura, not from the price-list row read
            ' above. The total percentage goes to cePopustPosA, and the breakdown goes to the
            ' text, Tag and description.
            Dim cPopust As New classPolitike.classPopust(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Sifra, za_datdok, "", myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, myArtikalStruktura.GrupaID.ToString, myArtikalStruktura.Rang, 1, VrstaSkladista, _Konto, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)
            txtPopustRacunicaA.Text = cPopust.PopustDisplay
            txtPopustRacunicaA.Tag = cPopust.PopustBaza
            txtPopustRacunicaA.Properties.AccessibleDescription = cPopust.NazivBaza
            cePopustPosA.EditValue = FMDec(cPopust.PopustUkupno, 2)
            cPopust.Dispose()
            ' A tender price replaces the purchase price and the rebate result. Type 0 treats the
            ' tender figure as a percentage: a contracted VPC of 200 at 5 gives an amount of 10.
            ' Type 1 treats it as an amount: 10 on 200 gives 5 percent, with the unrounded
            ' percentage kept in cePopustPosA.Tag. With any other type, only the price and the net
            ' amount change.
            If bUTenderu Then
                ceFCA.EditValue = FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_UGOVORENAVPC"), gNC)
                Dim popMonetarni As Decimal = FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), gZ)
                If dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_TIPPOPUSTA") = 0 Then
                    cePopustPosA.EditValue = FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), 2)
                    cePopustA.EditValue = FMDec((FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_UGOVORENAVPC"), gZ) * FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), gZ)) / 100, gZ)
                    txtPopustRacunicaA.Text = CStr(FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), 2))
                    txtPopustRacunicaA.Tag = FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), 2)
                    txtPopustRacunicaA.Properties.AccessibleDescription = ""
                ElseIf dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_TIPPOPUSTA") = 1 Then
                    cePopustPosA.EditValue = FMDec((FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), gZ) / FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_UGOVORENAVPC"), gZ)) * 100, 2)
                    cePopustPosA.Tag = ((FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), gZ) / FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_UGOVORENAVPC"), gZ)) * 100)
                    cePopustA.EditValue = FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), gZ)
                    txtPopustRacunicaA.Text = CStr(FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), 2))
                    txtPopustRacunicaA.Tag = FMDec(dtTenderi.Rows(nUTenderuRedniBroj).Item("UGS_POPUSTPOS_IZNOS"), 2)
                    txtPopustRacunicaA.Properties.AccessibleDescription = ""

                End If

                ' The net price is the price minus the discount amount, for example 200 - 10 =
                ' 190.
                ceNetoFCA.EditValue = FMDec(ceFCA.EditValue - cePopustA.EditValue, gNC)
            End If

        End If

        ' The price and stock labels are zeroed before the asynchronous last-purchase lookup, so
        ' stale values from the previous item are not shown. The combo index selects which info to
        ' load.
        If PrikaziInfoArtikla Then
            lbbVPC.Text = FormatNumber(0D, 2)

            lbbMPC.Text = FormatNumber(0D, 2)

            ceMinMarzaLBB.EditValue = FMDec(0, 2)
            ceTrenutnoStanjeLBB.EditValue = FMDec(0, 2)

            PrikaziInfoZadnjaNabavaArtiklaAsync(CShort(comboInfoArtikla.SelectedIndex), Sifra)
        End If

    End Sub

End Class
