' Drives the partner, amount, VAT and linking fields of a single ledger-entry form. Partner codes
' are resolved on validation, either directly or through a PartneriForm picker whose callback
' fills the same fields. The debit and credit editors share _oldValue. On leaving one of them, the
' other side is zeroed, and OtvoriPDV rebuilds the VAT group when the value changed. OtvoriPDV's
' layout and amounts depend on _TipKonta ("152" with debit, "153" with credit). GKZatvaranjeForm
' hands its choice back through ZatvaranjePartnera, which either posts with Knjizenje or resets
' for a new entry. KursnaListaForm rescales one amount column through a shared callback.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Partial Public Class GKSingleGalrania
    Inherits DevExpress.XtraEditors.XtraForm

#Region "TextBox i Memo eventi"

    ''' <summary>
    ''' A non-empty code is loaded through classPartneri, and a non-empty Naziv counts as found. In
    ''' that case the name, both book numbers and the warning are copied straight in. Otherwise a
    ''' picker seeded with the typed text is shown. Empty text resets the name and warning, and sets
    ''' both books to 0, so no stale partner data stays behind.
    ''' </summary>
    Private Sub txtPartner_Validating(sender As Object, e As CancelEventArgs) Handles txtPartner.Validating
        Dim TextBox As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If TextBox.Text <> "" Then

            cPartner = New classPartneri(TextBox.Text)
            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
                partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                partnerPorukaUpozorenja = cPartner.Upozorenje
                lblUpozorenje.Text = partnerPorukaUpozorenja
            Else
                Dim FormaZadatuVrijednost As New PartneriForm(1)
                ' Text beginning with "-" switches the picker's VrstaPoziva to Naziv; any other
                ' text keeps whatever mode PartneriForm(1) sets.
                If TextBox.Text.StartsWith("-") Then
                    FormaZadatuVrijednost.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                FormaZadatuVrijednost.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
                FormaZadatuVrijednost.PosiljalacVrijednost = TextBox.Text

                ' Any result other than OK clears the code and name and sets e.Cancel, so focus
                ' stays in the partner box. On OK the callback has already filled the fields.
                If FormaZadatuVrijednost.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    TextBox.Text = ""
                    lbnPartner.Text = ""
                    e.Cancel = True
                End If
                FormaZadatuVrijednost.Close()
                FormaZadatuVrijednost.Dispose()
            End If
            ' Reached on both the found and picker paths, so each classPartneri created here is
            ' disposed before the handler ends.
            cPartner.Dispose()
        Else
            lbnPartner.Text = ""
            partnerKnjigaKIF = 0
            partnerKnjigaKUF = 0
            partnerPorukaUpozorenja = ""
            lblUpozorenje.Text = partnerPorukaUpozorenja
        End If

    End Sub
    ''' <summary>
    ''' Called by the picker with the chosen partner's data. It writes the code, name, both book
    ''' numbers and warning into the same fields the direct lookup fills, so the rest of the form
    ''' sees no difference between the two paths.
    ''' </summary>
    Private Sub PartnerPuniCallBack(
                                    ByVal PartnerSifra As String,
                                    ByVal partnerNaziv As String,
                                    ByVal knjigaKUF As Int16,
                                    ByVal knjigaKIF As Int16,
                                    ByVal isPDVObveznik As Boolean,
                                    ByVal isDomaci As Boolean,
                                    ByVal porukaUpozorenja As String,
                                    ByVal TipPartnera As String,
                                    ByVal isZabranjeneFakture As Boolean,
                                    ByVal DPO As Integer
                                    )
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
        partnerKnjigaKIF = knjigaKIF
        partnerKnjigaKUF = knjigaKUF
        partnerPorukaUpozorenja = porukaUpozorenja
        lblUpozorenje.Text = partnerPorukaUpozorenja
    End Sub
    Private Sub ceDuguje_GotFocus(sender As Object, e As EventArgs) Handles ceDuguje.GotFocus

        ' Remembered on focus so LostFocus can tell whether the amount was edited. The field is
        ' shared with cePotrazuje and only reflects whichever editor was focused last.
        _oldValue = ceDuguje.EditValue
        sender.SelectAll()

    End Sub
    Private Sub ceDuguje_LostFocus(sender As Object, e As EventArgs) Handles ceDuguje.LostFocus

        ' A line carries only one side: any non-zero debit forces credit to 0.00.
        If CDec(ceDuguje.EditValue) <> 0 Then
            cePotrazuje.EditValue = FMDec(0, 2)
        End If

        ' VAT is rebuilt only on a real change. This keeps a user's manual base/tax edits intact
        ' when they just tab through the debit box.
        If _oldValue <> ceDuguje.EditValue Then
            If OtvoriPDV(True) Then
                If _TipKonta = "152" Then
                    ' For "152" with a debit, the book lookup is filled with the list selected by
                    ' True and preset to the partner's KIF book.
                    PopulateLookUpKufKIF(True)
                    LookUpPDVKnjiga.EditValue = partnerKnjigaKIF
                End If
            End If

        End If


    End Sub
    Private Sub cePotrazuje_GotFocus(sender As Object, e As EventArgs) Handles cePotrazuje.GotFocus

        _oldValue = cePotrazuje.EditValue
        sender.SelectAll()

    End Sub
    Private Sub cePotrazuje_LostFocus(sender As Object, e As EventArgs) Handles cePotrazuje.LostFocus

        ' Mirror of the debit rule: a non-zero credit forces debit to 0.00.
        If CDec(cePotrazuje.EditValue) <> 0 Then
            ceDuguje.EditValue = FMDec(0, 2)

            If _oldValue <> cePotrazuje.EditValue Then
                If _IsNew Then
                    ' The duplicate-invoice check runs only for new entries with code "153" whose
                    ' partner, document and document date are all filled. Otherwise the check
                    ' would have nothing to match on.
                    If _TipKonta = "153" AndAlso txtPartner.Text <> "" AndAlso txtDokument.Text <> "" AndAlso deDatumDok.Text <> "" Then
                        DaLiPostojiOvaUlaznaFaktura()
                    End If
                End If
            End If
        End If

        If _oldValue <> cePotrazuje.EditValue Then
            If OtvoriPDV(True) Then
                If _TipKonta = "153" Or _TipKonta = "151" Then
                    ' The lookup is filled with the False list and preset to the partner's KUF
                    ' book, the counterpart of the debit path.
                    PopulateLookUpKufKIF(False)
                    LookUpPDVKnjiga.EditValue = partnerKnjigaKUF
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Due date = document date + days. For example, 30 days after the document date gives the date
    ''' a month on, shown as a short date. Nothing happens without a document date, and CDbl fails
    ''' on non-numeric text.
    ''' </summary>
    Private Sub txtDPODani_LostFocus(sender As Object, e As EventArgs) Handles txtDPODani.LostFocus

        If txtDPODani.Text <> "" Then
            If deDatumDok.Text <> "" Then
                Dim newDate As Date

                newDate = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
                deDPODatum.Text = FormatDateTime(newDate, DateFormat.ShortDate)
            End If
        End If


    End Sub
    Private Sub deDPODatum_LostFocus(sender As Object, e As EventArgs) Handles deDPODatum.LostFocus

        If deDPODatum.Text <> "" Then
            If deDatumDok.Text <> "" Then
                ' Reverse of the days handler, so editing either box keeps the other in step. A
                ' due date 5 days before the document date yields -5.
                Dim iDani As Long = DateDiff(DateInterval.Day, CDate(deDatumDok.Text), CDate(deDPODatum.Text))
                txtDPODani.Text = CStr(iDani)
            End If
        End If

    End Sub
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles MruOpisKnjizenja.GotFocus, txtDokument.GotFocus, deDatumDok.GotFocus, txtProtukonto.GotFocus, txtPartner.GotFocus, txtObrJed.GotFocus, cePotrazuje.GotFocus, ceDuguje.GotFocus, ceOsnovicaUlaz.GotFocus, LookUpPDVKnjiga.GotFocus, cePDVIznos.GotFocus, txtDPODani.GotFocus, deDPODatum.GotFocus, deDatumNaloga.GotFocus, txtBrojNaloga.GotFocus
        ' Shared focus handler for the plain editors, selecting their whole content so typing
        ' replaces it.
        sender.SelectAll()
    End Sub
    Private Sub ceOsnovicaIzlaz_GotFocus(sender As Object, e As EventArgs) Handles ceOsnovicaIzlaz.GotFocus
        ' A null value is stored as zero, so the Validating comparison below has a number to
        ' compare against.
        oldOsnovica = NullToNula(CType(sender, CalcEdit).EditValue)
        sender.SelectAll()
    End Sub
    Private Sub ceOsnovicaIzlaz_Validating(sender As Object, e As CancelEventArgs) Handles ceOsnovicaIzlaz.Validating

        Dim CalcEdit As CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        ' Only for "152": tax is recomputed as debit minus the new base, and only when the base
        ' actually changed. With a debit of 117.00 and the base changed to 100.00, tax becomes
        ' 17.00.
        If _TipKonta = "152" Then
            If oldOsnovica <> CalcEdit.EditValue Then
                cePDVIznos.EditValue = ceDuguje.EditValue - CalcEdit.EditValue
                cePDVIznos.EditValue = FMDec(cePDVIznos.EditValue, 2)
            End If
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Shows and arranges the VAT group and returns True when the line is a "152" debit or a "153"
    ''' credit; every other case zeros the group and returns False. The debit test comes first, but
    ''' the LostFocus handlers keep only one side non-zero. With SaPreracunom False, only the layout
    ''' and labels are set, keeping existing amounts.
    ''' </summary>
    Private Function OtvoriPDV(SaPreracunom As Boolean) As Boolean
        OtvoriPDV = True

        If CDec(ceDuguje.EditValue) <> 0 And _TipKonta = "152" Then
            lblOsnovicaUlaz.Visible = False
            ceOsnovicaUlaz.Visible = False
            lblMjestoIzdavanja.Visible = True
            LookUpGrad.Visible = True
            ' City lookup and input base share one position; only one is visible, and the output
            ' base moves to the upper slot with tab index 6.
            lblMjestoIzdavanja.Location = New Point(7, 107)
            LookUpGrad.Location = New Point(115, 104)
            lblOsnovicaUlaz.Location = New Point(7, 107)
            ceOsnovicaUlaz.Location = New Point(115, 104)
            lblOsnovicaIzlaz.Location = New Point(7, 81)
            ceOsnovicaIzlaz.Location = New Point(115, 78)
            ceOsnovicaIzlaz.TabIndex = 6
            ceOsnovicaUlaz.TabIndex = 10
            lblOsnovicaIzlaz.Text = LR(2036, -1) + ":"
            lblPDVIznos.Text = LR(1970, -1) + ":"
            If SaPreracunom Then
                ' Company defaults fill the city and the due-day count. The due date is derived
                ' from the document date only when that date exists.
                LookUpGrad.EditValue = GetFirma.GradID
                txtDPODani.Text = GetFirma.InicijalniDPO
                If Not String.IsNullOrEmpty(deDatumDok.EditValue) Then
                    deDPODatum.EditValue = DateAdd(DateInterval.Day, CDbl(GetFirma.InicijalniDPO), CDate(deDatumDok.EditValue))
                End If
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                If GetFirma.USistemuPDV Then
                    ' The gross debit is split 17:100. A debit of 234.00 gives tax 234×17/117 =
                    ' 34.00 and base 234.00−34.00 = 200.00, each rounded to 2 decimals. Outside
                    ' the VAT system the whole debit is the base and tax stays 0.00.
                    cePDVIznos.EditValue = FMDec(((CDec(ceDuguje.EditValue) * 17) / 117), 2)
                    ceOsnovicaIzlaz.EditValue = CDec(ceDuguje.EditValue) - CDec(cePDVIznos.EditValue)
                    ceOsnovicaIzlaz.EditValue = FMDec(ceOsnovicaIzlaz.EditValue, 2)
                Else
                    ceOsnovicaIzlaz.EditValue = FMDec(ceDuguje.EditValue, 2)
                End If
            End If
            GCPDV.Visible = True
        ElseIf CDec(cePotrazuje.EditValue) <> 0 And _TipKonta = "153" Then
            lblOsnovicaUlaz.Visible = True
            ceOsnovicaUlaz.Visible = True
            lblMjestoIzdavanja.Visible = False
            LookUpGrad.Visible = False
            ' Mirror layout for "153": input base takes the upper slot and tab index 6, and the
            ' city lookup is hidden.
            lblOsnovicaUlaz.Location = New Point(7, 81)
            ceOsnovicaUlaz.Location = New Point(115, 78)
            lblOsnovicaIzlaz.Location = New Point(7, 107)
            ceOsnovicaIzlaz.Location = New Point(115, 104)
            ceOsnovicaIzlaz.TabIndex = 10
            ceOsnovicaUlaz.TabIndex = 6
            lblOsnovicaIzlaz.Text = LR(2001, -1) + ":"
            lblOsnovicaUlaz.Text = LR(2036, -1) + ":"
            lblPDVIznos.Text = LR(2002, -1) + ":"
            If SaPreracunom Then
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                If GetFirma.USistemuPDV Then
                    ' Same 17:100 split applied to the credit. A credit of 117.00 gives tax 17.00
                    ' and input base 100.00.
                    cePDVIznos.EditValue = FMDec(((CDec(cePotrazuje.EditValue) * 17) / 117), 2)
                    ceOsnovicaUlaz.EditValue = CDec(cePotrazuje.EditValue) - CDec(cePDVIznos.EditValue)
                    ceOsnovicaUlaz.EditValue = FMDec(ceOsnovicaUlaz.EditValue, 2)
                Else
                    ceOsnovicaUlaz.EditValue = FMDec(cePotrazuje.EditValue, 2)
                End If
            End If

            GCPDV.Visible = True

        Else
            ' Clears amounts and the book selection, so a line that no longer qualifies carries no
            ' leftover VAT data.
            ceOsnovicaUlaz.EditValue = FMDec(0, 2)
            ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
            cePDVIznos.EditValue = FMDec(0, 2)
            LookUpPDVKnjiga.EditValue = CShort(0)
            GCPDV.Visible = False
            OtvoriPDV = False

        End If

    End Function

#Region "Zatvaranje partnera"

    Private Sub lblPartner_Click(sender As Object, e As EventArgs) Handles lblPartner.Click
        ' When GetFirma.ZatvaranjeHronoloski is set, the click does nothing.
        If GetFirma.ZatvaranjeHronoloski = True Then
            Exit Sub
        End If

        Dim PorukaUpozorenja As String = String.Empty
        ' Missing required fields are collected into one warning. The LR(176) header is added
        ' once, before the first missing item, followed by one " - label" line per empty field.
        If String.IsNullOrWhiteSpace(txtPartner.Text) Then
            PorukaUpozorenja = LR(176, -1) + vbNewLine
            PorukaUpozorenja = PorukaUpozorenja + " - " + lblPartner.Text + vbNewLine
        End If
        If LookUpVN.EditValue = Nothing Then
            If String.IsNullOrEmpty(PorukaUpozorenja) Then PorukaUpozorenja = LR(176, -1) + vbNewLine
            PorukaUpozorenja = PorukaUpozorenja + " - " + lblVN.Text + vbNewLine
        End If
        If String.IsNullOrEmpty(txtBrojNaloga.Text) Then
            If String.IsNullOrEmpty(PorukaUpozorenja) Then PorukaUpozorenja = LR(176, -1) + vbNewLine
            PorukaUpozorenja = PorukaUpozorenja + " - " + lblBrojNaloga.Text + vbNewLine
        End If
        If deDatumNaloga.EditValue = Nothing Then
            If String.IsNullOrEmpty(PorukaUpozorenja) Then PorukaUpozorenja = LR(176, -1) + vbNewLine
            PorukaUpozorenja = PorukaUpozorenja + " - " + lblDatumNaloga.Text + vbNewLine
        End If
        ' A missing document date is defaulted to today rather than reported.
        If deDatumDok.EditValue = Nothing Then
            deDatumDok.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If

        ' Any code other than "152" or "153" also blocks the dialog. Its text is appended even
        ' when no field is missing.
        If _TipKonta <> "152" And _TipKonta <> "153" Then
            PorukaUpozorenja = PorukaUpozorenja + LR(177, -1) + " " + LR(147, -1) + "  (" + LR(152, -1) + "/" + LR(153, -1) + ")"
        End If

        If Not String.IsNullOrWhiteSpace(PorukaUpozorenja) Then
            WarningMessage(PorukaUpozorenja)
            Exit Sub
        End If

        Using zForm As New GKZatvaranjeForm
            zForm.Partner = txtPartner.Text
            zForm.PartnerNaziv = lbnPartner.Text
            ' The payment amount sent is the opposite column: credit for "152", debit for "153",
            ' matching which side ZatvaranjePartnera later fills.
            If _TipKonta = "152" Then
                zForm.isKupci = True
                zForm.IznosUplate = cePotrazuje.EditValue
            ElseIf _TipKonta = "153" Then
                zForm.isKupci = False
                zForm.IznosUplate = ceDuguje.EditValue
            End If
            zForm.NaDan = deDatumDok.EditValue
            zForm.isNew = _IsNew
            zForm.DoneseniDok = txtDokument.Text
            zForm.DonesenaObrJed = txtObrJed.Text
            zForm.DoneseniKonto = txtKonto.Text
            zForm.DoneseniProtuKonto = txtProtukonto.Text


            ' The dialog reports back through ZatvaranjePartnera while it is still open. The Using
            ' block disposes it after ShowDialog returns.
            zForm.SetZatvaranjeRacunaCallBack = AddressOf ZatvaranjePartnera
            zForm.ShowDialog(Me)
        End Using

        txtKonto.Select()
        txtKonto.Focus()

    End Sub
    Private Sub lblVezni_Click(sender As Object, e As EventArgs) Handles lblVezni.Click
        ' Clears the link to a closed item. lblVezni holds the item's ID in Tag, its document in
        ' Text and its partner in AccessibleDescription.
        lblVezni.Tag = 0
        lblVezni.Text = String.Empty
        lblVezni.AccessibleDescription = String.Empty
    End Sub
    ''' <summary>
    ''' An empty Partner means the dialog returned no item. If NovaStavka is set, the form is reset
    ''' for a fresh entry with a new _mojID; otherwise the form closes. A non-empty Partner fills
    ''' the line and either posts it or starts a new entry, depending on bKnjizi.
    ''' </summary>
    Private Sub ZatvaranjePartnera(ByVal Partner As String, ByVal Konto As String, ByVal Iznos As Decimal, ByVal Dokument As String, ByVal ObrJed As String, ByVal isKupci As Boolean, ByVal VezniID As Integer, ByVal bKnjizi As Boolean, ByVal NapravljeniOpis As String, ByVal DoneseniDok As String, ByVal NovaStavka As Boolean, ByVal ProtuKonto As String)

        If String.IsNullOrEmpty(Partner) Then
            If NovaStavka Then

                txtKonto.Text = String.Empty
                lbnKonto.Text = String.Empty
                _TipKonta = String.Empty
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                LookUpPDVKnjiga.EditValue = Nothing
                _mojID = NewInt()
                _IsNew = True
                lblVezni.Tag = 0
                lblVezni.Text = String.Empty
                lblVezni.AccessibleDescription = String.Empty
                MruOpisKnjizenja.Text = String.Empty
                ceDuguje.EditValue = FMDec(0, 2)
                cePotrazuje.EditValue = FMDec(0, 2)
            Else
                Me.Close()
            End If
            Exit Sub
        End If

        ' Account and counter-account are overwritten only when supplied, so values typed before
        ' opening the dialog survive.
        If Not String.IsNullOrEmpty(Konto) Then
            txtKonto.Text = Konto
        End If

        If Not String.IsNullOrEmpty(ProtuKonto) Then
            txtProtukonto.Text = ProtuKonto
        End If

        If String.IsNullOrEmpty(DoneseniDok) Then
            txtDokument.Text = Dokument
        Else
            txtDokument.Text = DoneseniDok
        End If
        txtObrJed.Text = ObrJed
        ' A true isKupci puts the amount on the credit side, otherwise on the debit side, with the
        ' other side zeroed.
        If isKupci = True Then 'ja povucem kupca
            ceDuguje.EditValue = FMDec(0, 2)
            cePotrazuje.EditValue = FMDec(Iznos, 2)
        Else
            ceDuguje.EditValue = FMDec(Iznos, 2)
            cePotrazuje.EditValue = FMDec(0, 2)
        End If
        lblVezni.Tag = VezniID
        lblVezni.Text = Dokument
        lblVezni.AccessibleDescription = Partner

        ' The validation handlers are called directly with Nothing for the event arguments. This
        ' makes the codes set above go through the same lookups as when the user leaves each box.
        txtKonto_Validating(txtKonto, Nothing)
        txtObrJed_Validating(txtObrJed, Nothing)
        If Not String.IsNullOrEmpty(txtProtukonto.Text) Then
            txtProtukonto_Validating(txtProtukonto, Nothing)
        End If
        MruOpisKnjizenja.Text = NapravljeniOpis
        If deDatumDok.EditValue Is Nothing Then deDatumDok.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Posting uses NovaStavka for IsNew. Without posting, the link is cleared and a new ID is
        ' issued, so the filled fields start a fresh entry.
        If bKnjizi Then
            IsNew = NovaStavka
            Knjizenje(False)
        Else
            _mojID = NewInt()
            _IsNew = True
            lblVezni.Tag = 0
            lblVezni.Text = String.Empty
            lblVezni.AccessibleDescription = String.Empty
            txtKonto.Focus()
        End If
    End Sub

#End Region
    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        ' Copying from the journal grid is allowed only while entering a new line, never over an
        ' existing one.
        If Not _IsNew Then
            Exit Sub
        End If

        Dim drv As DataRow
        drv = fGKDnevni.GView.GetFocusedDataRow
        If drv IsNot Nothing Then

            LookUpVN.EditValue = drv.Item("GKM_VN")
            txtBrojNaloga.Text = drv.Item("GKM_NALOG")
            deDatumNaloga.EditValue = FMDT(drv.Item("GKM_DATNALOG"), DateFormat.ShortDate)
            txtDokument.Text = drv.Item("GKM_DOK")
            deDatumDok.EditValue = FMDT(drv.Item("GKM_DATDOK"), DateFormat.ShortDate)
            txtPartner.Text = NullToPrazno(drv.Item("GKM_PARTNER"))
            txtObrJed.Text = drv.Item("GKM_OBRJED")
            ceDuguje.EditValue = FMDec(drv.Item("GKM_DUGUJE"), 2)
            cePotrazuje.EditValue = FMDec(drv.Item("GKM_POTRAZUJE"), 2)
            deDPODatum.EditValue = FMDT(drv.Item("GKM_DPO"), DateFormat.ShortDate)
            ' Due days are derived only when the copied row had a DPO date.
            If deDPODatum.EditValue IsNot Nothing Then
                txtDPODani.Text = DateDiff(DateInterval.Day, CDate(deDatumDok.EditValue), CDate(deDPODatum.EditValue))
            End If


            MruOpisKnjizenja.Text = NullToPrazno(drv.Item("GKM_OPIS"))

            ' VAT amounts are zeroed and the group hidden further down; the copied line starts
            ' without VAT until an amount edit reopens it.
            cePDVIznos.EditValue = 0D
            ceOsnovicaIzlaz.EditValue = 0D
            ceOsnovicaUlaz.EditValue = 0D

            ' The link to a closed item is not copied, so the new line is not tied to the source
            ' row's item.
            lblVezni.Tag = 0
            lblVezni.Text = ""
            lblVezni.AccessibleDescription = ""
            If txtPartner.Text <> "" Then
                cPartner = New classPartneri(txtPartner.Text)
                If cPartner.Naziv <> "" Then
                    lbnPartner.Text = cPartner.Naziv
                    partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                    partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                    partnerPorukaUpozorenja = cPartner.Upozorenje
                    lblUpozorenje.Text = partnerPorukaUpozorenja
                End If
            End If
            If Not String.IsNullOrEmpty(txtObrJed.Text) Then
                lbnObrJed.Text = CStr(drv.Item("ObrJedNaziv"))
            End If

            ' cPartner is set only when the copied row had a partner; this guard skips disposal
            ' otherwise.
            If cPartner IsNot Nothing Then cPartner.Dispose()

            GCPDV.Visible = False
            txtKonto.Focus()
            txtKonto.SelectAll()

        End If
    End Sub

#Region "KURSNE LISTE"
    Private Sub lblDuguje_Click(sender As Object, e As EventArgs) Handles lblDuguje.Click

        Using KursnaListaForma As KursnaListaForm = New KursnaListaForm()
            KursnaListaForma.SetKursCallBack = AddressOf KursnaListaCallBack
            ' The tag tells the shared callback which column to convert: "DUG" for debit, "POT"
            ' for credit.
            KursnaListaForma.myPosiljalac = "DUG"
            KursnaListaForma.ShowDialog(Me)
        End Using

    End Sub
    Private Sub lblPotrazuje_Click(sender As Object, e As EventArgs) Handles lblPotrazuje.Click

        Using KursnaListaForma As KursnaListaForm = New KursnaListaForm()
            KursnaListaForma.SetKursCallBack = AddressOf KursnaListaCallBack
            KursnaListaForma.myPosiljalac = "POT"
            KursnaListaForma.ShowDialog(Me)
        End Using

    End Sub
    ''' <summary>
    ''' Multiplies the chosen column by the rate and rounds to 2 decimals. For example, 100.00 at a
    ''' rate of 1.5 becomes 150.00. Any tag other than "DUG" converts the credit column.
    ''' </summary>
    Private Sub KursnaListaCallBack(ByVal DugPot As String, ByVal drugiUprazno As String, Kurs As Decimal)

        Dim Iznos As Decimal = 0

        If DugPot = "DUG" Then

            Iznos = ceDuguje.EditValue
            Iznos = Iznos * Kurs
            ceDuguje.EditValue = FMDec(Iznos, 2)

        Else
            Iznos = cePotrazuje.EditValue
            Iznos = Iznos * Kurs
            cePotrazuje.EditValue = FMDec(Iznos, 2)

        End If

    End Sub

#End Region

End Class
