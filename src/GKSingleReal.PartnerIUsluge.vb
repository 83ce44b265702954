' Handles posting a general-ledger entry against a partner, converting amounts by a rate,
' switching the quantity labels for utility services, and checking for duplicate documents.
' Clicking the partner label validates the header fields and opens GKZatvaranjeForm modally. That
' dialog sends its choice back through ZatvaranjePartnera, which fills the entry and either posts
' it with Knjizenje or resets it for another entry. The link to the closed document is kept in
' three properties of lblVezni (Tag, Text, AccessibleDescription), which are always set or cleared
' together. The methods share the form state _TipKonta, _IsNew and _mojID; btnPrenesi copies the
' focused row of fGKDnevni into the fields, and the duplicate check runs on a background thread.
Partial Public Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ToDoDelegat()

#Disable Warning BC40000 ' Vrsta ili član je zastario. Umjesto toga koristite 'LayoutControlItem.Control'.
#Enable Warning BC40000 ' Vrsta ili član je zastario. Umjesto toga koristite 'LayoutControlItem.Control'.

    ''' <summary>
    ''' Does nothing when GetFirma.ZatvaranjeHronoloski is set. Otherwise it collects missing fields
    ''' in s: the first missing field adds the LR(176) header once, and each missing field adds its
    ''' own " - label" line. For example, an empty partner and order date give the header plus two
    ''' lines.
    ''' </summary>
    Private Sub lblPartner_Click(sender As Object, e As EventArgs) Handles lblPartner.Click
        If GetFirma.ZatvaranjeHronoloski Then
            Exit Sub
        End If

        Dim s As String = String.Empty
        Dim sDokNema As String = String.Empty

        If String.IsNullOrWhiteSpace(txtPartner.Text) Then
            s = LR(176) + vbCrLf
            s += " - " + lblPartner.Text + vbCrLf
        End If

        If LookUpVN.EditValue = Nothing Then
            If String.IsNullOrEmpty(s) Then
                s = LR(176) + vbCrLf
            End If
            s += " - " + lblVN.Text + vbCrLf
        End If

        If String.IsNullOrEmpty(txtBrojNaloga.Text) Then
            If String.IsNullOrEmpty(s) Then
                s = LR(176) + vbCrLf
            End If
            s += " - " + lblBrojNaloga.Text + vbCrLf
        End If

        If deDatumNaloga.EditValue = Nothing Then
            If String.IsNullOrEmpty(s) Then
                s = LR(176) + vbCrLf
            End If
            s += " - " + lblDatumNaloga.Text + vbCrLf
        End If

        ' An empty document date is filled with the current time instead of being reported, so
        ' only the partner, VN, order number and order date can block.
        If deDatumDok.EditValue = Nothing Then
            deDatumDok.EditValue = FMDT(Now)
        End If

        If (_TipKonta <> "152" And _TipKonta <> "153") Then
            s += LR(177) + " " + LR(147) + "  (" + LR(152) + "/" + LR(153) + ")"
        End If

        ' Any non-blank message shows a warning and returns before the dialog opens.
        If Not String.IsNullOrWhiteSpace(s) Then
            WarningMessage(s)
            Exit Sub
        End If
        '---------------------------Zatvaranje Kupaca------------------------------
        Using Forma As New GKZatvaranjeForm
            Forma.Partner = txtPartner.Text
            Forma.PartnerNaziv = lbnPartner.Text
            ' For "152" the payment amount is read from the potražuje side with isKupci True; for
            ' "153" it is read from duguje.
            If _TipKonta = "152" Then
                Forma.isKupci = True
                Forma.IznosUplate = cePotrazuje.EditValue
            ElseIf _TipKonta = "153" Then
                Forma.isKupci = False
                Forma.IznosUplate = ceDuguje.EditValue
            End If
            Forma.NaDan = deDatumDok.EditValue
            Forma.isNew = _IsNew
            Forma.DoneseniDok = txtDokument.Text
            Forma.DonesenaObrJed = txtObrJed.Text
            Forma.DoneseniKonto = txtKonto.Text
            Forma.DoneseniProtuKonto = txtProtukonto.Text
            ' The dialog reports the user's choice back through this callback.
            Forma.SetZatvaranjeRacunaCallBack = AddressOf ZatvaranjePartnera
            Forma.ShowDialog(Me)
        End Using
        ' Focus returns to the account field once the modal dialog has closed.
        txtKonto.Select()
        txtKonto.Focus()
    End Sub

    ''' <summary>
    ''' Clears the document link by resetting all three lblVezni properties that ZatvaranjePartnera
    ''' sets.
    ''' </summary>
    Private Sub lblVezni_Click(sender As Object, e As EventArgs) Handles lblVezni.Click
        lblVezni.Tag = 0
        lblVezni.Text = String.Empty
        lblVezni.AccessibleDescription = String.Empty
    End Sub

    ''' <summary>
    ''' An empty Partner means nothing was chosen. For a new item the entry fields are reset and a
    ''' fresh _mojID is issued; otherwise the form is closed.
    ''' </summary>
    Private Sub ZatvaranjePartnera(Partner As String, Konto As String, Iznos As Decimal, Dokument As String, ObrJed As String, _
                                   isKupci As Boolean, VezniID As Integer, bKnjizi As Boolean, NapravljeniOpis As String, _
                                   DoneseniDok As String, NovaStavka As Boolean, ProtuKonto As String)

        If String.IsNullOrEmpty(Partner) Then
            If NovaStavka Then
                txtKonto.Text = String.Empty
                lbnKonto.Text = String.Empty
                _TipKonta = String.Empty

                ceOsnovicaIzlaz.EditValue = FMDec(0D, 2)
                ceOsnovicaUlaz.EditValue = FMDec(0D, 2)
                cePDVIznos.EditValue = FMDec(0D, 2)
                LookUpPDVKnjiga.EditValue = Nothing

                _mojID = NewInt()
                _IsNew = True

                lblVezni.Tag = 0
                lblVezni.Text = String.Empty
                lblVezni.AccessibleDescription = String.Empty


                MruOpisKnjizenja.Text = String.Empty

                ceDuguje.EditValue = FMDec(0D, 2)
                cePotrazuje.EditValue = FMDec(0D, 2)
            Else
                Close()
            End If
            Exit Sub
        End If

        ' Konto and ProtuKonto overwrite the fields only when non-empty, so values already typed
        ' are kept.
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
        If isKupci Then
            ceDuguje.EditValue = FMDec(0D, 2)
            cePotrazuje.EditValue = FMDec(Iznos, 2)
        Else
            ceDuguje.EditValue = FMDec(Iznos, 2)
            cePotrazuje.EditValue = FMDec(0D, 2)
        End If
        lblVezni.Tag = VezniID
        lblVezni.Text = Dokument
        lblVezni.AccessibleDescription = Partner

        ' The Validating handlers are called directly with Nothing as event args, so they run the
        ' same checks as when the user leaves those fields. The counter-account is checked only
        ' when it has a value.
        txtKonto_Validating(txtKonto, Nothing)
        txtObrJed_Validating(txtObrJed, Nothing)
        If Not String.IsNullOrEmpty(txtProtukonto.Text) Then
            txtProtukonto_Validating(txtProtukonto, Nothing)
        End If

        MruOpisKnjizenja.Text = NapravljeniOpis
        If deDatumDok.EditValue Is Nothing Then
            deDatumDok.EditValue = FMDT(Now)
        End If
        ' When bKnjizi is set, IsNew is taken from NovaStavka and the entry is posted. Otherwise
        ' the filled fields stay, but a new ID is issued and the document link is cleared.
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


#Disable Warning BC42105 ' Funkcija ne vraća vrijednost na svim kontrolnim putevima
#Disable Warning BC42105 ' Funkcija ne vraća vrijednost na svim kontrolnim putevima
#Disable Warning BC42105 ' Funkcija ne vraća vrijednost na svim kontrolnim putevima
#Disable Warning BC42105 ' Funkcija ne vraća vrijednost na svim kontrolnim putevima
#Disable Warning BC42105 ' Funkcija ne vraća vrijednost na svim kontrolnim putevima
    ''' <summary>
    ''' Works only for a new entry that has a focused row. It copies that row's header and amount
    ''' columns into the form.
    ''' </summary>
    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        If Not _IsNew Then
            Exit Sub
        End If

        Dim dr As DataRow = fGKDnevni.GView.GetFocusedDataRow
        If dr Is Nothing Then
            Exit Sub
        End If

        LookUpVN.EditValue = dr.Item("GKM_VN")
        txtBrojNaloga.Text = dr.Item("GKM_NALOG")
        deDatumNaloga.EditValue = FMDT(dr.Item("GKM_DATNALOG"))
        txtDokument.Text = dr.Item("GKM_DOK")
        deDatumDok.EditValue = FMDT(dr.Item("GKM_DATDOK"))
        txtPartner.Text = NullToPrazno(dr.Item("GKM_PARTNER"))
        txtObrJed.Text = dr.Item("GKM_OBRJED")

        ceDuguje.EditValue = FMDec(dr.Item("GKM_DUGUJE"), 2)
        cePotrazuje.EditValue = FMDec(dr.Item("GKM_POTRAZUJE"), 2)


        ' DPO days are the day difference from the document date to the DPO date. A DPO date ten
        ' days after the document date gives "10".
        deDPODatum.EditValue = FMDT(dr.Item("GKM_DPO"))
        If Not deDPODatum.EditValue Is Nothing Then
            txtDPODani.Text = CStr(DateDiff(DateInterval.Day, CDate(deDatumDok.EditValue), CDate(deDPODatum.EditValue)))
        End If


        MruOpisKnjizenja.Text = NullToPrazno(dr.Item("GKM_OPIS"))

        ' VAT amounts and the document link are reset, so the copied row carries neither.
        cePDVIznos.EditValue = 0D
        ceOsnovicaIzlaz.EditValue = 0D
        ceOsnovicaUlaz.EditValue = 0D
        lblVezni.Tag = 0
        lblVezni.Text = ""
        lblVezni.AccessibleDescription = ""


        ' The partner name, KIF/KUF books and warning are refreshed only when the lookup returns a
        ' non-empty name.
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
            lbnObrJed.Text = CStr(dr.Item("ObrJedNaziv"))
        End If

        ' Any instance held in cPartner is disposed once its values have been read.
        If Not cPartner Is Nothing Then
            cPartner.Dispose()
        End If
        GCPDV.Visible = False
        txtKonto.Focus()
        txtKonto.SelectAll()
    End Sub

    ''' <summary>
    ''' The "DUG" tag is passed back to KursnaListaCallBack as DugPot so that the debit side is
    ''' converted.
    ''' </summary>
    Private Sub lblDuguje_Click(sender As Object, e As EventArgs) Handles lblDuguje.Click
        Using kursform As New KursnaListaForm
            kursform.SetKursCallBack = AddressOf KursnaListaCallBack
            kursform.myPosiljalac = "DUG"
            kursform.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The "POT" tag routes the converted amount to the potražuje side.
    ''' </summary>
    Private Sub lblPotrazuje_Click(sender As Object, e As EventArgs) Handles lblPotrazuje.Click
        Using kursform As New KursnaListaForm
            kursform.SetKursCallBack = AddressOf KursnaListaCallBack
            kursform.myPosiljalac = "POT"
            kursform.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Multiplies the current amount on the chosen side by Kurs. Any DugPot other than "DUG" acts
    ''' on potražuje. For example, 100 with Kurs 1.5 gives 150.
    ''' </summary>
    Private Sub KursnaListaCallBack(DugPot As String, drugiUprazno As String, Kurs As Decimal)
        Dim fakturaIznos As Decimal = New Decimal
        fakturaIznos = 0
        If DugPot = "DUG" Then
            fakturaIznos = CDec(ceDuguje.EditValue)
            fakturaIznos = Decimal.Multiply(fakturaIznos, Kurs)
            ceDuguje.EditValue = FMDec(fakturaIznos, 2)
        Else
            fakturaIznos = CDec(cePotrazuje.EditValue)
            fakturaIznos = Decimal.Multiply(fakturaIznos, Kurs)
            cePotrazuje.EditValue = FMDec(fakturaIznos, 2)
        End If
    End Sub

    Private Sub PopulateMRUOpisKnjizenja()
        classOpisiKnjizenja.PopulateMRUOpisi(MruOpisKnjizenja)
    End Sub

    ''' <summary>
    ''' Every change of the selected service re-runs the label layout.
    ''' </summary>
    Private Sub cboUsluga_EditValueChanged(sender As Object, e As EventArgs) Handles cboUsluga.EditValueChanged
        DynamicResources()
    End Sub

    ''' <summary>
    ''' Skipped while _isLoading is set or when no service is selected. Electricity shows five
    ''' quantity/value pairs with their labels. Water, gas and hot water show only the first pair
    ''' labelled m3, and heating and cooling show only the first pair labelled kW. Any other service
    ''' leaves the layout as it was. The first pair is never hidden.
    ''' </summary>
    Private Sub DynamicResources()
        If _isLoading Then
            Exit Sub
        End If

        If cboUsluga.EditValue = Nothing Then
            Exit Sub
        End If

        Dim i As Object = cboUsluga.EditValue
        If (i = GetFirma.UslugaStruja) Then
            lblKol1.Text = "VT1"
            lblKol2.Text = "MT1"
            lblKol3.Text = "kW"
            lblKol4.Text = "VT2"
            lblKol5.Text = "MT2"

            lblKol2.Visible = True
            lblKol3.Visible = True
            lblKol4.Visible = True
            lblKol5.Visible = True
            ceKol2.Visible = True
            ceVr2.Visible = True
            ceKol3.Visible = True
            ceVr3.Visible = True
            ceKol4.Visible = True
            ceVr4.Visible = True
            ceKol5.Visible = True
            ceVr5.Visible = True

        ElseIf ((i = GetFirma.UslugaVoda) OrElse (i = GetFirma.UslugaPlin) OrElse (i = GetFirma.UslugaToplaVoda)) Then
            lblKol1.Text = "m3"

            lblKol2.Visible = False
            lblKol3.Visible = False
            lblKol4.Visible = False
            lblKol5.Visible = False
            ceKol2.Visible = False
            ceVr2.Visible = False
            ceKol3.Visible = False
            ceVr3.Visible = False
            ceKol4.Visible = False
            ceVr4.Visible = False
            ceKol5.Visible = False
            ceVr5.Visible = False

        ElseIf (i = GetFirma.UslugaGrijanje) OrElse (i = GetFirma.UslugaHladjenje) Then
            lblKol1.Text = "kW"

            lblKol2.Visible = False
            lblKol3.Visible = False
            lblKol4.Visible = False
            lblKol5.Visible = False
            ceKol2.Visible = False
            ceVr2.Visible = False
            ceKol3.Visible = False
            ceVr3.Visible = False
            ceKol4.Visible = False
            ceVr4.Visible = False
            ceKol5.Visible = False
            ceVr5.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Runs classGKSingle.DaLiJeVecKnjizenDokument with the document number, document date and
    ''' partner on a background thread named ProvjeraKalk. Each call replaces the thread held in
    ''' ProvjeraThread.
    ''' </summary>
    Private Sub DaLiPostojiOvaUlaznaFaktura()
        Dim clPostojiDok As New classGKSingle(Me, Name)
        ProvjeraThread = New Threading.Thread(Sub()
                                                  clPostojiDok.DaLiJeVecKnjizenDokument(txtDokument.Text, CDate(deDatumDok.EditValue), txtPartner.Text)
                                              End Sub)
        ProvjeraThread.Name = "ProvjeraKalk"
        ' As a background thread, it does not keep the process alive when the application exits.
        ProvjeraThread.IsBackground = True
        ProvjeraThread.Start()
    End Sub

    ''' <summary>
    ''' A null or empty msg shows nothing. Otherwise the warning is prefixed with LR(3286) and a
    ''' colon.
    ''' </summary>
    Public Sub DaLiJeVecKnjizenDokumentCallback(msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(LR(3286) + ": " + msg)
        End If
    End Sub

End Class
