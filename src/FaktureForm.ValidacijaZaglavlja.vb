' Validates the invoice header fields of the form and fills in the fields that depend on them.
' Typing a customer, recipient, driver or org unit code looks that code up. When the code is
' unknown, a search dialog opens and its callback writes the chosen code and name back into the
' text boxes. A valid customer then sets the payment-due days and date, the org unit, the tender
' lookup, the partner account and tax treatment, and may start a background credit-limit check.
' The shared field cPartner is replaced by each lookup. trenutnidelegatPartner must be set before
' PartneriForm is shown, because it tells PartnerPuniCallBack which field to fill.
Imports DevExpress.XtraEditors.Repository
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler.Localization
Imports LineWin.TenderiForm

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Maksimalno ovlasitenje u skalzu sa pravim iz TreeList-e


    Private Sub PartnerPuniCallBack(PartnerSifra As String, partnerNaziv As String, knjigaKUF As Short, knjigaKIF As Short, isPDVObveznik As Boolean, isDomaci As Boolean, porukaUpozorenja As String, TipPartnera As String, isZabranjeneFakture As Boolean, DPO As Integer)
        ' The dialog callback branches on trenutnidelegatPartner, which KupacLostFocus sets to
        ' "Kupac" before showing PartneriForm. Any value other than "Kupac" or "Vozac" leaves
        ' every field unchanged.
        Select Case trenutnidelegatPartner
            Case "Kupac"
                ' A partner with forbidden invoices clears the customer code, name and KIF book
                ' and shows a warning. The KUF book, warning text, partner type and tax flag keep
                ' their previous values.
                If isZabranjeneFakture Then
                    txtKupac.Text = ""
                    lbnKupac.Text = ""
                    partnerKnjigaKIF = 0
                    WarningMessage(LR(2551, -1))
                    Exit Sub
                End If

                txtKupac.Text = PartnerSifra
                lbnKupac.Text = partnerNaziv
                partnerKnjigaKIF = knjigaKIF
                partnerKnjigaKUF = knjigaKUF
                partnerPorukaUpozorenja = porukaUpozorenja
                PartnerTipPartnera = TipPartnera
                ' A temporary partner object is loaded only to read TIP and is disposed at the end
                ' of this branch. Tax treatment without tax is chosen only for a partner that is
                ' not domestic and has TIP "254"; every other case is taxed.
                Dim cPart As classPartneri = New classPartneri(PartnerSifra)
                If Not isDomaci AndAlso cPart.TIP = "254" Then ' strani pravni
                    bPoreskiTretmanSaPorezom = False
                Else
                    bPoreskiTretmanSaPorezom = True
                End If
                cPart.Dispose()
            Case "Vozac"
                txtVozac.Text = PartnerSifra
                lbnVozac.Text = partnerNaziv
        End Select
    End Sub

    ''' <summary>
    ''' Callback handed to FaktureVozaci by txtVozac_Validating. It writes the chosen driver code
    ''' and name.
    ''' </summary>
    Private Sub VozacCallBack(Sifra As String, Naziv As String)
        txtVozac.Text = Sifra
        lbnVozac.Text = Naziv
    End Sub

    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        ' Only the "Konto" value of trenutniDelegatKonta fills the partner account field; other
        ' values are ignored.
        Select Case trenutniDelegatKonta
            Case "Konto"
                txtKontoPar.Text = konto
                lbnKontoPar.Text = naziv

        End Select

    End Sub

    Private Sub txtPrimalac_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrimalac.GotFocus
        ' Remembers the value on entry, so that txtPrimalac_Validating can skip the partner lookup
        ' when the text has not changed.
        oldPrimalac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
        Exit Sub
    End Sub

    Private Sub txtPrimalac_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPrimalac.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        ' An empty or unchanged recipient is accepted without a lookup. Otherwise a failed
        ' PrimalacLostFocus cancels validation, which keeps focus in the field.
        If Not (ctl.Text = "") Then
            If oldPrimalac <> ctl.Text Then
                If Not PrimalacLostFocus(ctl) Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub PrimalacOpisCallBack(ByVal PartnerSifra As String, opisPrimaocaPuni As String)
        txtPrimalac.Text = PartnerSifra
        txtPrimalacOpis.Text = opisPrimaocaPuni
    End Sub
    Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If (ctl.Text <> "") Then
            Dim row As DataRow = classObrJed.GetObrJed(ctl.Text)
            ' A non-empty name from GetObrJed means the code exists. An empty name opens
            ' ObrJedForm, which searches by name when the text starts with "-" and by code
            ' otherwise. Cancelling clears the code and label but does not cancel validation. On
            ' OK, ObrJedCallBack has already written the chosen values.
            If (row("OJ_NAZIV") <> "") Then
                lbnObrJed.Text = CType(row("OJ_NAZIV"), String)
            Else
                Dim ojForm As ObrJedForm = New ObrJedForm()
                ojForm.SetObrJedCallBack = AddressOf ObrJedCallBack
                If (ctl.Text.StartsWith("-")) Then
                    ojForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    ojForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                ojForm.PosiljalacVrijednost = ctl.Text
                Dim result As DialogResult = ojForm.ShowDialog(Me)
                If result <> DialogResult.OK Then
                    ctl.Text = ""
                    lbnObrJed.Text = ""
                End If
                ojForm.Close()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub
    Private Sub ObrJedCallBack(id As String, naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    Private Sub ceKurs_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim ctl As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        ' An empty exchange rate is reset to 1, formatted by FMDec with 6 as its second argument.
        If (ctl.EditValue = Nothing) Then
            ctl.EditValue = FMDec(1, 6)
        End If

    End Sub

    Private Sub deDatum_Spin(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles deDatum.Spin
        Exit Sub
    End Sub

    Private Sub deDatum_i_deDPO_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles deDatum.Validating, deDPO.Validating
        Dim ctl As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        ' Keeps the document date, due date and due days consistent. Editing deDatum recomputes
        ' deDPO as date plus days; editing deDPO recomputes the days as the difference. Example:
        ' 10 January plus 30 days gives 9 February, and changing the due date to 20 February then
        ' gives 41 days.
        If ctl.EditValue <> Nothing Then
            If String.IsNullOrWhiteSpace(txtDpoDani.Text) Then
                ' Blank days default to "0" so that CDbl below has a number to convert.
                txtDpoDani.Text = "0"
            End If
            If ctl.Name = "deDatum" Then
                ' The year check runs only when the document date itself was edited.
                ProvjeriTekucuGodinu(ctl.EditValue)
                deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(txtDpoDani.Text), CDate(deDatum.EditValue))

            ElseIf ctl.Name = "deDPO" Then

                txtDpoDani.Text = DateDiff(DateInterval.Day, deDatum.EditValue, deDPO.EditValue)
            End If
        End If
    End Sub

    Private Sub txtDpoDani_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDpoDani.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        ' Blank days become "0". The due date is recomputed only when a document date exists,
        ' because DateAdd needs a base date.
        If String.IsNullOrWhiteSpace(ctl.Text) Then
            ctl.Text = "0"
        End If
        If Me.deDatum.EditValue <> Nothing Then
            deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(txtDpoDani.Text), CDate(deDatum.EditValue))
        End If
    End Sub

    Private Sub txtVozac_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVozac.GotFocus
        oldVozac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
        Exit Sub
    End Sub

    Private Sub txtVozac_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVozac.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit
        ctl = CType(sender, DevExpress.XtraEditors.TextEdit)

        ' A known driver code shows its name. An unknown one opens FaktureVozaci, whose
        ' VozacCallBack fills the code and name. Cancelling clears both and, unlike the org unit
        ' field, also cancels validation.
        If (ctl.Text <> "") Then
            cPartner = New classPartneri(ctl.Text)
            If cPartner.Naziv <> "" Then
                lbnVozac.Text = cPartner.Naziv
            Else
                Dim VozaciForm As FaktureVozaci = New FaktureVozaci()
                VozaciForm.SetPartnerCallBack = AddressOf VozacCallBack
                Dim result As DialogResult = VozaciForm.ShowDialog(Me)
                If result <> DialogResult.OK Then
                    ctl.Text = ""
                    lbnVozac.Text = ""
                    e.Cancel = True
                End If
                VozaciForm.Close()
            End If
            cPartner.Dispose()
        Else
            lbnVozac.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Resolves the customer code in ctl and, on success, derives the dependent header fields.
    ''' Returns False when: the partner has forbidden invoices; there is a warning but no name; the
    ''' dialog is cancelled; or no partner account is configured. pozvanPrekoPrimaoca is True when
    ''' called from PrimalacLostFocus, so the org unit chosen there is not overwritten.
    ''' </summary>
    Private Function KupacLostFocus(pozvanPrekoPrimaoca As Boolean, ctl As TextEdit) As Boolean
        Dim Ok As Boolean = True


        ' cPartner is a shared field that is replaced here and disposed at the end. A caller that
        ' still needs its own partner object must save it first, as PrimalacLostFocus does.
        cPartner = New classPartneri(ctl.Text, True)

        If cPartner.Naziv <> String.Empty Then
            If cPartner.IsZabranjeneFakture Then
                WarningMessage(LR(2551, -1))
                txtKupac.Text = ""
                lbnKupac.Text = ""
                partnerKnjigaKIF = 0
                Ok = False
            Else
                lbnKupac.Text = cPartner.Naziv
                partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                partnerPorukaUpozorenja = cPartner.Upozorenje
                PartnerTipPartnera = cPartner.TipPartnera
            End If
        Else
            ' No name but a warning text means the code is rejected outright, without offering the
            ' search dialog.
            If Len(cPartner.Upozorenje) > 0 Then
                ctl.Text = ""
                lbnKupac.Text = ""
                Ok = False
                WarningMessage(cPartner.Upozorenje)
            Else
                ' The dialog receives the typed text, and a leading "-" switches it to search by
                ' name. PartnerPuniCallBack fills txtKupac and the labels, so on OK the partner is
                ' reloaded from txtKupac to put the chosen partner's data in cPartner.
                Dim partnForm As PartneriForm = New PartneriForm(1)
                If (ctl.Text.StartsWith("-")) Then
                    partnForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                trenutnidelegatPartner = "Kupac"
                partnForm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
                partnForm.PosiljalacVrijednost = ctl.Text
                Dim result As DialogResult = partnForm.ShowDialog(Me)
                ' txtKupac can be empty after OK when the callback rejected a partner with
                ' forbidden invoices. That case is handled like a cancel.
                If result = DialogResult.OK AndAlso txtKupac.Text <> "" Then
                    cPartner.Dispose()
                    cPartner = New classPartneri(txtKupac.Text)
                Else
                    ctl.Text = ""
                    lbnKupac.Text = ""
                    Ok = False
                End If
                partnForm.Close()
            End If
        End If

        If Ok Then
            Dim d As DateTime
            ' Due days come from the partner's agreed DPO when it is non-zero. Otherwise the
            ' company default is used: InicijalniDPO for the three invoice types,
            ' InicijalniDPOPred for the rest. Example: 15 agreed days and a document date of 1
            ' March give a due date of 16 March and "15" in the days field.
            If Not cPartner.DogovoreniDPO = 0 Then
                d = DateAdd(DateInterval.Day, cPartner.DogovoreniDPO, deDatum.EditValue)
                txtDpoDani.Text = CStr(cPartner.DogovoreniDPO)
            Else
                If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                    d = DateAdd(DateInterval.Day, GetFirma().InicijalniDPO, deDatum.EditValue)
                    txtDpoDani.Text = CStr(GetFirma().InicijalniDPO)
                Else
                    d = DateAdd(DateInterval.Day, GetFirma().InicijalniDPOPred, deDatum.EditValue)
                    txtDpoDani.Text = CStr(GetFirma().InicijalniDPOPred)
                End If
            End If
            deDPO.EditValue = FMDT(d, DateFormat.ShortDate)

            If Not pozvanPrekoPrimaoca Then
                txtObrJed.Text = cPartner.ObrJed
            End If
            ' Running the org unit handler directly shows the unit's name, or opens its dialog
            ' when the code is unknown. That handler never reads e, so Nothing is passed.
            If Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                Me.txtObrJed_Validating(txtObrJed, Nothing)
            End If

            ' The tender list is reloaded for the document date and customer only for the three
            ' invoice types.
            If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                PopulateLookupTenderi(deDatum.EditValue, txtKupac.Text)
            End If

            ' The account and tax flag depend on TIP "254" and on whether the partner's country
            ' equals the company's country. Each of the four cases takes a different company
            ' account setting. Only TIP "254" in another country is untaxed.
            If cPartner.TIP = "254" Then
                If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    bPoreskiTretmanSaPorezom = True
                    txtKontoPar.Text = GetFirma.KontoKupacBHPravno
                Else
                    bPoreskiTretmanSaPorezom = False
                    txtKontoPar.Text = GetFirma.KontoKupacSTPravno
                End If
            Else
                If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    bPoreskiTretmanSaPorezom = True
                    txtKontoPar.Text = GetFirma.KontoKupacBHFizicko
                Else
                    bPoreskiTretmanSaPorezom = True
                    txtKontoPar.Text = GetFirma.KontoKupacSTFizicko
                End If
            End If

            ' A missing account setting shows a warning and makes the method return False.
            ' Otherwise the account field's Validating handler is run directly.
            If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                WarningMessage(LR(1445, -1))
                Ok = False
            Else
                Me.txtKontoPar_Validating(txtKontoPar, Nothing)
            End If

            classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.MaloprodajnoSkladiste)
            ' The limit check receives the partner code, maximum debt, debt type, and the Otisao
            ' date as the date from which the limit applies.
            PrikaziPreostaloZaduzenjePartnera(cPartner.Sifra, cPartner.MaksimalniDug, cPartner.MaxDugTip, cPartner.Otisao)
        End If
        ' cPartner is disposed on every path, including a failed lookup.
        cPartner.Dispose()
        Return Ok
    End Function

    ''' <summary>
    ''' Resolves the recipient code the way KupacLostFocus resolves the customer, but fills the
    ''' recipient description instead of name labels. Returns False on a warning or a cancelled
    ''' dialog.
    ''' </summary>
    Private Function PrimalacLostFocus(ctl As TextEdit) As Boolean

        Dim Ok As Boolean = True

        cPartner = New classPartneri(ctl.Text, True)
        'primalac
        If cPartner.Naziv <> "" Then
            txtPrimalacOpis.Text = cPartner.PuniOpisPrimaoca
        Else
            If Len(cPartner.Upozorenje) > 0 Then
                ctl.Text = String.Empty
                txtPrimalacOpis.Text = String.Empty
                Ok = False
                WarningMessage(cPartner.Upozorenje)
            Else
                Dim partnForm As PartneriForm = New PartneriForm(1)
                If (ctl.Text.StartsWith("-")) Then
                    partnForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                partnForm.SetPrimalacCallBack = AddressOf PrimalacOpisCallBack
                partnForm.PosiljalacVrijednost = ctl.Text
                Dim result As DialogResult = partnForm.ShowDialog(Me)
                If result <> DialogResult.OK Then
                    ctl.Text = String.Empty
                    txtPrimalacOpis.Text = String.Empty
                    Ok = False
                End If
                partnForm.Close()
            End If
        End If

        If Ok Then

            ' After the dialog, cPartner still holds the failed lookup. It is reloaded from the
            ' code that PrimalacOpisCallBack put into txtPrimalac.
            If cPartner.Naziv = "" Then
                cPartner.Dispose()
                cPartner = New classPartneri(txtPrimalac.Text)
            End If
            ' When GL_PRO is positive and both customer and account are blank, the customer is
            ' derived from the recipient. It becomes the recipient's CentralaKupca, or the
            ' recipient itself when that is blank. The org unit is copied only if it is still
            ' empty.
            If GL_PRO > 0 AndAlso (String.IsNullOrWhiteSpace(txtKupac.Text) And String.IsNullOrWhiteSpace(txtKontoPar.Text)) Then
                txtKupac.Text = cPartner.CentralaKupca
                If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                    txtObrJed.Text = cPartner.ObrJed
                End If
                If String.IsNullOrWhiteSpace(txtKupac.Text) Then
                    txtKupac.Text = txtPrimalac.Text
                End If
                ' KupacLostFocus replaces and disposes cPartner, so the recipient object is saved
                ' and put back around the call.
                Dim cPartnerPrimaoca As classPartneri = cPartner
                KupacLostFocus(True, txtKupac)
                cPartner = cPartnerPrimaoca
            End If
        End If
        cPartner.Dispose()
        Return Ok
    End Function

    ''' <summary>
    ''' A background credit check starts only when the partner is not the company's generic retail
    ''' partner and the maximum debt is non-zero. Otherwise the limit label is cleared and reset to
    ''' the default colour.
    ''' </summary>
    Private Sub PrikaziPreostaloZaduzenjePartnera(zaKupca As String, MaxDug As Decimal, VrstaDuga As Short, maxDugVrijediOd As DateTime)

        Dim sendPartner As New PartnerMaxDug
        sendPartner.Partner = zaKupca
        sendPartner.MaxDug = MaxDug
        sendPartner.MaxDugVrstaRacuna = VrstaDuga
        sendPartner.MaxDugOd = maxDugVrijediOd


        If sendPartner.Partner <> GetFirma.GenerickiPartnerMaloprodaje AndAlso
                sendPartner.MaxDug <> Decimal.Zero Then
            Dim dugParameteri As New threadParam
            dugParameteri.dugPartnera = sendPartner
            dugParameteri.ThrdPOSKasa = New classPOSKasa(Me, (Me.Name), "MaxDug")

            ' The thread is kept in threadDugPartnera and is marked background, so it does not
            ' keep the application running after the form's process ends.
            threadDugPartnera = New System.Threading.Thread(AddressOf dugParameteri.RunThreadDugPartnera)
            threadDugPartnera.Name = "MaksimalniDug"
            threadDugPartnera.IsBackground = True
            threadDugPartnera.Start()

        Else
            'nije zadan dug partnera
            lbnLimitKupca.Appearance.ForeColor = SystemColors.WindowText
            lbnLimitKupca.Text = String.Empty
        End If
    End Sub

    Friend Sub PrikaziPreostaloZaduzenjeCallBack(preostalo As Decimal)
        ' A negative remainder is shown as 0 in maroon; anything else uses the default text
        ' colour. Example: a remainder of -250.5 displays 0 with two decimals in maroon.
        If preostalo < Decimal.Zero Then
            preostalo = 0
            lbnLimitKupca.Appearance.ForeColor = System.Drawing.Color.Maroon
        Else
            lbnLimitKupca.Appearance.ForeColor = SystemColors.WindowText
        End If

        Dim vel As Integer = lbnKupac.Width
        ' Places the limit label 10 pixels to the right of the customer name label, at the same
        ' height.
        lbnLimitKupca.Location = New Point(lbnKupac.Location.X + vel + 10, lbnKupac.Location.Y)
        lbnLimitKupca.Text = " Preostali limit: " & FormatNumber(preostalo, 2)
    End Sub

    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles _
            deDatum.GotFocus,
            txtOtpremnica.GotFocus, txtRF.GotFocus, txtBrojIsporuke.GotFocus, deDatumOtpreme.GotFocus,
            ceStatVrijednostIzvoza.GotFocus, txtNapomena.GotFocus, txtKontoPar.GotFocus, txtDpoDani.GotFocus, deDPO.GotFocus,
            txtObrJed.GotFocus, txtNarudzba.GotFocus, deDatumNarudzbe.GotFocus
        ' Selecting all text on focus lets typing replace the whole value. sender is Object, so
        ' SelectAll is late bound.
        sender.SelectAll()
    End Sub


    Private Sub ceKontroleStavke_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ceMPC.GotFocus, ceVPC.GotFocus, ceMarza.GotFocus,
            ceMarzaPos.GotFocus, ceKolicina.GotFocus, cePopust.GotFocus, ceVPCPopust.GotFocus
        ' The previous value is stored only when it is numeric. A non-numeric value leaves the
        ' value stored at an earlier focus.
        If IsNumeric(CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue) Then
            oldVrijednostKontroleStavke = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
        End If
        sender.selectAll()
    End Sub

    Private Sub TextKontroleStavki_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtSerBr.GotFocus, txtGarancija.GotFocus,
        deRokTrajanja.GotFocus, txtDodatniOpis.GotFocus
        sender.SelectAll()
    End Sub
    Private Sub PopulateRepositoryNacinPlacanja()
        ' The lookup stores the VM value and shows DM. A single DM column with width 100 is added
        ' to the dropdown.
        RepNacinPlacanja.DataSource = classNaciniPlacanja.PopulateRepositoryLookUpNacinPlacanja()
        RepNacinPlacanja.ValueMember = "VM"
        RepNacinPlacanja.DisplayMember = "DM"
        Dim lupInfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "", 100)
        RepNacinPlacanja.Columns.Add(lupInfo)

    End Sub

    Private Sub PopulateLookupTenderi(ByVal naDan As Date, ByVal zaPartnera As String)
        ' Invoice types get the tenders for the date and partner, with a tab stop only when the
        ' list has rows. Other types get a fixed list of five statuses with values 0 to 40 in
        ' steps of 10, shown as localized names numbered 0 to 4.
        GLETenderi.Properties.DataSource = Nothing
        Dim dt As DataTable
        If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Then
            dt = New DataTable("Tenderi")
            dt = clZag.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 0)
            GLETenderi.Properties.DataSource = dt
            GLETenderi.Properties.ValueMember = "VM"
            GLETenderi.Properties.DisplayMember = "DM"
            If dt IsNot Nothing Then
                If dt.Rows.Count = 0 Then
                    GLETenderi.TabStop = False
                Else
                    GLETenderi.TabStop = True
                End If
            Else
                GLETenderi.TabStop = False
            End If

        Else
            'Pažnja: ovo ne treba iz kontrolera nego direktno ovdje, ovo
            'su statusi za, kasnije ih treba dohvatiti sa enumeratora
            dt = New DataTable("Statusi")
            dt.Columns.Add("VM", GetType(Int16))
            dt.Columns.Add("DM", GetType(String))

            Dim row As DataRow = dt.NewRow()
            row("VM") = 0
            row("DM") = "0. " & LR(1152, -1)
            dt.Rows.Add(row)

            row = dt.NewRow()
            row("VM") = 10
            row("DM") = "1. " & LR(1635, -1)
            dt.Rows.Add(row)

            row = dt.NewRow()
            row("VM") = 20
            row("DM") = "2. " & LR(1004, -1)
            dt.Rows.Add(row)

            row = dt.NewRow()
            row("VM") = 30
            row("DM") = "3. " & LR(1056, -1)
            dt.Rows.Add(row)

            row = dt.NewRow()
            row("VM") = 40
            row("DM") = "4. " & LR(1636, -1)
            dt.Rows.Add(row)

            GLETenderi.Properties.DataSource = dt
            GLETenderi.Properties.ValueMember = "VM"
            GLETenderi.Properties.DisplayMember = "DM"

        End If
        ' The selection is cleared after every reload, so no stale tender or status stays
        ' selected.
        GLETenderi.EditValue = Nothing
    End Sub

    Private Sub PostaviPravo(skladiste As Int16)

        ' The warehouse right is read from the TLV node whose SKL_ID matches, and is 0 when no
        ' node is found. A warehouse right below 2 caps the user's Racuni or Predracuni right.
        ' Example: user right 3 with warehouse right 1 gives 1, while warehouse right 2 or more
        ' leaves 3.
        Dim nType As DevExpress.XtraTreeList.Nodes.TreeListNode = TLV.FindNodeByFieldValue("SKL_ID", skladiste)
        Dim pravoAuSkladistu As Int16 = 0
        If nType IsNot Nothing Then
            pravoAuSkladistu = nType.GetValue(tlvVrstaPrava)
        End If
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
            trenutnoPravo = GetUser.UserRights(gFirmaGUID).Racuni
        Else
            trenutnoPravo = GetUser.UserRights(gFirmaGUID).Predracuni
        End If
        If pravoAuSkladistu < 2 Then
            If trenutnoPravo > pravoAuSkladistu Then
                trenutnoPravo = pravoAuSkladistu
            End If
        End If

    End Sub

    Private Sub PopulateGridNacinaPlacanja(zaZag As Integer)
        dtNP = New DataTable("NP")

        ' clZag is created on first use, so this method can run before the header object exists.
        If clZag Is Nothing Then
            clZag = New classRMZag()
        End If
        dtNP = clZag.PopulateGridNacinaPlacanja(zaZag)

        ' Clearing DataSource before assigning the new view makes the grid rebind to the fresh
        ' table.
        GCNacinPlacanja.DataSource = Nothing

        GCNacinPlacanja.DataSource = dtNP.DefaultView

    End Sub

    Private Sub GVNacinPlacanja_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GVNacinPlacanja.InitNewRow
        ' dodano jer je ostajao status prethodnog reda
        Dim row As DataRow = GVNacinPlacanja.GetDataRow(e.RowHandle)
        ' New payment rows start with a zero header id and a zero amount, instead of values
        ' carried over from the previous row.
        row("NP_RMZ_ID") = 0
        row("RMZ_UPLATA") = [Decimal].Zero
    End Sub

    Private Sub PopulateLookUpTarife()
        ' Value and display member are both VM, so the editor shows the tariff code. The dropdown
        ' adds the DM column with width 200.
        LookUpTarifa.Properties.DataSource = classTarife.PopulateLookUpTarife()
        LookUpTarifa.Properties.ValueMember = "VM"
        LookUpTarifa.Properties.DisplayMember = "VM"
        Dim lupInfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpTarifa.Properties.Columns.Add(lupInfo)
    End Sub
End Class
