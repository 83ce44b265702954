' Collects one cost entry (cost type, supplier, invoice number and date, VAT book, accounts and
' amounts) in a modal form and passes it to a callback delegate on save. The caller sets the
' Friend properties, isNew and the callback before showing the form. Load fills both lookups and
' then either copies the properties into the editors or prepares an empty entry. The selected cost
' type's TRO_CARINA value picks the layout: 4 restores one of two customs layouts, chosen by the
' payer radio group, and any other value restores the ordinary layout. Account and supplier boxes
' are resolved on Validating, and a picker form opens for unknown codes; its choice comes back
' through KontoCallback or PartnerPuniCallBack, routed by trenutniDelegatKonta.
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports DevExpress.XtraEditors

Public Class ZavisniTroskoviForm
    ''' <summary>
    ''' Not read by the form itself; it is handed back unchanged as an argument of the save
    ''' callback.
    ''' </summary>
    Friend myPosiljalac As VrsteDokumenata
    ''' <summary>
    ''' When False, Load copies the Friend properties into the editors through UcitajTrosak. The
    ''' value is also passed to the save callback so the receiver can tell an insert from an edit.
    ''' </summary>
    Friend isNew As Boolean
    ''' <summary>
    ''' Changes several behaviours: the VAT row is hidden and the invoice caption replaced after
    ''' every layout restore, and the transitional supplier account becomes the default in
    ''' DobavljacLostFocus. Leaving the total box also copies the total into the base.
    ''' </summary>
    Friend isNefakturisanaRoba As Boolean
    ''' <summary>
    ''' Each lookup creates a fresh instance in this field and disposes it at the end of that
    ''' lookup, so the field never holds a live object between events.
    ''' </summary>
    Private cPartner As classPartneri
    ''' <summary>
    ''' Shared by every account check in the form: each check assigns a new instance, reads
    ''' NazivKonta and disposes it before returning.
    ''' </summary>
    Private cKonto As classKonta
    ''' <summary>
    ''' True only while Load runs. During that time the EditValueChanged and SelectedIndexChanged
    ''' handlers return early, so filling the editors does not restore a layout several times.
    ''' UcitajTrosak chooses the layout itself once all values are in place.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' These properties are set by the caller for an existing entry and read only by UcitajTrosak.
    ''' KZ_ID and KZ_ZAGID are not shown in any editor; they go back unchanged to the callback.
    ''' </summary>
    Friend Property KZ_ID As Integer
    Friend Property KZ_ZAGID As Integer
    ''' <summary>
    ''' Warehouse passed to classSklad.PrijedlogKontaPretporeza when a VAT account is proposed for
    ''' the supplier.
    ''' </summary>
    Friend Property SKLADISTE As Int16
    Friend Property TROSAK As Integer
    ''' <summary>
    ''' DobavljacNaziv is shown as the supplier name as given. It is not looked up again on load, so
    ''' a stale name stays visible until the supplier box is validated.
    ''' </summary>
    Friend Property DOBAVLJAC As String
    Friend Property DobavljacNaziv As String
    ''' <summary>
    ''' A single supplier account is stored. On load it goes into both txtKontoPar and txtKontoPar2,
    ''' because on save it may have come from either box, depending on the layout.
    ''' </summary>
    Friend Property KontoDobavljaca As String
    Friend Property KontoOsnovica As String
    Friend Property KontoPDV As String
    Friend Property DOK As String
    Friend Property DATDOK As Date
    Friend Property PDVKNJIGA As Int16
    Friend Property IZNOS As Decimal
    Friend Property OSNOVICA As Decimal
    Friend Property PDV As Decimal
    ''' <summary>
    ''' These customs-only values go through the NullTo… helpers when loaded.
    ''' </summary>
    Friend Property OSNOVICACARINA As Decimal
    Friend Property PDVKUF As String
    Friend Property CarinaKUF As String
    ''' <summary>
    ''' SpediterPlaca becomes the radio group's index: 0 for the first option, 1 for the second. It
    ''' is also the second argument of PodesiLayoutZavisnih.
    ''' </summary>
    Friend Property SpediterPlaca As Byte

    ''' <summary>
    ''' Write-only hook for the save result. If it is never set, Save still validates and normalises
    ''' the fields, but nothing is handed on.
    ''' </summary>
    Public WriteOnly Property SetZavisniTrosakCallBack As SetZavisniTrosakDelegat
        Set(value As SetZavisniTrosakDelegat)
            _SetZavisniTrosakCallBack = value
        End Set
    End Property
    Private _SetZavisniTrosakCallBack As SetZavisniTrosakDelegat

    Private Sub ZavisniTroskoviForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Raised before any editor is filled, so change handlers triggered by the assignments
        ' below do nothing.
        isLoading = True
        Resursi()

        ' Every name label starts blank. Only codes that resolve to an account or partner get a
        ' name, and Save treats a code with a blank name as unresolved.
        lbnDobavljac.Text = String.Empty
        lbnKontoOsnovica.Text = String.Empty
        lbnKontoPar.Text = String.Empty
        lbnKontoPDV.Text = String.Empty
        lbnKontoPar2.Text = String.Empty
        lbnKontoPDVKUF.Text = String.Empty
        lbnKontoCarinaKUF.Text = String.Empty

        ' Amount editors start at formatted zero, so a new entry never has empty amounts.
        ceIznos.EditValue = FMDec(0, 2)
        ceOsnovica.EditValue = FMDec(0, 2)
        cePDV.EditValue = FMDec(0, 2)
        ceOsnovicaCarina.EditValue = FMDec(0, 2)

        ' Both lookups must have their data sources before UcitajTrosak runs. Otherwise setting
        ' LookUpZavisniTrosak.EditValue finds no row, and GetColumnValue("TRO_CARINA") returns
        ' Nothing.
        PopulateLookupKUF()
        PopulateLookupZavisniTroskovi()

        If Not isNew Then
            UcitajTrosak()
        Else
            ' A new entry has no cost type yet, so it starts with the ordinary layout. Choosing a
            ' cost type later switches the layout through EditValueChanged.
            PodesiLayoutZavisnih(1, 0)
            ' PodesiLayoutZavisnih already applies these unbilled-goods changes; repeating them
            ' here leaves the same state.
            If (isNefakturisanaRoba) Then
                lblPDV.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                EmptySpacePDV.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                lblFaktura.Text = LR(444, -1)
            End If
        End If
        isLoading = False
        ' Focus goes to the cost type first, since the layout and the required fields depend on
        ' it.
        LookUpZavisniTrosak.Focus()

    End Sub
    ''' <summary>
    ''' Copies the caller's properties into the editors, fills the account name labels, then selects
    ''' the layout. It runs only from Load while isLoading is True, so none of these assignments
    ''' triggers a layout restore.
    ''' </summary>
    Private Sub UcitajTrosak()
        LookUpZavisniTrosak.EditValue = TROSAK
        txtDobavljac.Text = DOBAVLJAC
        txtKontoPar.Text = KontoDobavljaca
        txtKontoPar2.Text = KontoDobavljaca
        txtFaktura.Text = DOK
        deDatumFakture.EditValue = DATDOK
        LookUpPDVKnjiga.EditValue = PDVKNJIGA
        txtKontoOsnovica.Text = KontoOsnovica
        ceOsnovica.EditValue = OSNOVICA
        txtKontoPDV.Text = KontoPDV
        cePDV.EditValue = PDV
        ceIznos.EditValue = IZNOS

        ' The stored name is used directly; no partner lookup happens here.
        lbnDobavljac.Text = DobavljacNaziv

        ' Each non-empty account code is looked up only to show its name. An unknown code leaves
        ' its label blank, and Save then reports that field.
        If Not String.IsNullOrEmpty(txtKontoPar.Text) Then
            cKonto = New classKonta(txtKontoPar.Text)
            lbnKontoPar.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If
        If Not String.IsNullOrEmpty(txtKontoOsnovica.Text) Then
            cKonto = New classKonta(txtKontoOsnovica.Text)
            lbnKontoOsnovica.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If
        If Not String.IsNullOrEmpty(txtKontoPDV.Text) Then
            cKonto = New classKonta(txtKontoPDV.Text)
            lbnKontoPDV.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If

        ' Customs fields are filled in every case, even when the ordinary layout that follows does
        ' not show them.
        ceOsnovicaCarina.EditValue = FMDec(NullToNula(OSNOVICACARINA), 2)
        txtKontoPDVKUF.Text = NullToPrazno(PDVKUF)
        txtKontoCarinaKUF.Text = NullToPrazno(CarinaKUF)
        ' Setting the index while isLoading is True does not restore a layout through
        ' rgSpediterPlaca_SelectedIndexChanged.
        rgSpediterPlaca.SelectedIndex = NullToInt16(SpediterPlaca)

        If Not String.IsNullOrEmpty(txtKontoPDVKUF.Text) Then
            cKonto = New classKonta(txtKontoPDVKUF.Text)
            lbnKontoPDVKUF.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If
        If Not String.IsNullOrEmpty(txtKontoCarinaKUF.Text) Then
            cKonto = New classKonta(txtKontoCarinaKUF.Text)
            lbnKontoCarinaKUF.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If
        If Not String.IsNullOrEmpty(txtKontoPar2.Text) Then
            cKonto = New classKonta(txtKontoPar2.Text)
            lbnKontoPar2.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If

        ' GetColumnValue reads the data row that matches the current EditValue and returns Nothing
        ' when no cost type is selected or found. For example, TRO_CARINA 4 with SpediterPlaca 1
        ' restores ZavisniCarineSped, 4 with 0 restores ZavisniCarineDirekt, and any other value
        ' restores ZavisniObicni.
        Dim value = LookUpZavisniTrosak.GetColumnValue("TRO_CARINA")
        If value Is Nothing Then
            PodesiLayoutZavisnih(1, 0)
        Else
            If CType(value, Int16) = 4 Then
                PodesiLayoutZavisnih(4, NullToInt16(SpediterPlaca))
            Else
                PodesiLayoutZavisnih(1, 0)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole layout control from a layout stored as a string resource: tip 4 selects a
    ''' customs layout, and SpedPlaca 1 picks the variant with the second supplier account. The
    ''' string is converted to UTF-8 bytes so RestoreLayoutFromStream can read it from a
    ''' MemoryStream.
    ''' </summary>
    Private Sub PodesiLayoutZavisnih(ByVal tip As Int16, ByVal SpedPlaca As Int16)
        ' The restore is wrapped in BeginInit/SuspendLayout and EndInit/ResumeLayout, so the
        ' control is not redrawn while items move.
        LayoutZavisni.BeginInit()
        LayoutZavisni.SuspendLayout()

        Dim lay As MemoryStream
        Dim layRaw As Byte()
        If tip = 4 Then
            If SpedPlaca = 1 Then
                layRaw = System.Text.Encoding.UTF8.GetBytes(My.Resources.ZavisniCarineSped)
                lay = New MemoryStream(layRaw)
            Else
                layRaw = System.Text.Encoding.UTF8.GetBytes(My.Resources.ZavisniCarineDirekt)
                lay = New MemoryStream(layRaw)
            End If
        Else
            layRaw = System.Text.Encoding.UTF8.GetBytes(My.Resources.ZavisniObicni)
            lay = New MemoryStream(layRaw)
        End If
        LayoutZavisni.RestoreLayoutFromStream(lay)

        ' Captions are applied again after the restore, so they do not keep the texts stored in
        ' the resource layout.
        Resursi()

        LayoutZavisni.EndInit()
        LayoutZavisni.ResumeLayout(False)

        ' This runs after Resursi because Resursi sets lblIznos back to the plain caption. The
        ' customs layouts get a combined caption built from two texts.
        If tip = 4 Then
            lblIznos.Text = LR(1644, -1) & "+" & LR(1970, -1)
        Else
            lblIznos.Text = LR(709, -1)
        End If

        ' The restored layout shows the VAT row again and Resursi resets lblFaktura, so the
        ' unbilled-goods adjustments are applied after every restore.
        If isNefakturisanaRoba Then
            lblPDV.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            EmptySpacePDV.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lblFaktura.Text = LR(444, -1)
        End If

    End Sub
    ''' <summary>
    ''' Sets the form's captions and is called both from Load and after every layout restore. It
    ''' expects the radio group to have at least two items, since it writes Items(0) and Items(1).
    ''' </summary>
    Private Sub Resursi()
        Text = LR(1221, -1)
        btnSnimi.Text = LR(162, 0)
        btnOtkazi.Text = LR(15, 0)
        lblTrosak.Text = LR(1221, -1)
        lblDobavljac.Text = LR(497, -1)
        lblKontoPar.Text = LR(743, -1)
        lblFaktura.Text = LR(1276, -1)
        lblDatumFakture.Text = LR(939, -1)
        lblPDVKnjiga.Text = LR(1970, -1) & " " & LR(1971, -1)

        lblIznos.Text = LR(709, -1)

        lblKontoOsnovica.Text = LR(145, -1) & " " & LR(816, -1)
        lblKontoPDV.Text = LR(145, -1) & " " & LR(1970, -1)

        lblOsnovica.Text = LR(816, -1)
        lblPDV.Text = LR(1970, -1)
        lblKontoPDVKUF.Text = LR(2836, -1)
        lblKontoCarinaKUF.Text = LR(2837, -1)
        lblKontoPar2.Text = LR(743, -1)
        rgSpediterPlaca.Properties.Items.Item(0).Description = LR(2838, -1)
        rgSpediterPlaca.Properties.Items.Item(1).Description = LR(2839, -1)
        GCCarine.Text = LR(2840, -1)
        lblOsnovicaCarina.Text = LR(2841, -1)
    End Sub
    ''' <summary>
    ''' Closes without invoking the callback, so any edits are discarded.
    ''' </summary>
    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Validates in two passes, first for empty required fields and then for codes that never
    ''' resolved to a name, and collects every problem into one warning. Only when nothing is
    ''' missing are the fields normalised and passed to the callback.
    ''' </summary>
    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        'Provjerava da li su sva potrebna polja popunjena
        Dim greska As String = String.Empty
        Dim NotificationText As New Text.StringBuilder
        Dim setFocus As Control = Nothing

        ' Without a cost type it is unknown which fields are required, so only the cost type is
        ' reported and the handler stops.
        Dim value = LookUpZavisniTrosak.GetColumnValue("TRO_CARINA")
        If value Is Nothing Then
            setFocus = LookUpZavisniTrosak
            NotificationText.AppendLine(LR(176, -1))
            NotificationText.AppendLine(" - " & lblTrosak.Text)

            ' Setting DialogResult to None keeps the modal form open while the user corrects the
            ' field.
            DialogResult = Windows.Forms.DialogResult.None
            WarningMessage(NotificationText.ToString & vbNewLine & LR(352, -1))
            setFocus.Focus()
            Exit Sub
        Else
            Dim tipcarina As Int16 = CType(value, Int16)

            ' The supplier is required for every cost type.
            If String.IsNullOrWhiteSpace(txtDobavljac.Text) Then
                setFocus = txtDobavljac
                NotificationText.AppendLine(LR(176, -1))
                NotificationText.AppendLine(" - " & lblDobavljac.Text)
            End If
            ' Ordinary cost types need the supplier account in txtKontoPar. Customs types need
            ' txtKontoPar2 only when the second payer option is selected, and they always need
            ' both KUF accounts.
            If tipcarina <> 4 Then
                'obicna FDJ
                If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                    If setFocus Is Nothing Then
                        setFocus = txtKontoPar
                    End If
                    ' The heading line is added only by the first missing field, and only the
                    ' first missing field takes focus. For example, an empty supplier and an empty
                    ' invoice number give the heading, " - supplier caption" and " - invoice
                    ' caption", with focus on the supplier box.
                    If NotificationText.Length = 0 Then
                        NotificationText.AppendLine(LR(176, -1))
                    End If
                    NotificationText.AppendLine(" - " & lblKontoPar.Text)
                End If
            Else
                If rgSpediterPlaca.SelectedIndex = 1 Then 'spedic placa
                    If String.IsNullOrWhiteSpace(txtKontoPar2.Text) Then
                        If setFocus Is Nothing Then
                            setFocus = txtKontoPar2
                        End If
                        If NotificationText.Length = 0 Then
                            NotificationText.AppendLine(LR(176, -1))
                        End If
                        NotificationText.AppendLine(" - " & lblKontoPar2.Text)
                    End If
                End If

                If String.IsNullOrWhiteSpace(txtKontoPDVKUF.Text) Then
                    If setFocus Is Nothing Then
                        setFocus = txtKontoPDVKUF
                    End If
                    If NotificationText.Length = 0 Then
                        NotificationText.AppendLine(LR(176, -1))
                    End If
                    NotificationText.AppendLine(" - " & lblKontoPDVKUF.Text)
                End If

                If String.IsNullOrWhiteSpace(txtKontoCarinaKUF.Text) Then
                    If setFocus Is Nothing Then
                        setFocus = txtKontoCarinaKUF
                    End If
                    If NotificationText.Length = 0 Then
                        NotificationText.AppendLine(LR(176, -1))
                    End If
                    NotificationText.AppendLine(" - " & lblKontoCarinaKUF.Text)
                End If
            End If

            If String.IsNullOrWhiteSpace(txtFaktura.Text) Then
                If setFocus Is Nothing Then
                    setFocus = txtFaktura
                End If
                If NotificationText.Length = 0 Then
                    NotificationText.AppendLine(LR(176, -1))
                End If
                NotificationText.AppendLine(" - " & lblFaktura.Text)
            End If
            ' An unset date editor counts as missing.
            If deDatumFakture.EditValue = Nothing Then
                If setFocus Is Nothing Then
                    setFocus = deDatumFakture
                End If
                If NotificationText.Length = 0 Then
                    NotificationText.AppendLine(LR(176, -1))
                End If
                NotificationText.AppendLine(" - " & lblDatumFakture.Text)
            End If
            If String.IsNullOrWhiteSpace(txtKontoOsnovica.Text) Then
                If setFocus Is Nothing Then
                    setFocus = txtKontoOsnovica
                End If
                If NotificationText.Length = 0 Then
                    NotificationText.AppendLine(LR(176, -1))
                End If
                NotificationText.AppendLine(" - " & lblKontoOsnovica.Text)
            End If
            If String.IsNullOrWhiteSpace(txtKontoPDV.Text) Then
                If setFocus Is Nothing Then
                    setFocus = txtKontoPDV
                End If
                If NotificationText.Length = 0 Then
                    NotificationText.AppendLine(LR(176, -1))
                End If
                NotificationText.AppendLine(" - " & lblKontoPDV.Text)
            End If

            ' This second pass catches codes that were typed but never resolved, because the
            ' Validating handlers fill the name labels only for known codes. Each condition
            ' requires a non-empty code, so no field can be listed twice across the two passes.
            If Not String.IsNullOrWhiteSpace(txtDobavljac.Text) And String.IsNullOrWhiteSpace(lbnDobavljac.Text) Then
                If setFocus Is Nothing Then setFocus = txtDobavljac
                If NotificationText.Length = 0 Then NotificationText.AppendLine(LR(176, -1))
                NotificationText.AppendLine(" - " & lblDobavljac.Text)
            End If
            If tipcarina <> 4 Then
                If Not String.IsNullOrWhiteSpace(txtKontoPar.Text) And String.IsNullOrWhiteSpace(lbnKontoPar.Text) Then
                    If setFocus Is Nothing Then setFocus = txtKontoPar
                    If NotificationText.Length = 0 Then NotificationText.AppendLine(LR(176, -1))
                    NotificationText.AppendLine(" - " & lblKontoPar.Text)
                End If
            Else
                If Not String.IsNullOrWhiteSpace(txtKontoPDVKUF.Text) And String.IsNullOrWhiteSpace(lbnKontoPDVKUF.Text) Then
                    If setFocus Is Nothing Then setFocus = txtKontoPDVKUF
                    If NotificationText.Length = 0 Then NotificationText.AppendLine(LR(176, -1))
                    NotificationText.AppendLine(" - " & lblKontoPDVKUF.Text)
                End If
                If Not String.IsNullOrWhiteSpace(txtKontoCarinaKUF.Text) And String.IsNullOrWhiteSpace(lbnKontoCarinaKUF.Text) Then
                    If setFocus Is Nothing Then setFocus = txtKontoCarinaKUF
                    If NotificationText.Length = 0 Then NotificationText.AppendLine(LR(176, -1))
                    NotificationText.AppendLine(" - " & lblKontoCarinaKUF.Text)
                End If
            End If
            If Not String.IsNullOrWhiteSpace(txtKontoOsnovica.Text) And String.IsNullOrWhiteSpace(lbnKontoOsnovica.Text) Then
                If setFocus Is Nothing Then setFocus = txtKontoOsnovica
                If NotificationText.Length = 0 Then NotificationText.AppendLine(LR(176, -1))
                NotificationText.AppendLine(" - " & lblKontoOsnovica.Text)
            End If
            If Not String.IsNullOrWhiteSpace(txtKontoPDV.Text) And String.IsNullOrWhiteSpace(lbnKontoPDV.Text) Then
                If setFocus Is Nothing Then setFocus = txtKontoPDV
                If NotificationText.Length = 0 Then NotificationText.AppendLine(LR(176, -1))
                NotificationText.AppendLine(" - " & lblKontoPDV.Text)
            End If

            If NotificationText.Length > 0 Then
                greska = NotificationText.ToString
            End If

            ' Each path that appends a line first sets setFocus when it is still Nothing, so
            ' setFocus is never Nothing here.
            If Not String.IsNullOrWhiteSpace(greska) Then
                DialogResult = Windows.Forms.DialogResult.None
                WarningMessage(greska & vbNewLine & LR(352, -1))
                setFocus.Focus()
                Exit Sub
            End If

            ' Empty amount editors become formatted zero, so the callback never receives an empty
            ' amount.
            If ceOsnovica.EditValue = Nothing Then
                ceOsnovica.EditValue = FMDec(0, 2)
            End If
            If ceOsnovicaCarina.EditValue = Nothing Then
                ceOsnovicaCarina.EditValue = FMDec(0, 2)
            End If
            If cePDV.EditValue = Nothing Then
                cePDV.EditValue = FMDec(0, 2)
            End If
            If ceIznos.EditValue = Nothing Then
                ceIznos.EditValue = FMDec(0, 2)
            End If

            ' For ordinary costs, the customs-only boxes are cleared and the payer code forced to
            ' 0, so earlier customs input is not passed on. For customs costs, the supplier
            ' account is empty when the first payer option is selected. For example, index 1 with
            ' txtKontoPar2 holding an account code passes that code as the partner account.
            Dim spedplacasifra As Int16
            Dim kontoPartnera As String
            If tipcarina <> 4 Then
                txtKontoPar2.Text = ""
                txtKontoCarinaKUF.Text = ""
                txtKontoPDVKUF.Text = ""
                spedplacasifra = 0
                kontoPartnera = txtKontoPar.Text
            Else
                spedplacasifra = rgSpediterPlaca.SelectedIndex
                If spedplacasifra = 0 Then
                    kontoPartnera = ""
                Else
                    kontoPartnera = txtKontoPar2.Text
                End If
            End If

            ' Editor values are passed as their raw EditValue objects, in the order the delegate
            ' expects. The supplier name comes from the label filled during validation.
            If _SetZavisniTrosakCallBack IsNot Nothing Then
                _SetZavisniTrosakCallBack.Invoke(isNew, KZ_ID, KZ_ZAGID, LookUpZavisniTrosak.EditValue, LookUpZavisniTrosak.Text,
                            txtDobavljac.Text, lbnDobavljac.Text, kontoPartnera, txtFaktura.Text, deDatumFakture.EditValue, LookUpPDVKnjiga.EditValue,
                            txtKontoOsnovica.Text, ceOsnovica.EditValue, txtKontoPDV.Text, cePDV.EditValue, ceIznos.EditValue, myPosiljalac, tipcarina,
                            ceOsnovicaCarina.EditValue, txtKontoPDVKUF.Text, txtKontoCarinaKUF.Text, spedplacasifra)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The data source and columns are cleared first, so a reload after NoviTrosakCallBack does not
    ''' add the DM column twice. Only DM is displayed; TRO_CARINA and TRO_KONTOROBA are read from
    ''' the data row through GetColumnValue.
    ''' </summary>
    Private Sub PopulateLookupZavisniTroskovi()
        LookUpZavisniTrosak.Properties.DataSource = Nothing
        LookUpZavisniTrosak.Properties.Columns.Clear()

        LookUpZavisniTrosak.Properties.DataSource = classTroskovi.PopulateLookupRepository()
        LookUpZavisniTrosak.Properties.ValueMember = "VM"
        LookUpZavisniTrosak.Properties.DisplayMember = "DM"

        Dim LookUpCol As LookUpColumnInfo
        LookUpCol = New LookUpColumnInfo("DM", "DM", 200)
        LookUpZavisniTrosak.Properties.Columns.Add(LookUpCol)

    End Sub
    ''' <summary>
    ''' Fills the VAT book lookup with value/display pairs from classGKSingle.PopulateKUFKIF. The
    ''' editor starts with no value, so DobavljacLostFocus can later fill it from the partner's
    ''' default book.
    ''' </summary>
    Private Sub PopulateLookupKUF()

        Dim cGKSingle As New classGKSingle
        Dim dt As New DataTable("VN")

        dt = classGKSingle.PopulateKUFKIF(False, False)

        LookUpPDVKnjiga.Properties.Columns.Clear() 'Uklanja stare kolone sa datagrid-a
        LookUpPDVKnjiga.Properties.DataSource = dt
        LookUpPDVKnjiga.Properties.ValueMember = "VM"
        LookUpPDVKnjiga.Properties.DisplayMember = "DM"
        Dim LookUpCol As LookUpColumnInfo
        LookUpCol = New LookUpColumnInfo("DM", LR(1971, -1), 200)
        LookUpPDVKnjiga.Properties.Columns.Add(LookUpCol)
        LookUpPDVKnjiga.EditValue = Nothing

        cGKSingle.Dispose()
    End Sub
    ''' <summary>
    ''' Selects the whole content when one of these editors gains focus, so typing replaces the
    ''' value. The call relies on late binding on sender, and every control listed exposes
    ''' SelectAll.
    ''' </summary>
    Private Sub TextPolja_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKontoPar.GotFocus,
        txtKontoPar2.GotFocus, txtKontoCarinaKUF.GotFocus, txtKontoPDVKUF.GotFocus, txtDobavljac.GotFocus, txtKontoOsnovica.GotFocus, txtKontoPDV.GotFocus,
         txtFaktura.GotFocus, deDatumFakture.GotFocus,
        ceOsnovica.GotFocus, cePDV.GotFocus, ceIznos.GotFocus, ceOsnovicaCarina.GotFocus

        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' A non-empty code is resolved through DobavljacLostFocus, and a failed resolution cancels
    ''' validation so focus stays in the box. An empty box clears the name and the stored partner
    ''' defaults.
    ''' </summary>
    Private Sub txtDobavljac_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDobavljac.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If ctl.Text <> "" Then
            If Not DobavljacLostFocus(ctl) Then
                e.Cancel = True
            End If
        Else
            lbnDobavljac.Text = String.Empty
            partnerKnjigaKIF = 0
            partnerKnjigaKUF = 0
            partnerPorukaUpozorenja = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Known account code: show its name. Unknown code: open the account picker with the typed text
    ''' as its search value; a leading "-" makes it search by name instead of by code. On OK,
    ''' KontoCallback has already written code and name into the "Konto" pair. Any other result
    ''' clears the box and cancels validation.
    ''' </summary>
    Private Sub txtKontoPar_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoPar.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If (ctl.Text <> "") Then
            cKonto = New classKonta(ctl.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPar.Text = cKonto.NazivKonta
            Else
                Dim vKontniPlanForm As New KontniPlanForm()
                trenutniDelegatKonta = "Konto"
                vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
                If ctl.Text.StartsWith("-") Then
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                vKontniPlanForm.PosiljalacVrijednost = ctl.Text
                If vKontniPlanForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = String.Empty
                    lbnKontoPar.Text = String.Empty
                    e.Cancel = True
                End If
                vKontniPlanForm.Close()
                vKontniPlanForm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPar.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Shares KontoOsnovicaValidacija with the cost lookup's LostFocus, which fills this box from
    ''' the cost type.
    ''' </summary>
    Private Sub txtKontoOsnovica_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoOsnovica.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If String.IsNullOrWhiteSpace(ctl.Text) Then
            lbnKontoOsnovica.Text = String.Empty
            Exit Sub
        End If
        If Not KontoOsnovicaValidacija(ctl) Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Same resolve-or-pick pattern as txtKontoPar_Validating, with the picker result routed to the
    ''' "KontoPDV" pair.
    ''' </summary>
    Private Sub txtKontoPDV_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoPDV.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If (ctl.Text <> "") Then
            cKonto = New classKonta(ctl.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPDV.Text = cKonto.NazivKonta
            Else
                Dim vKontniPlanForm As New KontniPlanForm()
                trenutniDelegatKonta = "KontoPDV"
                vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
                If ctl.Text.StartsWith("-") Then
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                vKontniPlanForm.PosiljalacVrijednost = ctl.Text
                If vKontniPlanForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = String.Empty
                    lbnKontoPDV.Text = String.Empty
                    e.Cancel = True
                End If
                vKontniPlanForm.Close()
                vKontniPlanForm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPDV.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' All pickers share KontoCallback, so this key must be set before each picker opens; it tells
    ''' the callback which code box and name label to fill.
    ''' </summary>
    Dim trenutniDelegatKonta As String = ""
    ''' <summary>
    ''' Set by the partner lookup or the partner picker. Only partnerKnjigaKUF is used, as the
    ''' default VAT book; the other two are stored and cleared but not read in this form.
    ''' </summary>
    Dim partnerKnjigaKIF As Int16 = 0
    Dim partnerKnjigaKUF As Int16 = 0
    Dim partnerPorukaUpozorenja As String = ""

    ''' <summary>
    ''' Resolves the supplier code to a partner, or opens the partner picker when it is unknown, and
    ''' returns False if the picker is cancelled. On success it fills empty supplier account, VAT
    ''' book and VAT account boxes with defaults. A picked partner has already gone through
    ''' PartnerPuniCallBack, which wrote txtDobavljac, so the partner is read again from that box.
    ''' </summary>
    Private Function DobavljacLostFocus(ByVal ctl As TextEdit) As Boolean
        Dim ret As Boolean = True
        cPartner = New classPartneri(ctl.Text) 'Provjerava da li postoji partner sa sifrom upisanom u txtPartner.text 
        If cPartner.Naziv <> String.Empty Then
            lbnDobavljac.Text = cPartner.Naziv
            partnerKnjigaKIF = cPartner.PDVKnjigaKIF
            partnerKnjigaKUF = cPartner.PDVKnjigaKUF
            partnerPorukaUpozorenja = cPartner.Upozorenje
        Else
            Dim vPartneriForm As New PartneriForm(1)
            If ctl.Text.StartsWith("-") Then
                vPartneriForm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            vPartneriForm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
            vPartneriForm.PosiljalacVrijednost = ctl.Text
            If vPartneriForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                cPartner.Dispose()
                cPartner = New classPartneri(txtDobavljac.Text)
            Else
                ctl.Text = String.Empty
                lbnDobavljac.Text = String.Empty
                ret = False
            End If
            vPartneriForm.Close()
            vPartneriForm.Dispose()
        End If
        'Dodaje defaultna konta u kalkulaciju
        If ret = True Then
            ' A partner counts as domestic when its country equals the company's country. For
            ' unbilled goods, the transitional account is used whatever the country. A supplier
            ' account typed earlier is never overwritten here.
            Dim isDomaci As Boolean
            If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                If String.IsNullOrEmpty(txtKontoPar.Text) Then
                    If isNefakturisanaRoba Then
                        txtKontoPar.Text = GetFirma.KontoDobavljacaPrelazni
                    Else
                        txtKontoPar.Text = GetFirma.KontoDobavljacBHPravno
                    End If
                End If
                isDomaci = True
            Else
                If String.IsNullOrEmpty(txtKontoPar.Text) Then
                    If isNefakturisanaRoba Then
                        txtKontoPar.Text = GetFirma.KontoDobavljacaPrelazni
                    Else
                        txtKontoPar.Text = GetFirma.KontoDobavljacSTPravno
                    End If
                End If
                isDomaci = False
            End If
            ' The partner's KUF book is used only when no VAT book has been chosen yet.
            If LookUpPDVKnjiga.EditValue Is Nothing Then LookUpPDVKnjiga.EditValue = partnerKnjigaKUF
            ' If no default account is configured, the supplier account stays empty, so the
            ' warning is shown and validation fails. Otherwise the account is resolved by calling
            ' its Validating handler directly, and the Cancel flag of that throwaway argument is
            ' ignored.
            If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                WarningMessage(LR(1445, -1))
                ret = False
            Else
                txtKontoPar_Validating(txtKontoPar, New System.ComponentModel.CancelEventArgs())
            End If
            ' A VAT account is proposed only when the box is empty. A customs cost type always
            ' asks for the non-domestic proposal; with no cost type selected, kart stays 1 and the
            ' partner's domestic flag decides.
            If String.IsNullOrEmpty(txtKontoPDV.Text) Then
                Dim value = LookUpZavisniTrosak.GetColumnValue("TRO_CARINA")
                Dim kart As Int16 = 1
                If value IsNot Nothing Then
                    kart = CType(value, Int16)
                End If
                If kart = 4 Then
                    txtKontoPDV.Text = classSklad.PrijedlogKontaPretporeza(SKLADISTE, False)
                Else
                    txtKontoPDV.Text = classSklad.PrijedlogKontaPretporeza(SKLADISTE, isDomaci)
                End If
                txtKontoPDV_Validating(txtKontoPDV, New System.ComponentModel.CancelEventArgs())
            End If
        End If
        cPartner.Dispose()
        Return ret
    End Function
    ''' <summary>
    ''' Called by the partner picker, from DobavljacLostFocus and from the supplier label click.
    ''' Unlike DobavljacLostFocus, it overwrites the supplier account, VAT book and VAT account
    ''' unconditionally, and chooses the supplier account from isDomaci alone. The filled accounts
    ''' are then resolved through their Validating handlers.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Int16, ByVal knjigaKIF As Int16, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        txtDobavljac.Text = PartnerSifra
        lbnDobavljac.Text = partnerNaziv
        partnerKnjigaKIF = knjigaKIF
        partnerKnjigaKUF = knjigaKUF
        partnerPorukaUpozorenja = porukaUpozorenja

        If isDomaci Then
            txtKontoPar.Text = GetFirma.KontoDobavljacBHPravno
        Else
            txtKontoPar.Text = GetFirma.KontoDobavljacSTPravno
        End If
        LookUpPDVKnjiga.EditValue = partnerKnjigaKUF
        If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
            WarningMessage(LR(1445, -1))
        Else
            txtKontoPar_Validating(txtKontoPar, New System.ComponentModel.CancelEventArgs())
        End If
        txtKontoPDV.Text = classSklad.PrijedlogKontaPretporeza(SKLADISTE, isDomaci)
        txtKontoPDV_Validating(txtKontoPDV, New System.ComponentModel.CancelEventArgs())
    End Sub
    ''' <summary>
    ''' Writes the picked account into the code box and name label named by trenutniDelegatKonta; an
    ''' unrecognised key changes nothing.
    ''' </summary>
    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        Select Case trenutniDelegatKonta
            Case "Konto"
                txtKontoPar.Text = konto
                lbnKontoPar.Text = naziv
            Case "KontoOsnovica"
                txtKontoOsnovica.Text = konto
                lbnKontoOsnovica.Text = naziv
            Case "KontoPDV"
                txtKontoPDV.Text = konto
                lbnKontoPDV.Text = naziv
            Case "KontoPar2"
                txtKontoPar2.Text = konto
                lbnKontoPar2.Text = naziv
            Case "KontoPDVKUF"
                txtKontoPDVKUF.Text = konto
                lbnKontoPDVKUF.Text = naziv
            Case "KontoCarinaKUF"
                txtKontoCarinaKUF.Text = konto
                lbnKontoCarinaKUF.Text = naziv
        End Select
    End Sub
    ''' <summary>
    ''' Runs every time the cost lookup loses focus, not only after a change. It replaces the base
    ''' account with the cost type's TRO_KONTOROBA and resolves it; the result of the resolution is
    ''' not used here.
    ''' </summary>
    Private Sub LookUpZavisniTrosak_LostFocus(sender As Object, e As EventArgs) Handles LookUpZavisniTrosak.LostFocus
        If LookUpZavisniTrosak.EditValue <> Nothing Then
            Dim kontoRoba As String = LookUpZavisniTrosak.GetColumnValue("TRO_KONTOROBA")
            txtKontoOsnovica.Text = kontoRoba
            KontoOsnovicaValidacija(txtKontoOsnovica)
        End If
    End Sub
    ''' <summary>
    ''' Returns False only when the picker is cancelled, after clearing the box and the name.
    ''' Callers that handle Validating turn that into e.Cancel.
    ''' </summary>
    Private Function KontoOsnovicaValidacija(ByVal ctl As TextEdit) As Boolean
        Dim retval As Boolean = True
        cKonto = New classKonta(ctl.Text)
        If cKonto.NazivKonta <> "" Then
            lbnKontoOsnovica.Text = cKonto.NazivKonta
        Else
            Dim vKontniPlanForm As New KontniPlanForm()
            trenutniDelegatKonta = "KontoOsnovica"
            vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
            If ctl.Text.StartsWith("-") Then
                vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            vKontniPlanForm.PosiljalacVrijednost = ctl.Text
            If vKontniPlanForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = String.Empty
                lbnKontoOsnovica.Text = String.Empty
                retval = False
            End If
            vKontniPlanForm.Close()
            vKontniPlanForm.Dispose()
        End If
        cKonto.Dispose()
        Return retval
    End Function
    ''' <summary>
    ''' These label clicks open a picker directly, with no search text. The dialog result is not
    ''' checked, so fields change only if the picker invokes the callback.
    ''' </summary>
    Private Sub lblDobavljac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDobavljac.Click
        Using vPartneriForm As New PartneriForm(1)
            vPartneriForm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
            vPartneriForm.StartPosition = FormStartPosition.WindowsDefaultLocation
            vPartneriForm.ShowDialog(Me)
            vPartneriForm.Close()
        End Using
    End Sub
    Private Sub lblKontoPar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKontoPar.Click
        Using vKontniPlanForm As New KontniPlanForm()
            trenutniDelegatKonta = "Konto"
            vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
            vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            vKontniPlanForm.PosiljalacVrijednost = ""
            vKontniPlanForm.ShowDialog(Me)
            vKontniPlanForm.Close()
        End Using
    End Sub
    Private Sub lblKontoOsnovica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKontoOsnovica.Click
        Using vKontniPlanForm As New KontniPlanForm()
            trenutniDelegatKonta = "KontoOsnovica"
            vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
            vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            vKontniPlanForm.PosiljalacVrijednost = ""
            vKontniPlanForm.ShowDialog(Me)
            vKontniPlanForm.Close()
        End Using
    End Sub
    Private Sub lblKontoPDV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKontoPDV.Click
        Using vKontniPlanForm As New KontniPlanForm()
            trenutniDelegatKonta = "KontoPDV"
            vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
            vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            vKontniPlanForm.PosiljalacVrijednost = ""
            vKontniPlanForm.ShowDialog(Me)
            vKontniPlanForm.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Opens the cost-type maintenance form. Its callback only reloads the cost lookup, so new or
    ''' changed cost types become selectable.
    ''' </summary>
    Private Sub lblTrosak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTrosak.Click
        Using vTroskoviForm As New TroskoviForm()
            vTroskoviForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            vTroskoviForm.SetGenericCallBack = AddressOf NoviTrosakCallBack
            vTroskoviForm.ShowDialog(Me)
            vTroskoviForm.Close()
        End Using
    End Sub
    Private Sub NoviTrosakCallBack(ByVal par1 As String, ByVal par2 As String, ByVal par3 As String, ByVal par4 As String)
        PopulateLookupZavisniTroskovi()
    End Sub
    ''' <summary>
    ''' A newly chosen customs cost gets the layout of the currently selected payer option.
    ''' </summary>
    Private Sub LookUpZavisniTrosak_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpZavisniTrosak.EditValueChanged
        ' A cost type with TRO_CARINA 4 takes the customs layout variant from the current radio
        ' selection; any other type, or none, gets the ordinary layout.
        If isLoading Then Exit Sub
        Dim value = LookUpZavisniTrosak.GetColumnValue("TRO_CARINA")
        If value Is Nothing Then
            PodesiLayoutZavisnih(1, 0)
        Else
            If CType(value, Int16) = 4 Then
                PodesiLayoutZavisnih(4, CShort(rgSpediterPlaca.SelectedIndex))
            Else
                PodesiLayoutZavisnih(1, 0)
            End If
        End If
    End Sub
    Private Sub rgSpediterPlaca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgSpediterPlaca.SelectedIndexChanged
        ' Ignored during Load, because UcitajTrosak restores the layout itself after setting the
        ' index.
        If isLoading Then Exit Sub

        ' A customs layout is always restored here. Focus goes to the first field the chosen
        ' variant requires: the VAT KUF account for the first option, the second supplier account
        ' for the second.
        If rgSpediterPlaca.SelectedIndex = 0 Then
            PodesiLayoutZavisnih(4, 0)
            txtKontoPDVKUF.Focus()
            txtKontoPDVKUF.SelectAll()
        Else
            PodesiLayoutZavisnih(4, 1)
            txtKontoPar2.Focus()
            txtKontoPar2.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Same resolve-or-pick pattern as txtKontoPar_Validating, with the picker result routed to the
    ''' "KontoCarinaKUF" pair.
    ''' </summary>
    Private Sub txtKontoCarinaKUF_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoCarinaKUF.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If (ctl.Text <> "") Then
            cKonto = New classKonta(ctl.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoCarinaKUF.Text = cKonto.NazivKonta
            Else
                Dim vKontniPlanForm As New KontniPlanForm()
                trenutniDelegatKonta = "KontoCarinaKUF"
                vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
                If ctl.Text.StartsWith("-") Then
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                vKontniPlanForm.PosiljalacVrijednost = ctl.Text
                If vKontniPlanForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = String.Empty
                    lbnKontoCarinaKUF.Text = String.Empty
                    e.Cancel = True
                End If
                vKontniPlanForm.Close()
                vKontniPlanForm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoCarinaKUF.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Same resolve-or-pick pattern, with the picker result routed to the "KontoPDVKUF" pair.
    ''' </summary>
    Private Sub txtKontoPDVKUF_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoPDVKUF.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If (ctl.Text <> "") Then
            cKonto = New classKonta(ctl.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPDVKUF.Text = cKonto.NazivKonta
            Else
                Dim vKontniPlanForm As New KontniPlanForm()
                trenutniDelegatKonta = "KontoPDVKUF"
                vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
                If ctl.Text.StartsWith("-") Then
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                vKontniPlanForm.PosiljalacVrijednost = ctl.Text
                If vKontniPlanForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = String.Empty
                    lbnKontoPDVKUF.Text = String.Empty
                    e.Cancel = True
                End If
                vKontniPlanForm.Close()
                vKontniPlanForm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPDVKUF.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Same resolve-or-pick pattern, with the picker result routed to the "KontoPar2" pair, which
    ''' is used for the second payer option.
    ''' </summary>
    Private Sub txtKontoPar2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoPar2.Validating
        Dim ctl As TextEdit = DirectCast(sender, TextEdit)
        If (ctl.Text <> "") Then
            cKonto = New classKonta(ctl.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPar2.Text = cKonto.NazivKonta
            Else
                Dim vKontniPlanForm As New KontniPlanForm()
                trenutniDelegatKonta = "KontoPar2"
                vKontniPlanForm.SetKontaCallBack = AddressOf KontoCallback
                If ctl.Text.StartsWith("-") Then
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    vKontniPlanForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                vKontniPlanForm.PosiljalacVrijednost = ctl.Text
                If vKontniPlanForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = String.Empty
                    lbnKontoPar2.Text = String.Empty
                    e.Cancel = True
                End If
                vKontniPlanForm.Close()
                vKontniPlanForm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPar2.Text = String.Empty
        End If
    End Sub
    Private Sub ceIznos_LostFocus(sender As Object, e As EventArgs) Handles ceIznos.LostFocus
        ' For unbilled goods the VAT row is hidden. Each time the total box loses focus, the base
        ' is set equal to the total, replacing any base typed earlier.
        If isNefakturisanaRoba Then
            ceOsnovica.EditValue = ceIznos.EditValue
        End If
    End Sub
End Class
