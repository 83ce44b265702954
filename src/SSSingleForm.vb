' Edits a single entry (stavka) of a posting order in a DevExpress form. The entry holds order
' type, order number and date, code, document, partner, debit and credit amounts, due date,
' counter-account, description, and VAT amount and account. On load the form either starts blank
' (new) or fills its fields from classSSSingle.LoadStavku, and a continuation mode turns a loaded
' entry into a new one. LostFocus handlers turn typed codes into names, either from caches or
' through picker dialogs that write back via callbacks. Save runs Knjizenje, which validates,
' writes the row into fSSDnevni's grid table, persists it through classSSSingle.Snimi, and then
' closes the form (edit) or resets it for the next entry (new).
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

''' <summary>
''' Callers set IsNew, Mojid, NastavakNaloga and the callback before the form loads, because Load
''' and Resursi read them once at startup.
''' </summary>
Public Class SSSingleForm
    ''' <summary>
    ''' Shared by LoadFields and the LostFocus handlers; each user assigns a fresh instance and
    ''' disposes it again before leaving.
    ''' </summary>
    Private cPartner As classPartneri
    Private cKonto As classKonta
    ''' <summary>
    ''' While True, txtSifra_LostFocus returns at once, so focus changes during Load never trigger a
    ''' lookup or open the code picker.
    ''' </summary>
    Private _isLoading As Boolean = True
    Private _IsNew As Boolean
    Private _mojid As Integer
    ''' <summary>
    ''' Counts entries saved in this session. btnSnimi_Click raises it after a successful Knjizenje,
    ''' and Knjizenje may set it to -1 on a failed first attempt.
    ''' </summary>
    Private _BrojStavki As Integer
    Private _NastavakNaloga As Boolean = False
    ''' <summary>
    ''' Invoked after each save with the entry id and a type-number-year key, so the daily list can
    ''' refresh and locate the row.
    ''' </summary>
    Private _PopulateSSDnevniCallback As PopulateSSDnevniDelegat
    Public WriteOnly Property IsNew As Boolean
        Set(value As Boolean)
            _IsNew = value
        End Set
    End Property
    Public Property Mojid As Integer
        Get
            Return _mojid
        End Get
        Set(value As Integer)
            _mojid = value
        End Set
    End Property
    Public Property BrojStavki As Integer
        Get
            Return _BrojStavki
        End Get
        Set(value As Integer)
            _BrojStavki = value
        End Set
    End Property
    Public Property NastavakNaloga As Boolean
        Get
            Return _NastavakNaloga
        End Get
        Set(value As Boolean)
            _NastavakNaloga = value
        End Set
    End Property
    Public WriteOnly Property PopulateSSDnevniCallback As PopulateSSDnevniDelegat
        Set(value As PopulateSSDnevniDelegat)
            _PopulateSSDnevniCallback = value
        End Set
    End Property
    ''' <summary>
    ''' The order of steps matters: captions first (they depend on _IsNew), then a blank form, then
    ''' either new-entry defaults or the loaded values.
    ''' </summary>
    Private Sub SSSingleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoading = True
        Resursi()
        ClearFields()
        If _IsNew Then
            PopulateVN(True)
            ' New entries start with today's date as the order date, and focus goes to the order
            ' type so its LostFocus can fill the order number.
            deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
            LookUpVN.Focus()
        Else
            ' Editing passes False to PopulateVN, while new entries pass True.
            PopulateVN(False)
            LoadFields()
            'ako je nastavak naloga onda selektiram samo vn i broj i datum naloga
            If _NastavakNaloga Then
                ' In continuation mode the loaded entry becomes a new one with a fresh id. Only
                ' the code, its name and both amounts are cleared, so every other loaded field
                ' carries over into the new entry.
                _IsNew = True
                _mojid = NewInt()
                txtSifra.Text = ""
                lbnSifra.Text = ""
                ceDuguje.EditValue = FormatNumber(0, 2)
                cePotrazuje.EditValue = FormatNumber(0, 2)
            End If
            txtSifra.Select()
        End If
        _isLoading = False
        SetHourGlass(False)
    End Sub

    Private Sub SSSingleForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub
    Private Sub Resursi()
        If _IsNew Then
            ' The caption is picked from _IsNew as it stands at load time; a continuation form
            ' still gets the edit caption, because the switch to new happens after this call.
            Text = LR(430, -1)
        Else
            Text = LR(431, -1)
        End If

        '---NA LOG -----
        GCVN.Text = LR(489, -1)
        lblVN.Text = LR(171, -1)
        lblBrojNaloga.Text = LR(455, -1)
        lblDatumNaloga.Text = LR(443, -1)

        '----- DOKUMENT -----
        lblSifra.Text = LR(181, -1)
        lblDok.Text = LR(444, -1)
        lblDatumDok.Text = LR(445, -1)
        lblPartner.Text = LR(452, -1)
        lblDuguje.Text = LR(1036, -1)
        lblPotrazuje.Text = LR(919, -1)
        ' The label is assembled from three resource strings; the second and third are
        ' lower-cased.
        lblDPO.Text = LR(933, -1) & " " & LR(1615, -1).ToLower & " / " & LR(261, -1).ToLower
        lblProtukonto.Text = LR(743, -1)
        lblOpisKnjizenja.Text = LR(182, -1)

        '----- DOBAVLJAC -----
        lblPDVIznos.Text = LR(1970, -1)
        lblKontoPDV.Text = LR(145, -1) & " " & LR(1970, -1)

        GCDobavljac.Text = LR(47, -1)
        GCStavke.Text = LR(1212, -1)

        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
    End Sub
    ''' <summary>
    ''' Reads only row 0 of LoadStavku's result, so _mojid must identify an existing entry. Columns
    ''' read without NullToPrazno/NullToNula are expected to hold values.
    ''' </summary>
    Private Sub LoadFields()
        Dim pDT As DataTable
        Dim pDR As DataRow

        pDT = classSSSingle.LoadStavku(_mojid)
        LookUpVN.EditValue = pDT.Rows(0)("SSM_VN")
        txtBrojNaloga.Text = pDT.Rows(0)("SSM_NALOG")
        deDatumNaloga.Text = FormatDateTime(pDT.Rows(0)("SSM_DATNALOG"), DateFormat.ShortDate)
        txtSifra.Text = pDT.Rows(0)("SSM_SIFRA")
        txtDokument.Text = pDT.Rows(0)("SSM_DOK")
        deDatumDok.Text = FormatDateTime(pDT.Rows(0)("SSM_DATDOK"), DateFormat.ShortDate)
        txtPartner.Text = NullToPrazno(pDT.Rows(0)("SSM_PARTNER"))
        ceDuguje.Text = FormatNumber(pDT.Rows(0)("SSM_DUGUJE"), 2)
        cePotrazuje.Text = FormatNumber(pDT.Rows(0)("SSM_POTRAZUJE"), 2)
        deDPODatum.Text = FormatDateTime(pDT.Rows(0)("SSM_DPO"), DateFormat.ShortDate)
        ' The days field is derived from the two dates: a due date 30 days after the document date
        ' gives 30.
        If deDPODatum.Text <> "" Then txtDPODani.Text = DateDiff(DateInterval.Day, CDate(deDatumDok.Text), CDate(deDPODatum.Text))
        txtProtukonto.Text = NullToPrazno(pDT.Rows(0)("SSM_PROTUKONTO"))
        txtOpisKnjizenja.Text = NullToPrazno(pDT.Rows(0)("SSM_OPIS"))
        cePDVIznos.Text = FormatNumber(NullToNula(pDT.Rows(0)("SSM_PDVIznos")), 2)
        txtKontoPDV.Text = NullToPrazno(pDT.Rows(0)("SSM_PDVKONTO"))
        pDT = Nothing

        ' Rows.Find searches by the cached table's primary key. When the code is not cached, the
        ' name label stays blank.
        pDR = classSSSifrarnik.cacheStalna.Rows.Find(txtSifra.Text)   'ubrzavamo ucitavanje
        If pDR IsNot Nothing Then lbnSifra.Text = pDR("SS_NAZIV")

        ' Partner and account names are resolved by constructing the lookup classes with the code;
        ' a blank Naziv/NazivKonta leaves the label empty.
        If txtPartner.Text <> "" Then
            cPartner = New classPartneri(txtPartner.Text)
            If cPartner.Naziv <> "" Then lbnPartner.Text = cPartner.Naziv
        End If
        If txtProtukonto.Text <> "" Then
            cKonto = New classKonta(txtProtukonto.Text)
            If cKonto.NazivKonta <> "" Then lbnProtukonto.Text = cKonto.NazivKonta
        End If
        If txtKontoPDV.Text <> "" Then
            ' cKonto is reused for the VAT account, so the counter-account instance is disposed
            ' before it is replaced, and the last one is disposed at the end.
            If cKonto IsNot Nothing Then cKonto.Dispose()
            cKonto = New classKonta(txtKontoPDV.Text)
            If cKonto.NazivKonta <> "" Then lbnKontoPDV.Text = cKonto.NazivKonta
        End If
        If cKonto IsNot Nothing Then cKonto.Dispose()
        If cPartner IsNot Nothing Then cPartner.Dispose()
    End Sub
    ''' <summary>
    ''' Amount fields are reset to the 2-decimal text of zero rather than left empty.
    ''' </summary>
    Private Sub ClearFields()
        LookUpVN.EditValue = Nothing
        txtBrojNaloga.Text = ""
        deDatumNaloga.Text = ""
        txtSifra.Text = ""
        lbnSifra.Text = ""
        txtDokument.Text = ""
        deDatumDok.Text = ""
        txtPartner.Text = ""
        lbnPartner.Text = ""
        ceDuguje.Text = FormatNumber(0, 2)
        cePotrazuje.Text = FormatNumber(0, 2)
        txtDPODani.Text = ""
        deDPODatum.Text = ""
        txtProtukonto.Text = ""
        lbnProtukonto.Text = ""
        txtOpisKnjizenja.Text = ""
        cePDVIznos.Text = FormatNumber(0, 2)
        txtKontoPDV.Text = ""
        lbnKontoPDV.Text = ""
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' Knjizenje returns -1 on success and 0 otherwise; converted to Boolean, -1 is True and
        ' adds one to the count.
        If Knjizenje() Then _BrojStavki += 1

        ' The to-do refresh runs only when the count becomes exactly 1, i.e. after the first saved
        ' entry in this form.
        If _BrojStavki = 1 Then 'znaci da je unesena samo stavka, tu odma zovem update to do liste, za sve vise stavki cu to zvati kad ih budes slao u fin
            Dim taskPopulateToDo As New ToDoDelegat(AddressOf OsvjeziToDo)
            ' BeginInvoke runs OsvjeziToDo asynchronously, so the save does not wait for the list
            ' to repopulate.
            taskPopulateToDo.BeginInvoke(Nothing, Nothing)
        End If
    End Sub
    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then
            fToDo.PopulateList()
        End If
    End Sub

    ''' <summary>
    ''' Binds the order-type lookup to a VM/DM table and adds one visible DM column. Columns.Add
    ''' appends, so this is called once per load.
    ''' </summary>
    Private Sub PopulateVN(bSamoAktivni As Boolean)
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivni, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"

        Dim colDM As New LookUpColumnInfo("DM", LR(489, -1), 200)

        LookUpVN.Properties.Columns.Add(colDM)
    End Sub
    ''' <summary>
    ''' Leaving the order type empty clears the number and date; otherwise both are filled from the
    ''' existing records.
    ''' </summary>
    Private Sub LookUpVN_LostFocus(sender As Object, e As EventArgs) Handles LookUpVN.LostFocus
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
            Exit Sub
        End If
        Dim cGK As New classGKSingle
        Dim ZadnjiNalog, zadnjiNalogGK As String
        zadnjiNalogGK = ""
        ZadnjiNalog = ""

        ' Both sources are asked for their latest order number for this type, and the larger is
        ' shown.
        zadnjiNalogGK = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
        ZadnjiNalog = classSSSingle.GetZadnjiNalog(LookUpVN.EditValue)

        'ako je zadnji nalog u GK veci od zadnjeg naloga u ss onda zadnji nalog dohvacam iz GK
        If Val(zadnjiNalogGK) > Val(ZadnjiNalog) Then ZadnjiNalog = zadnjiNalogGK

        ' The latest existing number is shown as it is, not increased, so the entry joins that
        ' order unless the user edits it.
        txtBrojNaloga.Text = ZadnjiNalog
        deDatumNaloga.Text = FormatDateTime(Now(), DateFormat.ShortDate)
        cGK.Dispose()
    End Sub
    Private Sub txtBrojNaloga_LostFocus(sender As Object, e As EventArgs) Handles txtBrojNaloga.LostFocus
        If txtBrojNaloga.Text <> "" Then
            ' Fetches the date already stored for this type, number and gUserGodina, passing a
            ' fixed date as the last argument.
            deDatumNaloga.Text = classSSSingle.GetNalogDatum(LookUpVN.EditValue, txtBrojNaloga.EditValue, gUserGodina, #1/1/1905#)
        End If
    End Sub
    Private Sub txtSifra_LostFocus(sender As Object, e As EventArgs) Handles txtSifra.LostFocus
        If _isLoading Then Exit Sub

        Dim pMojTekst As TextEdit
        pMojTekst = CType(sender, TextEdit)

        If pMojTekst.Text <> "" Then
            Dim pDR As DataRow = Nothing
            Dim sPoziv As String
            ' The cache is tried first. A miss opens SSSifrarnikForm, whose callback fills the
            ' code and name.
            If classSSSifrarnik.cacheStalna IsNot Nothing Then pDR = classSSSifrarnik.cacheStalna.Rows.Find(pMojTekst.Text)  'ubrzavamo ucitavanje
            If pDR IsNot Nothing Then   'ubrzavamo ucitavanje
                lbnSifra.Text = pDR("SS_NAZIV")
            Else
                Dim fForma As New SSSifrarnikForm
                ' Text starting with "-" makes the picker search by name; anything else searches
                ' by code.
                If pMojTekst.Text.StartsWith("-") Then sPoziv = "Naziv" Else sPoziv = "Sifra"
                fForma.SetSSSifrarnikCallBack = AddressOf SifraCallback
                fForma.Posiljalac = sPoziv
                fForma.PosiljalacVrijednost = pMojTekst.Text

                Dim rezultat As DialogResult = fForma.ShowDialog(Me)

                ' When the dialog is not confirmed, the typed code and its name are cleared, so no
                ' unresolved code remains.
                If rezultat <> DialogResult.OK Then
                    pMojTekst.Text = ""
                    lbnSifra.Text = ""
                End If
                fForma.Close()
            End If
        Else
            lbnSifra.Text = ""
        End If
    End Sub
    Private Sub txtProtukonto_LostFocus(sender As Object, e As EventArgs) Handles txtProtukonto.LostFocus
        Dim pMojTekst As TextEdit
        pMojTekst = CType(sender, TextEdit)
        If pMojTekst.Text <> "" Then
            ' A known account only sets the label. An unknown one opens the chart-of-accounts
            ' picker, which writes both fields back through ProtuKontoCallback.
            cKonto = New classKonta(pMojTekst.Text)
            If cKonto.NazivKonta <> "" Then
                lbnProtukonto.Text = cKonto.NazivKonta
            Else
                Dim fForma As New KontniPlanForm
                fForma.SetKontaCallBack = AddressOf ProtuKontoCallback
                If pMojTekst.Text.StartsWith("-") Then fForma.VrstaPoziva = VrstaPozivaEnum.Naziv Else fForma.VrstaPoziva = VrstaPozivaEnum.Sifra
                fForma.PosiljalacVrijednost = pMojTekst.Text
                Dim rezultat As DialogResult = fForma.ShowDialog(Me)
                If rezultat <> DialogResult.OK Then
                    pMojTekst.Text = ""
                    lbnProtukonto.Text = ""
                End If
                fForma.Close()
            End If
            cKonto.Dispose()
        Else
            lbnProtukonto.Text = ""
        End If

    End Sub
    Private Sub txtKontoPDV_LostFocus(sender As Object, e As EventArgs) Handles txtKontoPDV.LostFocus
        Dim pMojTekst As TextEdit
        pMojTekst = CType(sender, TextEdit)
        If pMojTekst.Text <> "" Then
            ' Works like txtProtukonto_LostFocus but fills the VAT account fields through
            ' KontoPDVCallback.
            cKonto = New classKonta(pMojTekst.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPDV.Text = cKonto.NazivKonta
            Else
                Dim fForma As New KontniPlanForm
                fForma.SetKontaCallBack = AddressOf KontoPDVCallback
                If pMojTekst.Text.StartsWith("-") Then fForma.VrstaPoziva = VrstaPozivaEnum.Naziv Else fForma.VrstaPoziva = VrstaPozivaEnum.Sifra
                fForma.PosiljalacVrijednost = pMojTekst.Text
                Dim rezultat As DialogResult = fForma.ShowDialog(Me)
                If rezultat <> DialogResult.OK Then
                    pMojTekst.Text = ""
                    lbnKontoPDV.Text = ""
                End If
                fForma.Close()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPDV.Text = ""
        End If
    End Sub
    Private Sub ProtuKontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        txtProtukonto.Text = konto
        lbnProtukonto.Text = naziv
    End Sub
    Private Sub SifraCallback(Sifra As String, Naziv As String)
        txtSifra.Text = Sifra
        lbnSifra.Text = Naziv
    End Sub
    Private Sub KontoPDVCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        txtKontoPDV.Text = konto
        lbnKontoPDV.Text = naziv
    End Sub
    Private Sub txtPartner_LostFocus(sender As Object, e As EventArgs) Handles txtPartner.LostFocus
        Dim pMojTekst As TextEdit
        pMojTekst = CType(sender, TextEdit)
        If pMojTekst.Text <> "" Then
            ' An unknown partner opens PartneriForm; only a leading "-" switches it to a name
            ' search, otherwise its default search type is kept.
            cPartner = New classPartneri(pMojTekst.Text)
            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
            Else
                Dim fForma As New PartneriForm(1)
                If pMojTekst.Text.StartsWith("-") Then fForma.VrstaPoziva = VrstaPozivaEnum.Naziv
                fForma.SetPartnerCallBack = AddressOf PartnerCallback
                fForma.PosiljalacVrijednost = pMojTekst.Text
                Dim rezultat As DialogResult = fForma.ShowDialog(Me)

                If rezultat <> DialogResult.OK Then
                    pMojTekst.Text = ""
                    lbnPartner.Text = ""
                End If
                fForma.Close()
            End If
            cPartner.Dispose()
        Else
            lbnPartner.Text = ""
        End If
    End Sub
    Private Sub ceDuguje_LostFocus(sender As Object, e As EventArgs) Handles ceDuguje.LostFocus
    End Sub
    Private Sub cePotrazuje_LostFocus(sender As Object, e As EventArgs) Handles cePotrazuje.LostFocus
    End Sub
    Private Sub txtDPODani_LostFocus(sender As Object, e As EventArgs) Handles txtDPODani.LostFocus
        If txtDPODani.Text <> "" Then
            If deDatumDok.Text <> "" Then
                Dim dKonacanDPO As DateTime
                ' Due date = document date plus the typed days, e.g. 15 gives a date 15 days after
                ' the document date. Both fields must be filled.
                dKonacanDPO = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
                deDPODatum.Text = FormatDateTime(dKonacanDPO, DateFormat.ShortDate)
            End If
        End If
    End Sub
    Private Sub deDPODatum_LostFocus(sender As Object, e As EventArgs) Handles deDPODatum.LostFocus
        If deDPODatum.Text <> "" Then
            If deDatumDok.Text <> "" Then
                Dim lDana As Long
                ' The reverse of txtDPODani_LostFocus: typing a due date recomputes the day count
                ' from the document date.
                lDana = DateDiff(DateInterval.Day, CDate(deDatumDok.Text), CDate(deDPODatum.Text))
                txtDPODani.Text = lDana
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles both the order date and the document date, so each filled date goes through
    ''' ProvjeriTekucuGodinu.
    ''' </summary>
    Private Sub deDatumNaloga_Validated(sender As Object, e As EventArgs) Handles deDatumNaloga.Validated, deDatumDok.Validated
        Dim pMojDatum As DateEdit
        pMojDatum = CType(sender, DateEdit)
        If pMojDatum.Text <> "" Then
            ProvjeriTekucuGodinu(CDate(pMojDatum.Text))
        End If
    End Sub
    ''' <summary>
    ''' Clicking the label opens the code picker with an empty search value, as a browse rather than
    ''' a lookup.
    ''' </summary>
    Private Sub lblSifra_Click(sender As Object, e As EventArgs) Handles lblSifra.Click
        Dim fForma As New SSSifrarnikForm
        fForma.SetSSSifrarnikCallBack = AddressOf SifraCallback
        fForma.Posiljalac = "Sifra"
        fForma.PosiljalacVrijednost = ""
        fForma.ShowDialog(Me)
        fForma.Close()
    End Sub
    Private Sub PartnerCallback(novaSifra As String, noviNaziv As String)
        txtPartner.Text = novaSifra
        lbnPartner.Text = noviNaziv
    End Sub
    Private Sub lblOpisKnjizenja_Click(sender As Object, e As EventArgs) Handles lblOpisKnjizenja.Click
        Dim fForma As New OpisiKnjizenjaForm
        fForma.SetOpisKnjizenjaCallBack = AddressOf opisKnjizenjaCallback
        fForma.VrstaPoziva = VrstaPozivaEnum.Sifra
        fForma.PosiljalacVrijednost = ""
        fForma.ShowDialog(Me)
        fForma.Close()
    End Sub
    Private Sub opisKnjizenjaCallback(sifra As String, Opis As String)
        txtOpisKnjizenja.Text = Opis
    End Sub
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus, txtDokument.GotFocus, txtOpisKnjizenja.GotFocus, deDatumDok.GotFocus, txtProtukonto.GotFocus, txtPartner.GotFocus, deDPODatum.GotFocus, txtDPODani.GotFocus, cePotrazuje.GotFocus, ceDuguje.GotFocus, cePDVIznos.GotFocus, deDatumNaloga.GotFocus, txtBrojNaloga.GotFocus
        ' A late-bound call on sender selects the existing text whenever one of the listed editors
        ' gets focus.
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Returns -1 on success and 0 when validation fails or the user declines the date change, so
    ''' callers can treat the result as a Boolean.
    ''' </summary>
    Private Function Knjizenje() As Integer
        Dim sMiss As String = ""
        Dim sPartnerMissing As String = ""
        Dim pPrvaKontrola As Control = Nothing

        '********** DOBAVLJAC ****************
        If deDPODatum.Text = "" Then deDPODatum.Text = deDatumDok.Text
        If cePDVIznos.Text = "" Then cePDVIznos.Text = "0"

        '********* NA LOG *******************
        If LookUpVN.EditValue Is Nothing Then
            ' Missing fields are collected into one message. The header is added only by the first
            ' missing field, which also becomes the control that gets focus.
            sMiss = LR(176, -1) & vbNewLine
            sMiss &= " - " & lblVN.Text & vbNewLine
            pPrvaKontrola = LookUpVN
        End If
        If txtBrojNaloga.Text = "" Then
            If sMiss = "" Then
                sMiss = LR(176, -1) & vbNewLine
                pPrvaKontrola = txtBrojNaloga
            End If
            sMiss &= " - " & lblBrojNaloga.Text & vbNewLine
        End If
        If deDatumNaloga.EditValue Is Nothing Then
            If sMiss = "" Then
                sMiss = LR(176, -1) & vbNewLine
                pPrvaKontrola = deDatumNaloga
            End If
            sMiss &= " - " & lblDatumNaloga.Text & vbNewLine
        End If

        '********* STAVKA *******************
        If txtSifra.Text = "" Then
            If sMiss = "" Then
                sMiss = LR(176, -1) & vbNewLine
                pPrvaKontrola = txtSifra
            End If
            sMiss &= " - " & lblSifra.Text & vbNewLine
        End If
        If txtDokument.Text = "" Then
            If sMiss = "" Then
                sMiss = LR(176, -1) & vbNewLine
                pPrvaKontrola = txtDokument
            End If
            sMiss &= " - " & lblDok.Text & vbNewLine
        End If
        If deDatumDok.EditValue Is Nothing Then
            If sMiss = "" Then
                sMiss = LR(176, -1) & vbNewLine
                pPrvaKontrola = deDatumDok
            End If
            sMiss &= " - " & lblDatumDok.Text & vbNewLine
        End If
        If txtOpisKnjizenja.Text = "" Then
            If sMiss = "" Then
                sMiss = LR(176, -1) & vbNewLine
                pPrvaKontrola = txtOpisKnjizenja
            End If
            sMiss &= " - " & lblOpisKnjizenja.Text & vbNewLine
        End If
        ' A partner code that was typed but never resolved to a name is reported under its own
        ' header, which is appended after any missing-field lines.
        If lbnPartner.Text = "" And txtPartner.Text <> "" Then
            If sPartnerMissing = "" Then
                sPartnerMissing = LR(177, -1) & vbNewLine
                sMiss &= sPartnerMissing
            End If
            sMiss &= " - " & lblPartner.Text & vbNewLine
            ' Focus goes to the partner only when no earlier check picked a control, so
            ' pPrvaKontrola is always set when sMiss is not empty.
            If pPrvaKontrola Is Nothing Then pPrvaKontrola = txtPartner
        End If

        If sMiss <> "" Then
            ' Knjizenje returns 0 right after this, so btnSnimi_Click adds nothing and the count
            ' stays at -1 until a later successful save brings it to 0.
            If _IsNew AndAlso _BrojStavki = 0 Then _BrojStavki = -1    'ovo sam dodao da bi funkcionisao adekvatno broj stavki, obzirom da tu mijenjam ovo _BrojStavki = _BrojStavki+1
            WarningMessage(sMiss & vbNewLine & LR(352, -1))
            pPrvaKontrola.Focus()
            Return 0
        End If
        ' When this check returns True, the user is asked to confirm. No returns focus to the
        ' order date without saving; Yes calls PromjeniDatumNaloga for this type, number and year
        ' before saving.
        If classSSSingle.ProvjeraDatumaNaloga(LookUpVN.EditValue, txtBrojNaloga.Text, gUserGodina, CDate(deDatumNaloga.Text)) Then
            ShowYesNo(LR(448, -1), LR(449, -1), LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then
                deDatumNaloga.Focus()
                Return 0
            Else
                classSSSingle.PromjeniDatumNaloga(LookUpVN.EditValue, txtBrojNaloga.Text, gUserGodina, CDate(deDatumNaloga.Text))
            End If
        End If

        SetHourGlass(True)
        Dim pDR As DataRow

        If _IsNew Then
            ' New entries get a detached row from the grid's table. It is added only after all
            ' columns are filled.
            pDR = fSSDnevni.GCC.DataSource.NewRow
        Else
            ' Editing locates the row by _mojid via the table's primary key, so the row must
            ' already be in the grid's table.
            pDR = fSSDnevni.GCC.DataSource.Rows.Find(_mojid)
            pDR.AcceptChanges()   'zasto zovem AcceptChanges kad vec nista nisam promjenio, jer This row is about to be invalidated, and you should not raise RowChanged again. Calling AcceptChanges puts the row back into a "BeenCommitted" state, which notifies the table that you are about to modify the contents of the row (ChangeInProgress). This switch is necessary if you want to set values that were calculated in your event handler. 
        End If

        pDR("SSM_ID") = _mojid
        ' The year column is taken from the order date, not from gUserGodina.
        pDR("SSM_GODINA") = Year(deDatumNaloga.EditValue)
        pDR("SSM_SIFRA") = txtSifra.Text
        pDR("SSM_PARTNER") = txtPartner.Text
        pDR("SSM_VN") = LookUpVN.EditValue
        pDR("SSM_NALOG") = txtBrojNaloga.Text
        pDR("SSM_DATNALOG") = deDatumNaloga.EditValue
        pDR("SSM_DOK") = txtDokument.Text
        pDR("SSM_DATDOK") = deDatumDok.EditValue
        pDR("SSM_DUGUJE") = ceDuguje.Text
        pDR("SSM_POTRAZUJE") = cePotrazuje.Text
        pDR("SSM_OPIS") = txtOpisKnjizenja.Text
        ' The due date is written from text, which the earlier default keeps non-empty whenever a
        ' document date exists.
        pDR("SSM_DPO") = deDPODatum.Text
        pDR("SSM_KNJIZENO") = 0
        pDR("SSM_PDVIZNOS") = cePDVIznos.Text
        pDR("SSM_PDVKONTO") = txtKontoPDV.Text
        pDR("SSM_PROTUKONTO") = txtProtukonto.Text
        pDR("SSM_DATUM_VRIJEME") = Now()

        '----- ove kolone treba da postoje zbog JOINANJA -
        pDR("Naziv") = lbnSifra.Text
        pDR("Partner") = lbnPartner.Text
        pDR("Protukonto") = lbnProtukonto.Text
        '--------------------------------------------------

        If _IsNew Then fSSDnevni.GCC.DataSource.Rows.Add(pDR)

        ' Persists the row; _IsNew tells Snimi whether to insert or update.
        classSSSingle.Snimi(_IsNew, pDR) 'sve sam strpao u jednu rutinu

        SetHourGlass(False)

        ' Runs after persisting, so the callback and the form reset see the saved values.
        KnjizenjeZavrsneStvari()

        Knjizenje = -1
        Sviraj("STAVKA")
    End Function

    Private Sub KnjizenjeZavrsneStvari()
        If _PopulateSSDnevniCallback IsNot Nothing Then
            Dim pToBeFound As String
            ' The key joins type, number and order year with dashes: type 5, number 12 and an
            ' order date in 2023 give "5-12-2023".
            pToBeFound = LookUpVN.EditValue.ToString & "-" & txtBrojNaloga.Text & "-" & Year(CDate(deDatumNaloga.Text)).ToString
            ' The callback receives the id of the entry just saved, before a new id is generated
            ' below.
            _PopulateSSDnevniCallback.Invoke(_mojid, pToBeFound)
        End If

        ' An edited entry is saved once and the form closes.
        If _IsNew = False Then
            Me.Close()
            Exit Sub
        End If

        ' A new entry keeps its header and other fields; only the code and the amounts are
        ' cleared, and a fresh id is taken for the next entry.
        txtSifra.Text = ""
        lbnSifra.Text = ""
        ceDuguje.EditValue = FormatNumber(0, 2)
        cePotrazuje.EditValue = FormatNumber(0, 2)
        txtSifra.Focus()
        _mojid = NewInt()
        _IsNew = True
    End Sub
    Public Delegate Sub ToDoDelegat()
End Class
