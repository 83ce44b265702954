' Records one ledger entry from a chosen posting scheme into an order of the daily journal form
' fGKDnevni. The user sets the order type, number and date, then a scheme, a document, a partner
' and a gross amount; the scheme's SH_AKTIVNO flag picks the posting direction, which side's PDV
' book list is shown and which base field is visible. On save, btnSnimi_Click validates the
' fields, checks the year lock and the order date, then Knjizenje_KIF or Knjizenje_KUF adds two or
' three balanced rows to the journal grid's DataTable and hands each one to fGKDnevni for saving.
' KnjizenjeZavrsneStvari then calls the caller's callback and either closes the form (edit) or
' clears the entry fields for the next entry in the same order (new). The partner's PDV books and
' DPO days are cached in fields when a scheme is picked, and other handlers read them later.
Imports DevExpress.XtraEditors.Controls, DevExpress.Utils
Imports System.Threading

Public Class GKSingleShemaForm

    Private clKonto As classKonta
    ''' <summary>
    ''' Partner loaded from the selected scheme's SH_PARTNER; it is only read for its values and is
    ''' disposed in the same handler.
    ''' </summary>
    Dim clPartner As classPartneri
    ''' <summary>
    ''' Cleared by ClearFields and set to "153" once a scheme with a partner is picked.
    ''' </summary>
    Private _TipKonta As String
    Private _TipProtukonta As String
    ''' <summary>
    ''' Starts True so LookUpEditShema_EditValueChanged ignores the scheme value being set while
    ''' Load fills lookups and clears fields; Load sets it to False at the end.
    ''' </summary>
    Private _isLoading As Boolean = True
    ''' <summary>
    ''' Holds the most recent background duplicate-document check; each check replaces the reference
    ''' with a new thread.
    ''' </summary>
    Dim ProvjeraThread As System.Threading.Thread
    ''' <summary>
    ''' Set by the caller before Load. It picks the title and whether only active order types are
    ''' listed, is passed to SnimiStavkuThreadStart for every row, and decides whether the form
    ''' resets or closes after a save.
    ''' </summary>
    Private _IsNew As Boolean
    Public WriteOnly Property IsNew() As Boolean
        Set(ByVal value As Boolean)
            _IsNew = value
        End Set
    End Property
    ''' <summary>
    ''' Id passed to the journal callback after posting; it gets a fresh NewInt value after each
    ''' save in new mode and when an existing order is continued.
    ''' </summary>
    Private _mojid As Integer
    Public Property Mojid() As Integer
        Get
            Return _mojid
        End Get
        Set(ByVal Value As Integer)
            _mojid = Value
        End Set
    End Property
    ''' <summary>
    ''' In new mode a failed validation turns 0 into -1, which the code's own comment marks as a
    ''' grid marker; other values are left alone.
    ''' </summary>
    Private _BrojStavki As Integer
    Public Property BrojStavki() As Integer
        Get
            Return _BrojStavki
        End Get
        Set(ByVal Value As Integer)
            _BrojStavki = Value
        End Set
    End Property
    ''' <summary>
    ''' When an existing order is opened with this set, Load switches the form to new mode with a
    ''' fresh id, so saves add entries to that order.
    ''' </summary>
    Private _NastavakNaloga As Boolean = False
    Public Property NastavakNaloga() As Boolean
        Get
            Return _NastavakNaloga
        End Get
        Set(ByVal Value As Boolean)
            _NastavakNaloga = Value
        End Set
    End Property
    ''' <summary>
    ''' Called by KnjizenjeZavrsneStvari once the rows of an entry are posted; when unset, posting
    ''' still happens but no one is notified.
    ''' </summary>
    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat
    Public WriteOnly Property PopulateGKDnevniCallback As PopulateGKDnevniDelegat
        Set(value As PopulateGKDnevniDelegat)
            _PopulateGKDnevniCallback = value
        End Set
    End Property

    ''' <summary>
    ''' Cancelling the event stops the default help-cursor behaviour after the help topic is opened.
    ''' </summary>
    Private Sub GKSingleShemaForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(11010104)
        e.Cancel = True
    End Sub
    Private trenutniDelegatKonta As String
    Private trenutnidelegatPartner As String = ""
    ''' <summary>
    ''' The order matters: Resursi reads _IsNew for the title, the lookups must be bound before
    ''' ClearFields, and ClearFields runs DynamicResources, which rebuilds the PDV book list while
    ''' _isLoading still blocks the scheme handler.
    ''' </summary>
    Private Sub GKSingleShemaForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        _isLoading = True
        Resursi()
        PopulateLookUpShema()
        PopulateLookUpKufKIF()
        ClearFields()

        If _IsNew Then
            'NOVI NALOG
            PopulateVN(True)
            ' A new order defaults to today's date; the number is filled later when LookUpVN loses
            ' focus.
            deDatumNaloga.Text = FormatDateTime(Now(), DateFormat.ShortDate)
            LookUpVN.Focus()
        Else
            'PROMJENA POSTOJECEG
            PopulateVN(False)
            ' Continuing an order keeps the loaded header but saves as new entries under a new id.
            If _NastavakNaloga Then
                _IsNew = True
                _mojid = NewInt()
            End If

        End If

        _isLoading = False
        SetHourGlass(False)
    End Sub
    Private Sub GKSingleShemaForm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub
    ''' <summary>
    ''' Captions come from LR by resource number; the title is picked once here from _IsNew as it
    ''' stands at load.
    ''' </summary>
    Private Sub Resursi()
        If _IsNew Then Me.Text = LR(430, -1)
        If Not _IsNew Then Me.Text = LR(431, -1)

        GCVN.Text = LR(489, -1) '"Vrsta naloga:"
        lblVN.Text = LR(171, -1)
        lblBrojNaloga.Text = LR(455, -1) '"Broj naloga"
        lblDatumNaloga.Text = LR(443, -1)

        lblShemaKnjizenja.Text = LR(1184, -1)
        GCStavke.Text = LR(1212, -1)

        lblDok.Text = LR(444, -1) '"Dokument"
        lblDatumDok.Text = LR(445, -1) '"Datum dokumenta"
        lblObrJed.Text = LR(932, -1) '"Obračunska jedinica"

        lblPartner.Text = LR(452, -1) '"Partner"
        lblIznosSaPDV.Text = LR(2032, -1) '"Iznos sa pdv-om"
        ' The caption is one resource followed by two more in lower case, formatted as "A b / c".
        lblDPO.Text = String.Format("{0} {1} / {2}", LR(933, -1), LR(1615, -1).ToLower, LR(261, -1).ToLower) '"Dogovoreni period opstanka"

        lblOpisKnjizenja.Text = LR(182, -1) '"Opis"

        lblPDVKnjiga.Text = LR(1971, -1)
        lblOsnovicaIzlaz.Text = LR(2001, -1)
        lblOsnovicaUlaz.Text = LR(2036, -1)
        lblPDVIznos.Text = LR(2002, -1)
        GCPDV.Text = String.Format("{0}, {1}, {2}", LR(1970, -1), LR(1988, -1), LR(1989, -1))

        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)

    End Sub
    ''' <summary>
    ''' Flag SH_AKTIVNO = 0 hides the output base field and uses the single-base captions; any other
    ''' flag, or no scheme selected, shows both base fields. The PDV book list is then rebuilt so it
    ''' matches the same flag.
    ''' </summary>
    Private Sub DynamicResources()
        If LookUpEditShema.Text <> "" Then
            If NullToNula(classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)("SH_AKTIVNO")) = 0 Then
                lblOsnovicaIzlaz.Visible = False : ceOsnovicaIzlaz.Visible = False
                lblOsnovicaUlaz.Text = LR(2036, -1)
                lblPDVIznos.Text = LR(1970, -1)
            Else
                lblOsnovicaIzlaz.Visible = True : ceOsnovicaIzlaz.Visible = True
                lblOsnovicaUlaz.Text = LR(2031, -1)
                lblPDVIznos.Text = LR(2002, -1)
            End If
        Else
            lblOsnovicaIzlaz.Visible = True : ceOsnovicaIzlaz.Visible = True
            lblOsnovicaUlaz.Text = LR(2031, -1)
            lblPDVIznos.Text = LR(2002, -1)
        End If

        PopulateLookUpKufKIF()
    End Sub
    ''' <summary>
    ''' Clears only entry-level fields; order type, number and date stay as they are, so after a
    ''' save the next entry goes into the same order.
    ''' </summary>
    Private Sub ClearFields()
        'OVO POZIVA I RESET FORME
        LookUpEditShema.EditValue = Nothing

        txtDokument.Text = ""
        deDatumDok.EditValue = Nothing
        _TipKonta = ""
        _TipProtukonta = ""

        txtObrJed.Text = ""
        lbnObrJed.Text = ""

        txtPartner.Text = ""
        lbnPartner.Text = ""
        ceIznosSaPDV.EditValue = FMDec(0, 2)

        txtDPODani.Text = ""
        deDPODatum.EditValue = Nothing

        txtOpisKnjizenja.Text = ""

        ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
        ceOsnovicaUlaz.EditValue = FMDec(0, 2)

        LookUpPDVKnjiga.EditValue = Nothing
        cePDVIznos.EditValue = FMDec(0, 2)

        ' Resetting the cached partner values before DynamicResources makes the rebuilt PDV book
        ' lookup select 0.
        partnerKnjigaKIF = 0 : partnerKnjigaKUF = 0
        partnerDPO = 0

        DynamicResources()

    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills defaults, collects every missing field into one message, then checks the year lock and
    ''' the order date before posting through the KIF or KUF path and finishing.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As System.Object, e As System.EventArgs) Handles btnSnimi.Click
        Dim msg As String = ""
        Dim tmpObrPred As String = ""
        Dim tmpControl As Control = Nothing
        '-------------------------------
        If txtObrJed.Text = "" Then
            txtObrJed.Text = "0000"
            lbnObrJed.Text = classObrJed.cacheObrJed.Rows.Find("0000")("OJ_NAZIV").ToString
        End If
        ' With no due date entered, the due date equals the document date, which means zero DPO
        ' days.
        If deDPODatum.Text = "" Then
            deDPODatum.EditValue = deDatumDok.EditValue
        End If
        '------------------------------- 
        If ceOsnovicaIzlaz.Text = "" Then
            ceOsnovicaIzlaz.EditValue = 0D
        End If
        If ceOsnovicaUlaz.Text = "" Then
            ceOsnovicaUlaz.EditValue = 0D
        End If
        If cePDVIznos.Text = "" Then
            cePDVIznos.EditValue = 0D
        End If
        If CDec(cePDVIznos.EditValue) > 0 Then
        End If
        'PARTNER
        If (LookUpEditShema.GetColumnValue("SH_PARTNER") Is Nothing) Then
            msg = msg & LR(1680, -1) & " " & lblShemaKnjizenja.Text & vbCrLf
        End If
        If txtPartner.Text = "" Then
            msg = msg & LR(1680, -1) & " " & lblPartner.Text & vbCrLf
        End If
        ' A missing order type always adds the heading line; each later check adds the heading
        ' only when msg is still empty and, in that case, records the control to focus. For
        ' example, with only the number and the document missing, msg becomes the heading, " -
        ' number" and " - document", and focus goes to txtBrojNaloga.
        If LookUpVN.EditValue Is Nothing Then
            msg = msg & LR(176, -1) & vbCrLf
            msg = msg & " - " & lblVN.Text & vbCrLf
            tmpControl = LookUpVN
        End If
        If txtBrojNaloga.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) & vbCrLf
                tmpControl = txtBrojNaloga
            End If
            msg = msg & " - " & lblBrojNaloga.Text & vbCrLf
        End If
        If deDatumNaloga.EditValue Is Nothing Then
            If msg = "" Then
                msg = LR(176, -1) & vbCrLf
                tmpControl = deDatumNaloga
            End If
            msg = msg & " - " & lblDatumNaloga.Text & vbCrLf
        End If
        If txtDokument.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) & vbCrLf
                tmpControl = txtDokument
            End If
            msg = msg & " - " & lblDok.Text & vbCrLf
        End If
        If deDatumDok.EditValue Is Nothing Then
            If msg = "" Then
                msg = LR(176, -1) & vbCrLf
                tmpControl = deDatumDok
            End If
            msg = msg & " - " & lblDatumDok.Text & vbCrLf
        End If
        If txtOpisKnjizenja.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) & vbCrLf
                tmpControl = txtOpisKnjizenja
            End If
            msg = msg & " - " & lblOpisKnjizenja.Text & vbCrLf
        End If

        ' A cost-unit code with no resolved name is reported under its own heading; tmpObrPred is
        ' empty at this point, so the heading is always added here.
        If lbnObrJed.Text = "" And txtObrJed.Text <> "" Then
            If tmpObrPred = "" Then
                tmpObrPred = LR(177, -1) & vbCrLf
                msg = msg & tmpObrPred
            End If
            msg = msg & " - " & lblObrJed.Text & vbCrLf
            If tmpControl Is Nothing Then tmpControl = txtObrJed
        End If

        ' Any collected message stops the save before anything is written.
        If msg <> "" Then
            If _IsNew Then
                If _BrojStavki = 0 Then _BrojStavki = -1 'OVO TRETIRAM KAO USKLICNIK U SAMOM GRIDU
            End If

            WarningMessage(msg & vbCrLf _
                           & LR(352, -1))
            If tmpControl IsNot Nothing Then tmpControl.Focus()
            Exit Sub
        End If

        ' Posting into a locked year is refused, based on the year of the order date.
        If GetFirma.FirmaGodine.IsZakljucana(Year(deDatumNaloga.EditValue)) Then
            ErrorMessage(LR(3380, -1))
            Exit Sub
        End If

        ' When the check returns true the user is asked; No returns focus to the order date
        ' without posting, Yes changes the stored order date through PromjeniDatumNaloga and then
        ' posting continues.
        If classGKSingle.ProvjeraDatumaNaloga(LookUpVN.EditValue, txtBrojNaloga.Text, Year(deDatumNaloga.EditValue), deDatumNaloga.EditValue) Then
            ShowYesNo(LR(448, -1), LR(449, -1), LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then
                deDatumNaloga.Focus()
                Exit Sub
            Else
                classGKSingle.PromjeniDatumNaloga(LookUpVN.EditValue, txtBrojNaloga.Text, Year(deDatumNaloga.EditValue), deDatumNaloga.EditValue)
            End If
        End If

        ' Flag 0 posts through the KIF path and any other value through the KUF path, the same
        ' split that PopulateLookUpKufKIF and DynamicResources use.
        If NullToNula(classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)("SH_AKTIVNO")) = 0 Then
            Knjizenje_KIF()
        Else
            Knjizenje_KUF()
        End If

        KnjizenjeZavrsneStvari()

        Dim xd As New ToDoDelegat(AddressOf OsvjeziToDo)
        xd.BeginInvoke(Nothing, Nothing)

        Sviraj("STAVKA")

    End Sub
    Public Delegate Sub ToDoDelegat()
    ''' <summary>
    ''' Refreshes the list only when the global fToDo form exists.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then
            fToDo.PopulateList()
        End If
    End Sub
    ''' <summary>
    ''' New orders list only active order types (True); editing lists all of them, so an inactive
    ''' type on an existing order can still be shown.
    ''' </summary>
    Private Sub PopulateVN(ByVal bSamoAktivni As Boolean)
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivni, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        Dim col1 As New LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(col1)
    End Sub
    ''' <summary>
    ''' Every scheme is listed; its extra columns such as SH_PARTNER, SH_SHEMA and SH_AKTIVNO are
    ''' read later through GetColumnValue and cacheSchema.
    ''' </summary>
    Private Sub PopulateLookUpShema()
        Dim dtl As DataTable = classGKDnevni.PopulateLookUpShemaAll(True, -1)
        LookUpEditShema.Properties.DataSource = dtl
        LookUpEditShema.Properties.ValueMember = "VM"
        LookUpEditShema.Properties.DisplayMember = "DM"
        Dim col1 As New LookUpColumnInfo("DM", "", 200)
        LookUpEditShema.Properties.Columns.Add(col1)
    End Sub
    ''' <summary>
    ''' Picking a scheme loads its partner: the partner's KIF and KUF books and DPO days are cached,
    ''' the due date is derived from the document date, and the partner code, name and description
    ''' are filled. Only then does DynamicResources run.
    ''' </summary>
    Private Sub LookUpEditShema_EditValueChanged(sender As Object, e As System.EventArgs) Handles LookUpEditShema.EditValueChanged
        If _isLoading Then Exit Sub
        '-----------------------
        'PARTNER
        '-----------------------
        Dim Partner As Object = LookUpEditShema.GetColumnValue("SH_PARTNER")
        If Partner IsNot Nothing Then
            clPartner = New classPartneri(Partner.ToString)
            partnerKnjigaKIF = clPartner.PDVKnjigaKIF : partnerKnjigaKUF = clPartner.PDVKnjigaKUF
            partnerDPO = clPartner.DogovoreniDPO
            ' This preset is overwritten right away when DynamicResources rebuilds the book list
            ' and selects the cached KIF or KUF book to match the scheme flag.
            LookUpPDVKnjiga.EditValue = clPartner.PDVKnjigaKUF
            If deDatumDok.Text <> "" Then
                txtDPODani.Text = partnerDPO
                ' Example: a document dated on the 10th with 30 DPO days gives a due date of the
                ' 10th plus 30 days.
                deDPODatum.EditValue = DateAdd(DateInterval.Day, partnerDPO, deDatumDok.EditValue)
            End If
            txtPartner.Text = clPartner.Sifra
            lbnPartner.Text = clPartner.Naziv
            clPartner.Dispose()

            '------------------------
            _TipKonta = "153"
            '------------------------

            'OPIS KNJIZENJA
            Partner = LookUpEditShema.GetColumnValue("SH_SHEMA")
            ' The description is filled from the scheme's SH_SHEMA column.
            txtOpisKnjizenja.Text = Partner.ToString

        End If

        DynamicResources()

    End Sub
    ''' <summary>
    ''' Leaving the order type clears the number and date when no type is chosen; otherwise it
    ''' fetches the last order number for that type and sets the date to today.
    ''' </summary>
    Private Sub LookUpVN_LostFocus(sender As Object, e As System.EventArgs) Handles LookUpVN.LostFocus
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
            Exit Sub
        End If
        'OVDJE UPRAVO MIJENJAM VN... MOGU UZETI ZADNJI IZ TOG VN
        txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
        deDatumNaloga.Text = FormatDateTime(Now(), DateFormat.ShortDate)

    End Sub
    ''' <summary>
    ''' With both a type and a number present, the date is replaced by the one GetNalogDatum returns
    ''' for that order in the user's working year.
    ''' </summary>
    Private Sub txtBrojNaloga_LostFocus(sender As Object, e As System.EventArgs) Handles txtBrojNaloga.LostFocus
        If (txtBrojNaloga.Text <> "" AndAlso LookUpVN.EditValue IsNot Nothing) Then
            deDatumNaloga.Text = classGKSingle.GetNalogDatum(LookUpVN.EditValue, txtBrojNaloga.EditValue, gUserGodina, #1/1/1905#)
        End If
    End Sub
    ''' <summary>
    ''' A cost unit with a known name only shows the name. Otherwise a picker opens that searches by
    ''' name when the text starts with "-" and by code otherwise; its callback fills both fields,
    ''' and cancelling clears them.
    ''' </summary>
    Private Sub txtObrJed_LostFocus(sender As Object, e As System.EventArgs) Handles txtObrJed.LostFocus
        Dim OE As DevExpress.XtraEditors.TextEdit
        OE = CType(sender, DevExpress.XtraEditors.TextEdit)

        If OE.Text <> "" Then
            Dim dr As DataRow = classObrJed.GetObrJed(OE.Text)
            If dr("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = dr("OJ_NAZIV")
            Else
                'KONSTRUIRAJ FORMU
                Dim frmOEL As New ObrJedForm
                frmOEL.SetObrJedCallBack = AddressOf ObrJedCallBack
                If OE.Text.StartsWith("-") Then
                    frmOEL.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmOEL.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frmOEL.PosiljalacVrijednost = OE.Text
                If frmOEL.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    OE.Text = ""
                    lbnObrJed.Text = ""
                End If
                frmOEL.Close()
                frmOEL.Dispose()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub
    ''' <summary>
    ''' Same lookup pattern as the cost unit: a trimmed name from classPartneri is shown as it is,
    ''' otherwise PartneriForm opens with a search by name on a leading "-" and by code otherwise.
    ''' </summary>
    Private Sub txtPartner_LostFocus(sender As Object, e As System.EventArgs) Handles txtPartner.LostFocus
        Dim OE As DevExpress.XtraEditors.TextEdit
        OE = CType(sender, DevExpress.XtraEditors.TextEdit)

        If OE.Text <> "" Then
            Dim tmpPartnerNaziv As String = NullToPrazno(classPartneri.GetPartnerNaziv(OE.Text)).Trim
            If tmpPartnerNaziv <> "" Then
                lbnPartner.Text = tmpPartnerNaziv
            Else
                'KONSTRUIRAJ FORMU
                Dim frmP As New PartneriForm(0)
                frmP.SetPartnerCallBack = AddressOf PartnerJedCallBack
                If OE.Text.StartsWith("-") Then
                    frmP.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmP.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frmP.PosiljalacVrijednost = OE.Text
                If frmP.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    OE.Text = ""
                    lbnPartner.Text = ""
                End If
                frmP.Close()
                frmP.Dispose()
            End If
        Else
            lbnPartner.Text = ""
        End If
    End Sub
    Private Sub PartnerJedCallBack(ByVal id As String, ByVal naziv As String)
        txtPartner.Text = id
        lbnPartner.Text = naziv
    End Sub
    ''' <summary>
    ''' The cached partner values are written when a scheme is picked and reset to 0 by ClearFields;
    ''' PopulateLookUpKufKIF and the date handlers read them.
    ''' </summary>
    Private partnerKnjigaKIF As Short = 0
    Private partnerKnjigaKUF As Short = 0
    Private partnerPorukaUpozorenja As String = ""
    Private partnerDPO As Integer = 0
    ''' <summary>
    ''' When the gross amount is positive, the PDV and base are split out and, for the KUF flag, a
    ''' background duplicate-invoice check can start.
    ''' </summary>
    Private Sub ceIznosSaPDV_LostFocus(sender As Object, e As System.EventArgs) Handles ceIznosSaPDV.LostFocus
        If ceIznosSaPDV.EditValue > 0 Then
            'pdf,osnovica
            If GetFirma.USistemuPDV Then
                ' In the PDV system the gross is taken as base plus 17 percent: gross 117.00 gives
                ' PDV 117 * 17 / 117 = 17.00 and base 117.00 - 17.00 = 100.00. Outside the system
                ' the base equals the gross and the PDV field is left unchanged.
                cePDVIznos.EditValue = FMDec((CDec(ceIznosSaPDV.EditValue) * 17) / 117, 2)
                ceOsnovicaUlaz.EditValue = CDec(ceIznosSaPDV.EditValue) - CDec(cePDVIznos.EditValue)
                ceOsnovicaUlaz.EditValue = FMDec(ceOsnovicaUlaz.EditValue, 2)
            Else
                ceOsnovicaUlaz.EditValue = FMDec(ceIznosSaPDV.EditValue, 2)
            End If

            Dim ImaUlaznikKonto As Boolean = False
            Dim Partner As String = ""
            Dim dr As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)
            ' With no scheme selected the flag is treated as nonzero and Partner stays empty, so
            ' no check starts.
            If dr IsNot Nothing Then 'NOVI NALOG
                If NullToNula(dr("SH_AKTIVNO")) = 0 Then
                    ImaUlaznikKonto = True
                Else
                    ImaUlaznikKonto = False
                End If
                Partner = txtPartner.Text
            Else 'STARO
                ImaUlaznikKonto = False
            End If
            ' The duplicate check runs only for a nonzero scheme flag and only when partner,
            ' document and document date are all present.
            If Not ImaUlaznikKonto AndAlso Partner <> "" AndAlso txtDokument.Text <> "" AndAlso deDatumDok.Text <> "" Then DaLiPostojiOvaUlaznaFaktura(Partner)
        End If


    End Sub
    ''' <summary>
    ''' Days to due date: a document on the 1st with 15 days gives a due date on the 16th.
    ''' </summary>
    Private Sub txtDPODani_LostFocus(sender As Object, e As System.EventArgs) Handles txtDPODani.LostFocus
        If txtDPODani.Text <> "" AndAlso deDatumDok.Text <> "" Then
            Dim tmpDuznoDO As Date = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
            deDPODatum.Text = FormatDateTime(tmpDuznoDO, DateFormat.ShortDate)
        End If
    End Sub
    ''' <summary>
    ''' Reverse of the DPO-days handler: the day difference is written back, and it is negative when
    ''' the due date comes before the document date.
    ''' </summary>
    Private Sub deDPODatum_LostFocus(sender As Object, e As System.EventArgs) Handles deDPODatum.LostFocus
        If deDPODatum.Text <> "" AndAlso deDatumDok.Text <> "" Then
            Dim tmpRazDana As Long = DateDiff(DateInterval.Day, CDate(deDatumDok.Text), CDate(deDPODatum.Text))
            txtDPODani.Text = tmpRazDana
        End If
    End Sub
    ''' <summary>
    ''' A new document date reapplies the partner's cached DPO, overwriting any manual due date;
    ''' nothing happens when the cached DPO is 0.
    ''' </summary>
    Private Sub deDatumDok_LostFocus(sender As Object, e As System.EventArgs) Handles deDatumDok.LostFocus
        Dim de As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        If de.Text <> "" AndAlso partnerDPO <> 0 Then
            txtDPODani.Text = partnerDPO
            deDPODatum.EditValue = DateAdd(DateInterval.Day, partnerDPO, deDatumDok.EditValue)
        End If
    End Sub
    ''' <summary>
    ''' Shared by the order date and the document date; an empty date skips the year check.
    ''' </summary>
    Private Sub deDatumNaloga_Validated(sender As Object, e As System.EventArgs) Handles deDatumNaloga.Validated, deDatumDok.Validated
        Dim de As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        If de.Text <> "" Then
            ProvjeriTekucuGodinu(de.Text)
        End If
    End Sub

    ''' <summary>
    ''' Opens the cost-unit picker with no starting value; a choice comes back only through
    ''' ObrJedCallBack.
    ''' </summary>
    Private Sub lblObrJed_Click(sender As System.Object, e As System.EventArgs) Handles lblObrJed.Click
        Dim frmOEL As New ObrJedForm
        frmOEL.SetObrJedCallBack = AddressOf ObrJedCallBack
        frmOEL.VrstaPoziva = VrstaPozivaEnum.Sifra
        frmOEL.PosiljalacVrijednost = ""
        frmOEL.ShowDialog(Me)
        frmOEL.Close()
        frmOEL.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the description picker; the callback uses only the description text and ignores the
    ''' code.
    ''' </summary>
    Private Sub lblOpisKnjizenja_Click(sender As System.Object, e As System.EventArgs) Handles lblOpisKnjizenja.Click
        Dim frmZGK As New OpisiKnjizenjaForm
        frmZGK.SetOpisKnjizenjaCallBack = AddressOf opisKnjizenjaCallback
        frmZGK.VrstaPoziva = VrstaPozivaEnum.Sifra 'NE TREBA JER SE NE DIRA
        frmZGK.PosiljalacVrijednost = ""
        frmZGK.ShowDialog(Me)
        frmZGK.Close()
        frmZGK.Dispose()
    End Sub
    Private Sub opisKnjizenjaCallback(sifra As String, Opis As String)
        txtOpisKnjizenja.Text = Opis
    End Sub


    ''' <summary>
    ''' Flag 0 loads the KIF books, while any other flag or no scheme loads KUF. The columns are
    ''' cleared first because DynamicResources calls this repeatedly, and Add would otherwise stack
    ''' duplicate columns. The cached partner book for the chosen side is then selected.
    ''' </summary>
    Private Sub PopulateLookUpKufKIF()
        Dim bKif As Boolean = False
        Dim dr As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)
        If dr IsNot Nothing Then 'NOVI NALOG
            If NullToNula(dr("SH_AKTIVNO")) = 0 Then
                bKif = True
            Else
                bKif = False
            End If
        Else 'STARO
            bKif = False

        End If

        Dim dt As New DataTable("VN")
        dt = classGKSingle.PopulateKUFKIF(bKif, False)

        LookUpPDVKnjiga.Properties.Columns.Clear()
        LookUpPDVKnjiga.Properties.DataSource = dt
        LookUpPDVKnjiga.Properties.ValueMember = "VM"
        LookUpPDVKnjiga.Properties.DisplayMember = "DM"
        Dim col1 As New LookUpColumnInfo("DM", LR(1971, -1), 200)
        LookUpPDVKnjiga.Properties.Columns.Add(col1)

        If bKif Then
            LookUpPDVKnjiga.EditValue = partnerKnjigaKIF
        Else
            LookUpPDVKnjiga.EditValue = partnerKnjigaKUF
        End If

    End Sub
    ''' <summary>
    ''' sender is late-bound, so every control listed here must have a SelectAll method.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As System.EventArgs) Handles deDatumDok.GotFocus, txtDPODani.GotFocus, deDPODatum.GotFocus _
        , txtObrJed.GotFocus, ceIznosSaPDV.GotFocus, txtPartner.GotFocus, LookUpPDVKnjiga.GotFocus _
        , cePDVIznos.GotFocus, ceOsnovicaIzlaz.GotFocus, txtOpisKnjizenja.GotFocus, deDatumNaloga.GotFocus, txtBrojNaloga.GotFocus _
        , ceOsnovicaUlaz.GotFocus, txtDokument.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Builds up to three rows that balance. Row 1 credits SH_KONTO1 with the gross and carries the
    ''' PDV data, row 2 debits SH_KONTO2 with gross minus PDV, and row 3 debits SH_KONTO3 with the
    ''' PDV. Example: gross 117 and PDV 17 give a credit of 117 (saldo -117) and debits of 100 and
    ''' 17.
    ''' </summary>
    Private Function Knjizenje_KUF() As Boolean
        Knjizenje_KUF = True
        SetHourGlass(True)
        txtPartner.Text = txtPartner.Text.Trim.ToUpper
        Dim dr As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)

        For i As Integer = 1 To 3
            Dim drOUL As DataRow = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow

            ' Ids start at NewInt() + i, one per row; if an id is already in the grid table,
            ' NewIntExt supplies another before the row is added.
            drOUL("GKM_ID") = NewInt() + i
            Select Case i
                Case 1
                    drOUL("GKM_KONTO") = dr("SH_KONTO1")
                    drOUL("K_TIPKONTA") = 153
                    drOUL("GKM_DUGUJE") = 0
                    drOUL("GKM_POTRAZUJE") = ceIznosSaPDV.EditValue
                    drOUL("GKM_PDVOsnovicaIzlaz") = ceOsnovicaIzlaz.EditValue
                    drOUL("GKM_PDVOsnovicaUlaz") = ceOsnovicaUlaz.EditValue
                    drOUL("GKM_PDVIznos") = cePDVIznos.EditValue
                    drOUL("GKM_PDVKnjiga") = NullToNula(LookUpPDVKnjiga.EditValue)
                    drOUL("GKM_SALDO") = -ceIznosSaPDV.EditValue
                Case 2
                    drOUL("GKM_KONTO") = dr("SH_KONTO2")
                    drOUL("K_TIPKONTA") = 0
                    drOUL("GKM_DUGUJE") = ceIznosSaPDV.EditValue - cePDVIznos.EditValue
                    drOUL("GKM_POTRAZUJE") = 0
                    drOUL("GKM_PDVOsnovicaIzlaz") = 0
                    drOUL("GKM_PDVOsnovicaUlaz") = 0
                    drOUL("GKM_PDVIznos") = 0
                    drOUL("GKM_PDVKnjiga") = 0
                    drOUL("GKM_SALDO") = ceIznosSaPDV.EditValue - cePDVIznos.EditValue
                Case 3
                    ' With zero PDV the third row is never added, so the entry has two rows.
                    If cePDVIznos.EditValue = 0 Then Exit For
                    drOUL("GKM_KONTO") = dr("SH_KONTO3")
                    drOUL("K_TIPKONTA") = 0
                    drOUL("GKM_DUGUJE") = cePDVIznos.EditValue
                    drOUL("GKM_POTRAZUJE") = 0
                    drOUL("GKM_PDVOsnovicaIzlaz") = 0
                    drOUL("GKM_PDVOsnovicaUlaz") = 0
                    drOUL("GKM_PDVIznos") = 0
                    drOUL("GKM_PDVKnjiga") = 0
                    drOUL("GKM_SALDO") = cePDVIznos.EditValue
            End Select

            drOUL("GKM_PARTNER") = txtPartner.Text
            drOUL("GKM_VN") = LookUpVN.EditValue
            drOUL("GKM_NALOG") = txtBrojNaloga.Text
            drOUL("GKM_DATNALOG") = deDatumNaloga.EditValue
            drOUL("GKM_DOK") = txtDokument.Text
            drOUL("GKM_DATDOK") = deDatumDok.EditValue
            drOUL("GKM_OPIS") = txtOpisKnjizenja.Text
            drOUL("GKM_DPO") = deDPODatum.EditValue
            drOUL("GKM_OBRJED") = txtObrJed.Text
            drOUL("GKM_VrstaUnosa") = 0
            drOUL("GKM_GRADID") = 0

            drOUL("GKM_PROTUKONTO") = String.Empty ' OVO U OSTALIM SLUCAJEVIMA TREBA IZNACITI
            drOUL("GKM_Knjizeno") = 0

            ' The account description is looked up in the account cache by the row's account so
            ' the grid can show it.
            drOUL("K_OPISKONTA") = NullToPrazno(classKonta.cacheKonta.Rows.Find(drOUL("GKM_KONTO"))("K_OPISKONTA"))
            drOUL("ObrJedNaziv") = lbnObrJed.Text



            ' A partner missing from the cache leaves the display name empty instead of stopping
            ' the posting.
            Try
                drOUL("PARTNER") = NullToPrazno(classPartneri.cachePartneri.Rows.Find(drOUL("GKM_PARTNER"))("P_NAZIV"))
            Catch
                drOUL("PARTNER") = ""
            End Try
            drOUL("PROTUKONTO") = String.Empty
            drOUL("GKM_VEZNIID") = 0
            If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(drOUL("GKM_ID")) IsNot Nothing Then drOUL("GKM_ID") = NewIntExt(CType(fGKDnevni.GCC.DataSource, DataTable))
            CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(drOUL)
            ' Each row is added to the grid's table first and then passed to fGKDnevni for saving;
            ' the 5 ms pause separates the starts of the row saves.
            fGKDnevni.SnimiStavkuThreadStart(_IsNew, drOUL)
            Thread.Sleep(5)
        Next i


        SetHourGlass(False)
    End Function
    ''' <summary>
    ''' Mirror of Knjizenje_KUF with the sides swapped. Row 1 debits the gross, row 2 credits gross
    ''' minus PDV and row 3 credits the PDV, skipped when PDV is 0. Example: gross 117 and PDV 17
    ''' give a debit of 117 and credits of 100 and 17 (saldo -100 and -17).
    ''' </summary>
    Private Function Knjizenje_KIF() As Boolean
        Knjizenje_KIF = True
        SetHourGlass(True)
        txtPartner.Text = txtPartner.Text.Trim.ToUpper

        Dim dr As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)

        For i As Integer = 1 To 3

            Dim drOUL As DataRow = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow

            drOUL("GKM_ID") = NewInt() + i

            Select Case i
                Case 1
                    drOUL("GKM_KONTO") = dr("SH_KONTO1")
                    drOUL("K_TIPKONTA") = 152
                    drOUL("GKM_DUGUJE") = ceIznosSaPDV.EditValue
                    drOUL("GKM_POTRAZUJE") = 0D
                    ' In this mode the output base field is hidden, so the visible base value from
                    ' ceOsnovicaUlaz is stored in the output-base column.
                    drOUL("GKM_PDVOsnovicaIzlaz") = ceOsnovicaUlaz.EditValue
                    drOUL("GKM_PDVOsnovicaUlaz") = 0D
                    drOUL("GKM_PDVIznos") = cePDVIznos.EditValue
                    drOUL("GKM_PDVKnjiga") = NullToNula(LookUpPDVKnjiga.EditValue)
                    drOUL("GKM_SALDO") = ceIznosSaPDV.EditValue
                    ' Only the first row gets the company's city id; the other two rows get 0.
                    drOUL("GKM_GRADID") = SwitchToGradID(txtPartner.Text)
                Case 2
                    drOUL("GKM_KONTO") = dr("SH_KONTO2")
                    drOUL("K_TIPKONTA") = 0
                    drOUL("GKM_DUGUJE") = 0D
                    drOUL("GKM_POTRAZUJE") = ceIznosSaPDV.EditValue - cePDVIznos.EditValue
                    drOUL("GKM_PDVOsnovicaIzlaz") = 0
                    drOUL("GKM_PDVOsnovicaUlaz") = 0
                    drOUL("GKM_PDVIznos") = 0
                    drOUL("GKM_PDVKnjiga") = 0
                    drOUL("GKM_SALDO") = -(ceIznosSaPDV.EditValue - cePDVIznos.EditValue)
                    drOUL("GKM_GRADID") = 0
                Case 3
                    If cePDVIznos.EditValue = 0 Then Exit For
                    drOUL("GKM_KONTO") = dr("SH_KONTO3")
                    drOUL("K_TIPKONTA") = 0
                    drOUL("GKM_DUGUJE") = 0D
                    drOUL("GKM_POTRAZUJE") = cePDVIznos.EditValue
                    drOUL("GKM_PDVOsnovicaIzlaz") = 0
                    drOUL("GKM_PDVOsnovicaUlaz") = 0
                    drOUL("GKM_PDVIznos") = 0
                    drOUL("GKM_PDVKnjiga") = 0
                    drOUL("GKM_SALDO") = -cePDVIznos.EditValue
                    drOUL("GKM_GRADID") = 0
            End Select

            drOUL("GKM_PARTNER") = txtPartner.Text
            drOUL("GKM_VN") = LookUpVN.EditValue
            drOUL("GKM_NALOG") = txtBrojNaloga.Text
            drOUL("GKM_DATNALOG") = deDatumNaloga.EditValue
            drOUL("GKM_DOK") = txtDokument.Text
            drOUL("GKM_DATDOK") = deDatumDok.EditValue
            drOUL("GKM_OPIS") = txtOpisKnjizenja.Text
            drOUL("GKM_DPO") = deDPODatum.EditValue
            drOUL("GKM_OBRJED") = txtObrJed.Text
            drOUL("GKM_VrstaUnosa") = 0

            drOUL("GKM_PROTUKONTO") = String.Empty ' OVO U OSTALIM SLUCAJEVIMA TREBA IZNACITI
            drOUL("GKM_Knjizeno") = 0

            drOUL("K_OPISKONTA") = NullToPrazno(classKonta.cacheKonta.Rows.Find(drOUL("GKM_KONTO"))("K_OPISKONTA"))
            drOUL("ObrJedNaziv") = lbnObrJed.Text

            Try
                drOUL("PARTNER") = NullToPrazno(classPartneri.cachePartneri.Rows.Find(drOUL("GKM_PARTNER"))("P_NAZIV"))
            Catch
                drOUL("PARTNER") = ""
            End Try
            drOUL("PROTUKONTO") = String.Empty
            drOUL("GKM_VEZNIID") = 0
            If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(drOUL("GKM_ID")) IsNot Nothing Then drOUL("GKM_ID") = NewIntExt(CType(fGKDnevni.GCC.DataSource, DataTable))
            CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(drOUL)
            fGKDnevni.SnimiStavkuThreadStart(_IsNew, drOUL)
            Thread.Sleep(5)
        Next i

        SetHourGlass(False)
    End Function
    ''' <summary>
    ''' Notifies the caller with an entry id built as order type, order number and order-date year
    ''' joined by hyphens. Edit mode then closes the form, while new mode clears the entry fields,
    ''' focuses the scheme and takes a fresh id.
    ''' </summary>
    Private Sub KnjizenjeZavrsneStvari()

        If _PopulateGKDnevniCallback IsNot Nothing Then
            Dim ENid As String = LookUpVN.EditValue.ToString & "-" & txtBrojNaloga.Text & "-" & Year(deDatumNaloga.EditValue).ToString
            _PopulateGKDnevniCallback.Invoke(_mojid, ENid, LookUpVN.EditValue.ToString, txtBrojNaloga.Text, deDatumNaloga.EditValue, Year(deDatumNaloga.EditValue))
        End If

        If Not _IsNew Then
            Me.Close()
        Else
            'OVO KADA JE _ISNEW
            ClearFields()
            LookUpEditShema.Focus() : LookUpEditShema.Select()
            _mojid = NewInt()
            _IsNew = True
        End If
    End Sub
    ''' <summary>
    ''' Maps six specific book codes to their counterparts; any other code returns 0.
    ''' </summary>
    Private Function SwitchToKIF(KUF As Integer) As Integer

        Dim n As Integer = 0
        Select Case KUF
            Case 1972
                n = 1976
            Case 1973
                n = 1977
            Case 1974
                n = 1978
            Case 1975
                n = 1979
            Case 2012
                n = 1992
            Case 2009
                n = 2008
            Case Else
                n = 0 ' nije konvertabilno

        End Select
        Return n
    End Function
    ''' <summary>
    ''' The partner argument is not used; every row gets the company's GradID.
    ''' </summary>
    Private Function SwitchToGradID(Partner As String) As Integer
        'OVDJE DEFINISEM NA KOJI SE GRAD ODNOSI IZVOD AKO SE FIRMA DJELI NA VISE GRADOVA
        Return GetFirma.GradID
    End Function

    ''' <summary>
    ''' Only in new mode: copies the order type, number and date from the focused row of the journal
    ''' grid, so further entries go into that order; no focused row means nothing changes.
    ''' </summary>
    Private Sub btnPrenesi_Click(sender As System.Object, e As System.EventArgs) Handles btnPrenesi.Click
        If Not _IsNew Then Exit Sub

        Dim dr As DataRow = fGKDnevni.GView.GetFocusedDataRow
        If dr Is Nothing Then Exit Sub
        LookUpVN.EditValue = dr("GKM_VN")
        txtBrojNaloga.Text = dr("GKM_NALOG")
        deDatumNaloga.EditValue = FMDT(dr("GKM_DATNALOG"), DateFormat.ShortDate)

    End Sub

    ''' <summary>
    ''' Opens the exchange-rate list with sender "DUG"; a chosen rate comes back through
    ''' KursnaListaCallBack.
    ''' </summary>
    Private Sub lblIznosSaPDV_Click(sender As System.Object, e As System.EventArgs) Handles lblIznosSaPDV.Click
        Using fKurs As New KursnaListaForm
            fKurs.SetKursCallBack = AddressOf KursnaListaCallBack
            fKurs.myPosiljalac = "DUG" 'NE MORES SE POZIVATI NA PRODAJNI U OVOJ BADA I OBRNUTO TAKO DA MORAM DEFINISATI POSILJALAC MANIPULACIJU
            fKurs.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' Multiplies the current gross by the rate and rounds to 2 decimals, so 100 at rate 2 becomes
    ''' 200.00. The PDV and base are recalculated only when the amount field next loses focus.
    ''' </summary>
    Private Sub KursnaListaCallBack(ByVal DugPot As String, ByVal drugiUprazno As String, ByVal Kurs As Decimal)
        Dim iznos As Decimal : iznos = 0
        iznos = (ceIznosSaPDV.EditValue)
        iznos = iznos * Kurs
        ceIznosSaPDV.EditValue = FMDec(iznos, 2)
    End Sub
    ''' <summary>
    ''' The document text and date are copied into locals on the UI thread before the background
    ''' thread starts, so the thread does not read the controls. As a background thread it does not
    ''' keep the process alive.
    ''' </summary>
    Private Sub DaLiPostojiOvaUlaznaFaktura(ByVal Partner As String)

        Dim temp As New classGKSingle(Me, Name)
        Dim dok As String = txtDokument.Text
        Dim datumDok As Object = deDatumDok.EditValue
        ProvjeraThread = New System.Threading.Thread(New ThreadStart(Sub() temp.DaLiJeVecKnjizenDokument(dok, datumDok, Partner)))
        ProvjeraThread.Name = "ProvjeraKalk" : ProvjeraThread.IsBackground = True : ProvjeraThread.Start()

    End Sub
    ''' <summary>
    ''' An empty or null message means nothing is shown; otherwise the found text follows the
    ''' warning resource.
    ''' </summary>
    Public Sub DaLiJeVecKnjizenDokumentCallback(msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(LR(3286, -1) & ": " & msg) '"Upozorenje!"
        End If
    End Sub

End Class
