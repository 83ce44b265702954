' Finishes each posting on the entry form and prepares it for the next line.
' KnjizenjeZavrsneStvari first reports the posted key through _PopulateGKDnevniCallback. It then
' either closes the form after an edit, clears fields for a fresh entry, or builds a mirrored
' entry on the counter-account that Knjizenje can post right away. Clicking lblPartner opens
' GKZatvaranjeForm, which calls ZatvaranjePartnera to fill in the amounts and the link marker and
' may post at once. Other handlers copy the focused fGKDnevni row into the fields, rescale an
' amount by a rate from KursnaListaForm, set the due date from the partner's agreed days, and
' start a background duplicate-document check. _mojID, _IsNew, _TipKonta and the three lblVezni
' properties (Tag = link ID, Text = document, AccessibleDescription = partner) are shared by all
' of these paths.
Partial Public Class GKSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Deklaracije"

#End Region

#Region "Private Variables"

#End Region

#Region "Knjižim skroz pa onda"
    ''' <summary>
    ''' Runs after a posting; with SaPunomObradom false it only fires the callback, and with it true
    ''' it also resets or mirrors the entry.
    ''' </summary>
    Private Sub KnjizenjeZavrsneStvari(ByVal SaPunomObradom As Boolean)
        ' The callback fires before any field is cleared, so it gets the values of the entry just
        ' posted. The key is VN, order number and order year joined by dashes, e.g. VN "A", number
        ' "5", year Y gives "A-5-Y".
        If _PopulateGKDnevniCallback IsNot Nothing Then
            _PopulateGKDnevniCallback(_mojID, LookUpVN.EditValue.ToString & "-" & txtBrojNaloga.Text & "-" & Year(deDatumNaloga.EditValue).ToString, LookUpVN.EditValue.ToString, txtBrojNaloga.Text, deDatumNaloga.EditValue, Year(deDatumNaloga.EditValue))
        End If

        If SaPunomObradom Then
            ' An edited (not new) entry ends the session: the form closes and nothing is reset.
            If Not _IsNew Then
                Me.Close()
                Exit Sub
            End If
            ' The ToUpper makes the "AVR" test case-insensitive. A filled counter-account, or
            ' MRUGalrania1 reading AVR in any case, sends control to the mirroring branch instead.
            If String.IsNullOrEmpty(txtProtukonto.Text) AndAlso MRUGalrania1.Text.ToUpper <> "AVR" Then
                'Ako nismo odabrali 
                If _TipKonta <> "152" AndAlso _TipKonta <> "153" Then
                    txtKonto.Text = String.Empty
                    lbnKonto.Text = String.Empty
                    _TipKonta = String.Empty
                    ' The partner is kept for the next entry only when ImaLicencuCyteRen returns
                    ' true.
                    If Not ImaLicencuCyteRen() Then
                        txtPartner.Text = String.Empty
                        lbnPartner.Text = String.Empty
                    End If
                End If
                OtvoriPDV(True)
                'pripremi sve za novi dokument
                _mojID = NewInt()
                _IsNew = True
                lblVezni.Tag = 0 'oznaka da nije vezana stavka
                lblVezni.Text = String.Empty
                lblVezni.AccessibleDescription = String.Empty
                ' Clears both MRU text fields at the end of every reset, so their contents never
                ' carry over to the next entry.
                MRUGalrania1.EditValue = ""
                txtGalrania2.Text = ""
                txtKonto.Focus()
            Else
                'polje protukonto: upiše se bilo koji konto na kojem se može imati partner, a onda se napravi automatsko knjiženje za taj protukonto - samo s obrnutim predznacima
                txtKonto.Text = txtProtukonto.Text
                lbnKonto.Text = lbnProtukonto.Text
                _TipKonta = _TipProtukonta
                Dim pom As Decimal = CDec(ceDuguje.EditValue)
                ceDuguje.EditValue = cePotrazuje.EditValue
                cePotrazuje.EditValue = FMDec(pom, 2)
                ' The counter-account is emptied so that the mirrored entry carries none of its
                ' own.
                txtProtukonto.Text = ""
                lbnProtukonto.Text = ""
                _TipProtukonta = ""
                ' Type 152 loads the lookup with True, and types 151 and 153 load it with False.
                ' Any other type leaves the lookup as it was.
                If _TipKonta = "152" Then
                    PopulateLookUpKufKIF(True)
                ElseIf _TipKonta = "153" Or _TipKonta = "151" Then
                    PopulateLookUpKufKIF(False)
                End If
                OtvoriPDV(True)
                ' The tax base, tax amount and tax book are zeroed so the mirrored entry does not
                ' repeat the tax data of the original.
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                LookUpPDVKnjiga.EditValue = Nothing
                ' With the user's AutoProtuGK setting on, the mirrored entry is posted without
                ' user action. Otherwise it stays on screen for the user to check and post.
                If GetUser.AutoProtuGK Then
                    _mojID = NewInt()
                    _IsNew = True
                    lblVezni.Tag = 0 'oznaka da nije vezana stavka
                    lblVezni.Text = String.Empty
                    lblVezni.AccessibleDescription = String.Empty
                    txtKonto.Focus()
                    ' Blocks the UI thread for 500 ms before the automatic posting.
                    Threading.Thread.Sleep(500)
                    ' A new ID and cleared link are set both before and after this posting, so the
                    ' mirrored entry and the following manual entry each start unlinked and with a
                    ' new ID.
                    Knjizenje(True)
                    _mojID = NewInt()
                    _IsNew = True
                    lblVezni.Tag = 0 'oznaka da nije vezana stavka
                    lblVezni.Text = String.Empty
                    lblVezni.AccessibleDescription = String.Empty
                    txtKonto.Focus()
                Else
                    _mojID = NewInt()
                    _IsNew = True
                    lblVezni.Tag = 0 'oznaka da nije vezana stavka
                    lblVezni.Text = String.Empty
                    lblVezni.AccessibleDescription = String.Empty
                    txtKonto.Focus()
                End If
                MRUGalrania1.EditValue = ""
                txtGalrania2.Text = ""
            End If

        End If
    End Sub
#End Region

#Region "Procedure"
    ''' <summary>
    ''' The DataTable created here is replaced by the one PopulateLookupGradEx returns. Each call
    ''' appends another G_GRADIME column, so repeated calls show that column more than once.
    ''' </summary>
    Private Sub PopulateLookUpGrad()
        Dim dt As New DataTable("Gradovi")

        dt = classDrzaveKantoniOpcine.PopulateLookupGradEx
        LookUpGrad.Properties.DataSource = dt
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"
        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("G_GRADIME", "Grad", 100)
        LookUpGrad.Properties.Columns.Add(col)

    End Sub

    ''' <summary>
    ''' Works only when GetFirma.ZatvaranjeHronoloski is off. It gathers every missing header field
    ''' into one message, and the heading line is added only by the first field found missing.
    ''' </summary>
    Private Sub lblPartner_Click(sender As Object, e As EventArgs) Handles lblPartner.Click
        If Not GetFirma.ZatvaranjeHronoloski Then
            Dim err As String = String.Empty
            If String.IsNullOrWhiteSpace(txtPartner.Text) Then
                err = LR(176) & ControlChars.NewLine 'Nedostaju slijedeći podaci:
                err &= " - " & lblPartner.Text & ControlChars.NewLine
            End If
            If LookUpVN.EditValue = Nothing Then
                If String.IsNullOrEmpty(err) Then err = LR(176) & ControlChars.NewLine 'Nedostaju slijedeći podaci:
                err &= " - " & lblVN.Text & ControlChars.NewLine
            End If
            If String.IsNullOrEmpty(txtBrojNaloga.Text) Then
                If String.IsNullOrEmpty(err) Then err = LR(176) & ControlChars.NewLine 'Nedostaju slijedeći podaci:
                err &= " - " & lblBrojNaloga.Text & ControlChars.NewLine
            End If
            If deDatumNaloga.EditValue = Nothing Then
                If String.IsNullOrEmpty(err) Then err = LR(176) & ControlChars.NewLine 'Nedostaju slijedeći podaci:
                err &= " - " & lblDatumNaloga.Text & ControlChars.NewLine
            End If


            ' A blank document date defaults to today before validation ends, because that date is
            ' passed to the dialog as NaDan.
            If deDatumDok.EditValue = Nothing Then
                deDatumDok.EditValue = FMDT(Now, DateFormat.ShortDate)
            End If

            ' A type other than 152 or 153 always makes err non-empty, so the dialog never opens
            ' for other accounts.
            If _TipKonta <> "152" And _TipKonta <> "153" Then
                err &= LR(177) & " " & LR(147) & "  (" & LR(152) & "/" & LR(153) & ")"
            End If
            If Not String.IsNullOrWhiteSpace(err) Then
                WarningMessage(err)
            Else
                ' The dialog opens only when the amount on the side it does not fill is zero. For
                ' example, type 152 with Duguje 50 does nothing, while type 152 with Duguje 0 and
                ' Potrazuje 80 opens it with IznosUplate 80.
                If Not ((_TipKonta = "152" And ceDuguje.EditValue <> 0D) OrElse (_TipKonta = "153" And cePotrazuje.EditValue <> 0D)) Then
                    Using ff As New GKZatvaranjeForm()
                        ff.Partner = txtPartner.Text.Trim()
                        ff.PartnerNaziv = lbnPartner.Text
                        If _TipKonta = "152" Then
                            ff.isKupci = True
                            ff.IznosUplate = CDec(cePotrazuje.EditValue)
                        ElseIf _TipKonta = "153" Then
                            ff.isKupci = False
                            ff.IznosUplate = CDec(ceDuguje.EditValue)
                        End If
                        ff.NaDan = deDatumDok.EditValue
                        ff.isNew = _IsNew
                        ff.DoneseniDok = txtDokument.Text
                        ff.DonesenaObrJed = txtObrJed.Text
                        ff.DoneseniKonto = txtKonto.Text.Trim
                        ff.DoneseniProtuKonto = txtProtukonto.Text.Trim
                        ' The dialog is modal, so ZatvaranjePartnera runs while ShowDialog is
                        ' still open. Focus returns to txtKonto only after the dialog is disposed.
                        ff.SetZatvaranjeRacunaCallBack = New SetZatvaranjeRacunaDelegat(AddressOf ZatvaranjePartnera)
                        ff.ShowDialog(Me)
                    End Using
                    txtKonto.Select()
                    txtKonto.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the link label unlinks the entry; a Tag of 0 together with empty text and
    ''' description means "not linked".
    ''' </summary>
    Private Sub lblVezni_Click(sender As Object, e As EventArgs) Handles lblVezni.Click
        lblVezni.Tag = 0 'oznaka da nije vezana stavka
        lblVezni.Text = String.Empty
        lblVezni.AccessibleDescription = String.Empty
    End Sub

    ''' <summary>
    ''' Callback from GKZatvaranjeForm. An empty Partner means nothing was chosen: with NovaStavka
    ''' true the form is cleared for a new entry, and otherwise it closes.
    ''' </summary>
    Private Sub ZatvaranjePartnera(ByVal Partner As String, ByVal Konto As String, ByVal Iznos As Decimal, ByVal Dokument As String, ByVal ObrJed As String, ByVal isKupci As Boolean, ByVal VezniID As Integer, ByVal bKnjizi As Boolean, ByVal NapravljeniOpis As String, ByVal DoneseniDok As String, ByVal NovaStavka As Boolean, ByVal ProtuKonto As String)
        If String.IsNullOrEmpty(Partner) Then
            If NovaStavka Then
                txtKonto.Text = String.Empty
                lbnKonto.Text = String.Empty
                _TipKonta = String.Empty
                'isprazni inf o porezu s prethodne stavke, ako ima
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                LookUpPDVKnjiga.EditValue = Nothing
                'pripremi sve za novi dokument
                _mojID = NewInt()
                _IsNew = True
                lblVezni.Tag = 0 'oznaka da nije vezana stavka
                lblVezni.Text = String.Empty
                lblVezni.AccessibleDescription = String.Empty
                MruOpisKnjizenja.Text = String.Empty
                ceDuguje.EditValue = FMDec(0, 2)
                cePotrazuje.EditValue = FMDec(0, 2)

            Else
                Me.Close()
                Exit Sub
            End If
        Else
            ' Account and counter-account are overwritten only when the dialog supplies them;
            ' otherwise the typed values remain.
            If Not String.IsNullOrEmpty(Konto) Then
                txtKonto.Text = Konto.Trim
            End If

            If Not String.IsNullOrEmpty(ProtuKonto) Then
                txtProtukonto.Text = ProtuKonto
            End If

            ' DoneseniDok wins over Dokument when it is non-empty.
            If String.IsNullOrEmpty(DoneseniDok) Then
                txtDokument.Text = Dokument
            Else
                txtDokument.Text = DoneseniDok
            End If

            txtObrJed.Text = ObrJed
            ' The amount goes to Potrazuje for isKupci and to Duguje otherwise, with the other
            ' side zeroed. For example, Iznos 120.5 with isKupci gives Duguje 0.00 and Potrazuje
            ' 120.50.
            If isKupci Then
                ceDuguje.EditValue = FMDec(0, 2)
                cePotrazuje.EditValue = FMDec(Iznos, 2)
            Else
                ceDuguje.EditValue = FMDec(Iznos, 2)
                cePotrazuje.EditValue = FMDec(0, 2)
            End If
            ' Stores the link: Tag holds VezniID, Text holds the document, and
            ' AccessibleDescription holds the partner.
            lblVezni.Tag = VezniID
            lblVezni.Text = Dokument
            lblVezni.AccessibleDescription = Partner
            ' Runs the same validation handlers as leaving the fields, passing Nothing as event
            ' args. The counter-account is validated only when it is filled.
            txtKonto_Validating(txtKonto, Nothing)
            txtObrJed_Validating(txtObrJed, Nothing)
            If Not String.IsNullOrEmpty(txtProtukonto.Text) Then
                txtProtukonto_Validating(txtProtukonto, Nothing)
            End If
            MruOpisKnjizenja.Text = NapravljeniOpis
            If deDatumDok.EditValue Is Nothing Then
                deDatumDok.EditValue = FMDT(Now, DateFormat.ShortDate)
            End If
            ' With bKnjizi the entry is posted at once, with IsNew taken from NovaStavka. Without
            ' it, a new ID is issued and the link just stored is cleared again.
            If bKnjizi Then
                Me.IsNew = NovaStavka
                Knjizenje(False)
            Else
                _mojID = NewInt()
                _IsNew = True
                lblVezni.Tag = 0 'oznaka da nije vezana stavka
                lblVezni.Text = String.Empty
                lblVezni.AccessibleDescription = String.Empty
                txtKonto.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Works only on a new entry and copies the focused fGKDnevni row into the fields. Except
    ''' GKM_PARTNER and GKM_OPIS, which go through NullToPrazno, every column is converted directly
    ''' and so must hold a value.
    ''' </summary>
    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        If _IsNew Then

            Dim row As DataRow = fGKDnevni.GView.GetFocusedDataRow()
            If row IsNot Nothing Then
                LookUpVN.EditValue = row("GKM_VN")
                txtBrojNaloga.Text = CStr(row("GKM_NALOG"))
                deDatumNaloga.EditValue = FMDT(CDate(row("GKM_DATNALOG")), DateFormat.ShortDate)
                txtDokument.Text = CStr(row("GKM_DOK"))
                deDatumDok.EditValue = FMDT(CDate(row("GKM_DATDOK")), DateFormat.ShortDate)
                txtPartner.Text = NullToPrazno(row("GKM_PARTNER"))
                txtObrJed.Text = CStr(row("GKM_OBRJED"))
                ceDuguje.EditValue = FMDec(CDec(row("GKM_DUGUJE")), 2)
                cePotrazuje.EditValue = FMDec(CDec(row("GKM_POTRAZUJE")), 2)
                deDPODatum.EditValue = FMDT(CDate(row("GKM_DPO")), DateFormat.ShortDate)
                If deDPODatum.EditValue IsNot Nothing Then
                    ' The due-date days are the day difference between the two dates, e.g. a due
                    ' date 30 days after the document date gives "30".
                    txtDPODani.Text = CStr(DateDiff(DateInterval.Day, deDatumDok.EditValue, deDPODatum.EditValue))
                End If
                MruOpisKnjizenja.Text = NullToPrazno(row("GKM_OPIS"))


                ' Tax figures and the link are reset, so the copied line starts unlinked and
                ' without tax data.
                cePDVIznos.EditValue = 0D
                ceOsnovicaIzlaz.EditValue = 0D
                ceOsnovicaUlaz.EditValue = 0D
                lblVezni.Tag = 0
                lblVezni.Text = ""
                lblVezni.AccessibleDescription = ""
                ' Partner details and the warning text load only when the partner code resolves to
                ' a non-empty name.
                If txtPartner.Text <> "" Then
                    cPartner = New classPartneri(txtPartner.Text)
                    If cPartner.Naziv <> "" Then
                        lbnPartner.Text = cPartner.Naziv
                        partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                        partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                        partnerDPO = cPartner.DogovoreniDPO
                        partnerPorukaUpozorenja = cPartner.Upozorenje
                        lblUpozorenje.Text = partnerPorukaUpozorenja
                    End If
                End If
                If Not String.IsNullOrEmpty(txtObrJed.Text) Then
                    lbnObrJed.Text = CStr(row("ObrJedNaziv"))
                End If
                If cPartner IsNot Nothing Then
                    cPartner.Dispose()
                End If
                GCPDV.Visible = False
                txtKonto.Focus()
                txtKonto.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' myPosiljalac tells the shared callback which amount to rescale: "DUG" for Duguje and "POT"
    ''' for Potrazuje.
    ''' </summary>
    Private Sub lblDuguje_Click(sender As Object, e As EventArgs) Handles lblDuguje.Click
        Using f As New KursnaListaForm
            f.SetKursCallBack = AddressOf KursnaListaCallBack
            f.myPosiljalac = "DUG"
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub lblPotrazuje_Click(sender As Object, e As EventArgs) Handles lblPotrazuje.Click
        Using f As New KursnaListaForm
            f.SetKursCallBack = AddressOf KursnaListaCallBack
            f.myPosiljalac = "POT"
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Multiplies the chosen amount by the rate and rounds it to 2 places, e.g. 100 × 2.5 gives
    ''' 250.00. Any value other than "DUG" rescales Potrazuje.
    ''' </summary>
    Private Sub KursnaListaCallBack(ByVal DugPot As String, ByVal drugiUprazno As String, ByVal Kurs As Decimal)
        Dim pom As Decimal = 0
        If DugPot = "DUG" Then
            pom = CDec(ceDuguje.EditValue)
            pom *= Kurs
            ceDuguje.EditValue = FMDec(pom, 2)
        Else
            pom = CDec(cePotrazuje.EditValue)
            pom *= Kurs
            cePotrazuje.EditValue = FMDec(pom, 2)
        End If
    End Sub

    ''' <summary>
    ''' Needs both a document date and a partner; the due date is the document date plus the
    ''' partner's agreed days, e.g. 30 days.
    ''' </summary>
    Private Sub lblDPO_Click(sender As Object, e As EventArgs) Handles lblDPO.Click
        'uzima se dogovoreni DPO partnera
        If deDatumDok.Text <> "" Then
            If txtPartner.Text <> "" Then
                cPartner = New classPartneri(txtPartner.Text)
                txtDPODani.Text = CStr(cPartner.DogovoreniDPO)
                deDPODatum.EditValue = DateAdd(DateInterval.Day, cPartner.DogovoreniDPO, deDatumDok.EditValue)
                cPartner.Dispose()
            End If
        End If
    End Sub

#End Region

    Private Sub PopulateMRUOpisKnjizenja()
        classOpisiKnjizenja.PopulateMRUOpisi(MruOpisKnjizenja)
    End Sub

    ''' <summary>
    ''' The control values are read into locals on the UI thread before the worker starts, so the
    ''' lambda never touches controls. The thread is marked as background so it does not keep the
    ''' process alive.
    ''' </summary>
    Private Sub DaLiPostojiOvaUlaznaFaktura()
        Dim cGK As New classGKSingle(Me, Me.Name)
        Dim sDokument As String = txtDokument.Text
        Dim dDatumDok As Date = CDate(deDatumDok.EditValue)
        Dim sPartner As String = txtPartner.Text
        ProvjeraThread = New Threading.Thread(Sub() cGK.DaLiJeVecKnjizenDokument(sDokument, dDatumDok, sPartner))
        ProvjeraThread.Name = "ProvjeraKalk"
        ProvjeraThread.IsBackground = True
        ProvjeraThread.Start()
    End Sub

    ''' <summary>
    ''' An empty message means the check found nothing, and no warning is shown.
    ''' </summary>
    Public Sub DaLiJeVecKnjizenDokumentCallback(ByVal msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(LR(3286) & ": " & msg)
        End If
    End Sub

    ''' <summary>
    ''' Appends "16" down to "01" in descending order after any existing items, so calling it again
    ''' repeats them.
    ''' </summary>
    Private Sub PopulateMRUFlex()
        MRUGalrania1.Properties.Items.Add("16")
        MRUGalrania1.Properties.Items.Add("15")
        MRUGalrania1.Properties.Items.Add("14")
        MRUGalrania1.Properties.Items.Add("13")
        MRUGalrania1.Properties.Items.Add("12")
        MRUGalrania1.Properties.Items.Add("11")
        MRUGalrania1.Properties.Items.Add("10")
        MRUGalrania1.Properties.Items.Add("09")
        MRUGalrania1.Properties.Items.Add("08")
        MRUGalrania1.Properties.Items.Add("07")
        MRUGalrania1.Properties.Items.Add("06")
        MRUGalrania1.Properties.Items.Add("05")
        MRUGalrania1.Properties.Items.Add("04")
        MRUGalrania1.Properties.Items.Add("03")
        MRUGalrania1.Properties.Items.Add("02")
        MRUGalrania1.Properties.Items.Add("01")
    End Sub

    Public Delegate Sub ToDoDelegat()

End Class
