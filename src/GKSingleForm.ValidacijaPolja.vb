' Validates and cross-fills the fields of this form as focus moves between editors. The code
' fields txtProtukonto, txtObrJed and txtPartner are resolved through lookup classes. When no name
' comes back, a picker dialog opens, and its delegate callback writes the chosen code and name
' back. Changes to the debit and credit amounts run OtvoriPDV, which uses the account type to show
' or hide the GCPDV box, rearrange it and recompute base and tax; PopulateLookUpKufKIF then
' reloads the PDV book list. Values captured on GotFocus (_oldValue, oldOsnovica) let later
' handlers act only on a real change, and the DPO day count and DPO date are kept in step with the
' document date.
Partial Public Class GKSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub txtKonto_Validated(sender As Object, e As EventArgs) Handles txtKonto.Validated
        Dim tx As DevExpress.XtraEditors.TextEdit = sender
        ' Acts only on a non-empty value that differs from _oldValue. That field is the one the
        ' amount fields' GotFocus handlers also write, so the comparison is against whatever was
        ' captured last.
        If Not String.IsNullOrEmpty(tx.Text) AndAlso _oldValue <> tx.Text Then
            ' OtvoriPDV runs with recalculation here, so changing the account can reset the PDV
            ' amounts before the book list is chosen: type "152" loads the list with jelikif True,
            ' any other open type loads it with False.
            If OtvoriPDV() Then
                If _TipKonta = "152" Then
                    PopulateLookUpKufKIF(True)
                Else
                    PopulateLookUpKufKIF(False)
                End If
            End If
        End If
    End Sub

    Private Sub txtProtukonto_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtProtukonto.Validating
        Dim text As DevExpress.XtraEditors.TextEdit = sender

        ' An empty counter-account clears its name label and passes validation without a lookup.
        If text.Text = "" Then
            lbnProtukonto.Text = ""
            Exit Sub
        End If

        cKonto = New classKonta(text.Text)
        ' A non-empty NazivKonta means the code was found, so the name and the account type are
        ' taken directly and no dialog opens.
        If cKonto.NazivKonta <> "" Then
            lbnProtukonto.Text = cKonto.NazivKonta
            _TipProtukonta = cKonto.TipKonta
        Else
            Dim Kontoform As New KontniPlanForm
            ' Marks this dialog as the counter-account one so KontoCallback writes into
            ' txtProtukonto, lbnProtukonto and _TipProtukonta rather than the account fields.
            trenutniDelegatKonta = "Protukonto"
            Kontoform.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)

            ' A leading "-" makes the dialog search by name; anything else searches by code.
            If text.Text.StartsWith("-") Then
                Kontoform.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            Else
                Kontoform.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            End If

            Kontoform.PosiljalacVrijednost = text.Text
            ' Any result other than OK clears the field and its label and cancels validation, so
            ' focus stays on the empty field instead of keeping an unresolved code.
            If Kontoform.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                text.Text = ""
                lbnProtukonto.Text = ""
                e.Cancel = True
            End If
            Kontoform.Close()
            Kontoform.Dispose()
        End If
        cKonto.Dispose()
    End Sub
    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        ' Routes one shared callback to whichever field opened the account dialog, based on
        ' trenutniDelegatKonta; any other value leaves every field unchanged.
        Select Case trenutniDelegatKonta
            Case "Konto"
                txtKonto.Text = konto
                lbnKonto.Text = naziv
                _TipKonta = tipKonta
            Case "Protukonto"
                txtProtukonto.Text = konto
                lbnProtukonto.Text = naziv
                _TipProtukonta = tipKonta
        End Select
    End Sub
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim text As DevExpress.XtraEditors.TextEdit = sender

        If text.Text = "" Then
            lbnObrJed.Text = ""
            Exit Sub
        End If

        Dim row As DataRow = classObrJed.GetObrJed(text.Text)
        ' An empty OJ_NAZIV in the row returned for the typed code is treated as not found and
        ' opens the picker dialog.
        If row("OJ_NAZIV") <> "" Then
            lbnObrJed.Text = row("OJ_NAZIV")
        Else
            Dim objform As ObrJedForm = New ObrJedForm
            objform.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)

            If text.Text.StartsWith("-") Then
                objform.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            Else
                objform.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            End If
            objform.PosiljalacVrijednost = text.Text

            ' As with the counter-account, a cancelled dialog empties the field and holds focus
            ' there via e.Cancel.
            If objform.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                text.Text = ""
                lbnObrJed.Text = ""
                e.Cancel = True
            End If
            objform.Close()
            objform.Dispose()
        End If
    End Sub

    Private Sub ObrJedCallBack(id As String, naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    Private Sub txtPartner_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        Dim text As DevExpress.XtraEditors.TextEdit = sender
        ' Clearing the partner also resets every value copied from a partner (both PDV book
        ' numbers, DPO and the warning), so no stale partner data feeds the later PDV handling.
        If text.Text = "" Then
            lbnPartner.Text = ""
            partnerKnjigaKIF = 0
            partnerKnjigaKUF = 0
            partnerDPO = 0
            partnerPorukaUpozorenja = ""
            lblUpozorenje.Text = partnerPorukaUpozorenja
            Exit Sub
        End If

        cPartner = New classPartneri(text.Text)
        If cPartner.Naziv <> "" Then
            'Pronadjen r.s.partnera u tabeli Partneri
            lbnPartner.Text = cPartner.Naziv
            partnerKnjigaKIF = cPartner.PDVKnjigaKIF
            partnerKnjigaKUF = cPartner.PDVKnjigaKUF
            partnerPorukaUpozorenja = cPartner.Upozorenje
            lblUpozorenje.Text = partnerPorukaUpozorenja
            partnerDPO = cPartner.DogovoreniDPO
            ' The DPO date is derived only when a document date exists. For example, a DPO of 30
            ' gives a DPO date 30 days after deDatumDok.
            If deDatumDok.Text <> "" Then
                txtDPODani.Text = partnerDPO
                deDPODatum.EditValue = DateAdd(DateInterval.Day, partnerDPO, CDate(deDatumDok.EditValue))
            End If
        Else
            'Nije pronadjen r.s.partnera u tabeli Partneri
            Dim Partneriform As PartneriForm = New PartneriForm(stavkaMeniToPartnerEnum.Svi)
            ' Only the by-name search mode is set explicitly here; for other input the dialog
            ' keeps whatever VrstaPoziva it starts with.
            If text.Text.StartsWith("-") Then
                Partneriform.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            End If
            Partneriform.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            Partneriform.PosiljalacVrijednost = text.Text
            If Partneriform.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                text.Text = ""
                lbnPartner.Text = ""
                e.Cancel = True
            End If
            Partneriform.Close()
            Partneriform.Dispose()

        End If
        cPartner.Dispose()
    End Sub

    ''' <summary>
    ''' Receives the full partner record from PartneriForm and applies the same assignments as the
    ''' found-partner branch of txtPartner_Validating, so both paths leave the form in the same
    ''' state.
    ''' </summary>
    Private Overloads Sub PartnerPuniCallBack(PartnerSifra As String, partnerNaziv As String, knjigaKUF As Short, knjigaKIF As Short, isPDVObveznik As Boolean, isDomaci As Boolean, porukaUpozorenja As String, TipPartnera As String, isZabranjeneFakture As Boolean, DPO As Integer)
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
        partnerKnjigaKIF = knjigaKIF
        partnerKnjigaKUF = knjigaKUF
        partnerPorukaUpozorenja = porukaUpozorenja
        lblUpozorenje.Text = partnerPorukaUpozorenja
        partnerDPO = DPO
        If deDatumDok.Text <> "" Then
            txtDPODani.Text = partnerDPO
            deDPODatum.EditValue = DateAdd(DateInterval.Day, partnerDPO, CDate(deDatumDok.EditValue))
        End If
    End Sub

    Private Sub ceDuguje_GotFocus(sender As Object, e As EventArgs) Handles ceDuguje.GotFocus
        ' Stores the amount on entry so the LostFocus handler can tell whether it changed.
        _oldValue = ceDuguje.EditValue
        sender.SelectAll()
    End Sub

    Private Sub ceDuguje_LostFocus(sender As Object, e As EventArgs) Handles ceDuguje.LostFocus
        ' A non-zero debit forces the credit to zero, which keeps only one side of the entry
        ' populated.
        If CDec(ceDuguje.EditValue) <> 0 Then
            cePotrazuje.EditValue = FMDec(0, 2)
        End If
        If _oldValue <> ceDuguje.EditValue Then
            ' When the debit changed and OtvoriPDV opens the PDV box, a "152" account gets the
            ' list with jelikif True, the partner's partnerKnjigaKIF is preselected, and the DPO
            ' days and date are refreshed from the partner.
            If OtvoriPDV() Then
                If _TipKonta = "152" Then
                    PopulateLookUpKufKIF(True)
                    LookUpPDVKnjiga.EditValue = partnerKnjigaKIF
                    If deDatumDok.Text <> "" Then
                        txtDPODani.EditValue = partnerDPO
                        Dim Newdate As Date = DateAdd(DateInterval.Day, partnerDPO, CDate(deDatumDok.Text))
                        deDPODatum.EditValue = FMDT(Newdate, DateFormat.ShortDate)
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub cePotrazuje_GotFocus(sender As Object, e As EventArgs) Handles cePotrazuje.GotFocus
        _oldValue = cePotrazuje.EditValue
        sender.SelectAll()
    End Sub

    Private Sub cePotrazuje_LostFocus(sender As Object, e As EventArgs) Handles cePotrazuje.LostFocus
        ' Mirror of the debit rule: a non-zero credit zeroes the debit.
        If CDec(cePotrazuje.EditValue) <> 0 Then
            ceDuguje.EditValue = FMDec(0, 2)
            If _oldValue <> cePotrazuje.EditValue Then
                ' The check with DaLiPostojiOvaUlaznaFaktura runs only for a new entry on a "153"
                ' account, and only once partner, document number and document date are all
                ' filled.
                If _IsNew AndAlso _TipKonta = "153" AndAlso txtPartner.Text <> "" AndAlso txtDokument.Text <> "" AndAlso deDatumDok.Text <> "" Then
                    DaLiPostojiOvaUlaznaFaktura()
                End If

            End If
        End If
        If _oldValue <> cePotrazuje.EditValue Then
            ' OtvoriPDV is evaluated first because AndAlso short-circuits, so its layout and
            ' amount recalculation happen even when the type test that follows fails.
            If OtvoriPDV() AndAlso (_TipKonta = "153" Or _TipKonta = "151") Then
                PopulateLookUpKufKIF(False)
                LookUpPDVKnjiga.EditValue = partnerKnjigaKUF
                If deDatumDok.Text <> "" Then
                    txtDPODani.EditValue = partnerDPO
                    Dim Newdate As Date = DateAdd(DateInterval.Day, partnerDPO, CDate(deDatumDok.Text))
                    deDPODatum.EditValue = FMDT(Newdate, DateFormat.ShortDate)
                End If
            End If

        End If

    End Sub


    Private Sub txtDPODani_LostFocus(sender As Object, e As EventArgs) Handles txtDPODani.LostFocus
        ' Recalculation needs both the day count and the document date; if either is empty the DPO
        ' date is left as is.
        If txtDPODani.Text = "" OrElse deDatumDok.Text = "" Then
            Exit Sub
        End If

        ' For example, 45 in txtDPODani sets the DPO date 45 days after the document date; CDbl
        ' accepts a fractional count.
        Dim newDate As Date = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
        deDPODatum.EditValue = FMDT(newDate, DateFormat.ShortDate)
    End Sub

    Private Sub deDPODatum_LostFocus(sender As Object, e As EventArgs) Handles deDPODatum.LostFocus
        If deDPODatum.Text = "" OrElse deDatumDok.Text = "" Then
            Exit Sub
        End If

        ' Inverse of txtDPODani_LostFocus: the day count becomes the signed difference, so a DPO
        ' date before the document date gives a negative number.
        Dim newDateDiff As Long = DateDiff(DateInterval.Day, CDate(deDatumDok.Text), CDate(deDPODatum.Text))
        txtDPODani.Text = newDateDiff
    End Sub

    'Inicijalne vrijednosti

    Private Sub deDatumDok_LostFocus(sender As Object, e As EventArgs) Handles deDatumDok.LostFocus
        ' Skipped while the form is loading so that stored values are not overwritten by
        ' recalculation.
        If _isLoading = True Then Exit Sub
        If DirectCast(sender, DevExpress.XtraEditors.DateEdit).Text = "" Then Exit Sub

        If txtDPODani.Text <> "" Then
            Dim newDate As Date = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
            deDPODatum.Text = FormatDateTime(newDate, DateFormat.ShortDate)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the order date and the document date; each non-empty value is passed to
    ''' ProvjeriTekucuGodinu.
    ''' </summary>
    Private Sub deDatumNaloga_Validated(sender As Object, e As EventArgs) Handles deDatumNaloga.Validated, deDatumDok.Validated
        Dim deDatum As DevExpress.XtraEditors.DateEdit = DirectCast(sender, DevExpress.XtraEditors.DateEdit)
        If deDatum.EditValue <> vbNullString Then
            ProvjeriTekucuGodinu(CDate(deDatum.EditValue))
        End If
    End Sub

    Private Sub lblOpisKnjizenja_Click(sender As Object, e As EventArgs) Handles lblOpisKnjizenja.Click

        Dim objForm As OpisiKnjizenjaForm = New OpisiKnjizenjaForm
        objForm.SetOpisKnjizenjaCallBack = New SetOpisKnjizenjaDelegat(AddressOf opisKnjizenjaCallback)
        objForm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
        objForm.PosiljalacVrijednost = ""
        ' The dialog result is ignored; only the callback, if the dialog invokes it, changes
        ' MruOpisKnjizenja.
        objForm.ShowDialog(Me)
        objForm.Close()
        objForm.Dispose()

    End Sub
    Private Sub opisKnjizenjaCallback(sifra As String, Opis As String)
        MruOpisKnjizenja.Text = Opis
    End Sub

    Private Sub PopulateLookUpKufKIF(jelikif As Boolean)
        Dim pom As Object
        pom = LookUpPDVKnjiga.GetColumnValue("TIP")
        ' Reloads the list unless it already holds the wanted kind. Example: with jelikif True and
        ' a current TIP of "152", both Not terms are False and nothing happens. With jelikif False
        ' and TIP "152", both are True and the list is reloaded. An empty selection (Nothing)
        ' always reloads.
        If pom Is Nothing OrElse (Not (jelikif And pom.ToString = "152") AndAlso Not (Not jelikif And pom.ToString = "153")) Then
            Dim dt As DataTable = New DataTable("KufKif")
            dt = classGKSingle.PopulateKUFKIF(jelikif, False)
            ' Columns are cleared before a new one is added, so repeated reloads do not pile up
            ' duplicate DM columns.
            LookUpPDVKnjiga.Properties.Columns.Clear()
            LookUpPDVKnjiga.Properties.DataSource = dt
            LookUpPDVKnjiga.Properties.ValueMember = "VM"
            LookUpPDVKnjiga.Properties.DisplayMember = "DM"
            Dim column1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(1971, -1), 200)
            LookUpPDVKnjiga.Properties.Columns.Add(column1)
            ' The selection is reset because a value from the previous list may not exist in the
            ' new one; callers set LookUpPDVKnjiga.EditValue afterwards when they have a partner
            ' book.
            LookUpPDVKnjiga.EditValue = Nothing
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtBrojNaloga.GotFocus, deDatumNaloga.GotFocus, txtProtukonto.GotFocus, txtPartner.GotFocus, txtDokument.GotFocus, deDatumDok.GotFocus, deDPODatum.GotFocus, ceOsnovicaUlaz.GotFocus, cePDVIznos.GotFocus, cePotrazuje.GotFocus, ceDuguje.GotFocus, txtDPODani.GotFocus, MruOpisKnjizenja.GotFocus, LookUpPDVKnjiga.GotFocus, txtObrJed.GotFocus
        ' Late-bound call that works for every listed editor type. ceDuguje and cePotrazuje are
        ' also handled by their own GotFocus handlers, so both run for those fields.
        sender.SelectAll()

    End Sub

    Private Sub ceOsnovicaIzlaz_GotFocus(sender As Object, e As EventArgs) Handles ceOsnovicaIzlaz.GotFocus
        ' Captures the base on entry so Validating recomputes the tax only when the base was
        ' actually edited.
        oldOsnovica = NullToNula(DirectCast(sender, DevExpress.XtraEditors.CalcEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub ceOsnovicaIzlaz_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles ceOsnovicaIzlaz.Validating
        Dim temp As DevExpress.XtraEditors.CalcEdit = DirectCast(sender, DevExpress.XtraEditors.CalcEdit)
        If _TipKonta = "152" AndAlso oldOsnovica <> temp.EditValue Then
            ' For a "152" account the tax is whatever remains of the debit after the base. For
            ' example, debit 117.00 and base 100.00 give 17.00.
            cePDVIznos.EditValue = ceDuguje.EditValue - temp.EditValue
            cePDVIznos.EditValue = FMDec(cePDVIznos.EditValue, 2)
        End If
    End Sub

    ''' <summary>
    ''' Returns True and shows GCPDV only for a non-zero debit on a "152" account or a non-zero
    ''' credit on a "153" account; otherwise it zeroes the PDV amounts, resets the book selection
    ''' and returns False. SaPreracunom False rearranges the layout without touching any values.
    ''' </summary>
    Private Function OtvoriPDV(Optional ByVal SaPreracunom As Boolean = True) As Boolean
        OtvoriPDV = True
        If CDec(ceDuguje.EditValue) <> 0 And _TipKonta = "152" Then
            lblOsnovicaUlaz.Visible = False
            ceOsnovicaUlaz.Visible = False
            lblMjestoIzdavanja.Visible = True
            LookUpGrad.Visible = True

            ' The base fields trade places in the two rows (y 81 and y 107) and in tab order 6 and
            ' 10, so the field relevant to this account type comes first.
            lblMjestoIzdavanja.Location = New Point(7, 107)
            LookUpGrad.Location = New Point(115, 104)
            lblOsnovicaUlaz.Location = New Point(7, 107)
            ceOsnovicaUlaz.Location = New Point(115, 104)
            lblOsnovicaIzlaz.Location = New Point(7, 81)
            ceOsnovicaIzlaz.Location = New Point(115, 78)

            ceOsnovicaIzlaz.TabIndex = 6
            ceOsnovicaUlaz.TabIndex = 10
            lblOsnovicaIzlaz.Text = LR(2036, -1) & ":"
            lblPDVIznos.Text = LR(1970, -1) & ":"

            If SaPreracunom Then
                ' Recalculation also presets the city, the initial DPO and the DPO date from the
                ' GetFirma defaults.
                LookUpGrad.EditValue = GetFirma.GradID
                txtDPODani.Text = GetFirma.InicijalniDPO
                If Not String.IsNullOrEmpty(deDatumDok.EditValue) Then
                    deDPODatum.EditValue = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDatumDok.EditValue))
                End If

                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)

                If GetFirma.USistemuPDV Then
                    ' The debit is treated as a gross that includes the tax. For example, 117.00
                    ' gives a tax of 17.00 and a base of 100.00 after rounding to two places.
                    cePDVIznos.EditValue = FMDec((CDec(ceDuguje.EditValue) * 17 / 117), 2)
                    ceOsnovicaIzlaz.EditValue = CDec(ceDuguje.EditValue) - CDec(cePDVIznos.EditValue)
                    ceOsnovicaIzlaz.EditValue = FMDec(ceOsnovicaIzlaz.EditValue, 2)
                Else
                    ' When GetFirma.USistemuPDV is false, the whole debit becomes the base and the
                    ' tax stays zero.
                    ceOsnovicaIzlaz.EditValue = FMDec(ceDuguje.EditValue, 2)
                End If

            End If
            GCPDV.Visible = True
        ElseIf CDec(cePotrazuje.EditValue) <> 0 And _TipKonta = "153" Then
            lblOsnovicaUlaz.Visible = True
            ceOsnovicaUlaz.Visible = True
            lblMjestoIzdavanja.Visible = False
            LookUpGrad.Visible = False

            lblOsnovicaUlaz.Location = New Point(7, 81)
            ceOsnovicaUlaz.Location = New Point(115, 78)
            lblOsnovicaIzlaz.Location = New Point(7, 107)
            ceOsnovicaIzlaz.Location = New Point(115, 104)

            ceOsnovicaIzlaz.TabIndex = 10
            ceOsnovicaUlaz.TabIndex = 6
            lblOsnovicaIzlaz.Text = LR(2001, -1) & ":"
            lblOsnovicaUlaz.Text = LR(2031, -1) & ":"
            lblPDVIznos.Text = LR(2002, -1) & ":"

            If SaPreracunom Then
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)

                If GetFirma.USistemuPDV Then
                    ' Same split applied to the credit: 234.00 gives a tax of 34.00 and a
                    ' ceOsnovicaUlaz of 200.00.
                    cePDVIznos.EditValue = FMDec((CDec(cePotrazuje.EditValue) * 17 / 117), 2)
                    ceOsnovicaUlaz.EditValue = CDec(cePotrazuje.EditValue) - CDec(cePDVIznos.EditValue)
                    ceOsnovicaUlaz.EditValue = FMDec(ceOsnovicaUlaz.EditValue, 2)
                Else
                    ceOsnovicaUlaz.EditValue = FMDec(cePotrazuje.EditValue, 2)
                End If
            End If
            GCPDV.Visible = True
        Else
            ceOsnovicaUlaz.EditValue = FMDec(0, 2)
            ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
            cePDVIznos.EditValue = FMDec(0, 2)

            LookUpPDVKnjiga.EditValue = New Int16
            GCPDV.Visible = False
            OtvoriPDV = False
        End If
    End Function

End Class
