' Validates and saves the header of a stock-receipt calculation entered on this form, then keeps
' the header grid in step with the save. SnimiZaglavlje checks rights and required fields, builds
' a warning listing the problems, and asks clZag whether a matching calculation already exists. It
' then fills defaults and copies the form values into clZag. The save runs on a background thread
' when online, or into the offline cache followed by XML_Sync when offline. SnimiZagEnd takes an
' old ID, a new ID and a message: it either removes the temporary grid row and reports the error,
' or swaps in the new ID and loads that header's dependent costs.
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraEditors
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.Utils

Imports System.Threading

Imports DevExpress.XtraPrinting

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function SnimiZaglavlje() As Boolean
        Dim lResult As Boolean
        ' Any right below Dodavanje blocks the save, for both new and existing headers; only the
        ' warning text differs between the two cases.
        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            If isNew Then
                WarningMessage(LR(2179))
            Else
                WarningMessage(LR(2169))
            End If
            Return False
        End If
        lResult = True
        Dim sErrorMsg As String
        sErrorMsg = ""
        Dim controlToFocus As Windows.Forms.Control = Nothing
        Dim sb As New System.Text.StringBuilder
        ' Required-field pass: the LR(176) line is written once, before the first missing field,
        ' and each missing field adds a " - label" line. For example, with txtBroj and deDatum
        ' both empty, the message is LR(176), " - " & lblBroj.Text, " - " & lblDatum.Text, and
        ' focus goes to txtBroj.
        If String.IsNullOrWhiteSpace(txtBroj.Text) Then
            sb.AppendLine(LR(176))
            sb.AppendLine(" - " & lblBroj.Text)
            controlToFocus = txtBroj
        End If
        If deDatum.Text = "" Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                controlToFocus = deDatum
            End If
            sb.AppendLine(" - " & lblDatum.Text)
        End If
        If String.IsNullOrWhiteSpace(txtDobavljac.Text) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                controlToFocus = txtDobavljac
            End If
            sb.AppendLine(" - " & lblDobavljac.Text)
        End If
        If String.IsNullOrEmpty(txtFakturaDobav.Text) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                controlToFocus = txtFakturaDobav
            End If
            sb.AppendLine(" - " & lblFakturaDobav.Text)
        End If
        If deDatumFaktura.Text = "" Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                controlToFocus = deDatumFaktura
            End If
            sb.AppendLine(" - " & lblDatumFaktura.Text)
        End If
        If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                controlToFocus = txtKontoPar
            End If
            sb.AppendLine(" - " & lblKontoPar.Text)
        End If
        If String.IsNullOrEmpty(ceNetoFaktVrijednostEUR.EditValue) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
            End If
            sb.AppendLine(" - " & lblNetoFaktVrijednostEUR.Text)
            If controlToFocus Is Nothing Then
                controlToFocus = ceNetoFaktVrijednostEUR
            End If
        End If
        ' The input-VAT account is required only when the entry type is not index 2; the matching
        ' unresolved-code check further down uses the same condition.
        If rgVrstaUnosa.SelectedIndex <> 2 Then
            If String.IsNullOrEmpty(txtKontoUlazniPDV.Text) Then
                If sb.Length = 0 Then
                    sb.AppendLine(LR(176))
                End If
                sb.AppendLine(" - " & lblKontoUlazniPDV.Text)
                If controlToFocus Is Nothing Then
                    controlToFocus = txtKontoUlazniPDV
                End If
            End If
        End If
        ' Closes the first group and clears the builder, so the Length = 0 tests below start a
        ' second group with its own LR(177) line.
        If sb.Length > 0 Then sErrorMsg = sb.ToString()
        sb.Clear()

        ' Second pass: a code was typed but its lookup label stayed blank, which counts as a code
        ' that did not resolve. An empty code is not flagged here; for txtObrJed it is filled with
        ' a default after validation.
        If (String.IsNullOrWhiteSpace(lbnDobavljac.Text) And Not String.IsNullOrWhiteSpace(txtDobavljac.Text)) Then
            sb.AppendLine(LR(177))
            sb.AppendLine(" - " & lblDobavljac.Text)
            If controlToFocus Is Nothing Then
                controlToFocus = txtDobavljac
            End If
        End If
        If (String.IsNullOrWhiteSpace(lbnKontoPar.Text) And Not String.IsNullOrWhiteSpace(txtKontoPar.Text)) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(177))
            End If
            sb.AppendLine(" - " & lblKontoPar.Text)
            If controlToFocus Is Nothing Then
                controlToFocus = txtKontoPar
            End If
        End If
        If rgVrstaUnosa.SelectedIndex <> 2 Then
            If String.IsNullOrEmpty(lbnKontoUlazniPDV.Text) And Not String.IsNullOrEmpty(txtKontoUlazniPDV.Text) Then
                If sb.Length = 0 Then
                    sb.AppendLine(LR(177))
                End If
                sb.AppendLine(" - " & lblKontoUlazniPDV.Text)
                If controlToFocus Is Nothing Then
                    controlToFocus = txtKontoUlazniPDV
                End If
            End If
        End If
        If (String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text)) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(177))
            End If
            sb.AppendLine(" - " & lblObrJed.Text)
            If controlToFocus Is Nothing Then
                controlToFocus = txtObrJed
            End If
        End If
        ' A zero net invoice value also lands in the second group, so the field can be listed both
        ' as missing and as invalid.
        If ceNetoFaktVrijednostEUR.EditValue = 0D Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(177))
            End If
            sb.AppendLine(" - " & lblNetoFaktVrijednostEUR.Text)
            If controlToFocus Is Nothing Then
                controlToFocus = ceNetoFaktVrijednostEUR
            End If
        End If
        If sb.Length > 0 Then sErrorMsg = sErrorMsg & sb.ToString()
        sb.Clear()

        ' A store key below 1 replaces everything gathered so far, so only LR(3174) is shown in
        ' that case.
        If _Konto < 1 Then
            sErrorMsg = LR(3174)
        End If
        If Not String.IsNullOrWhiteSpace(sErrorMsg) Then
            ' Only the first field that failed gets focus, because every later check assigns
            ' controlToFocus only while it is still Nothing.
            sErrorMsg = sErrorMsg & vbNewLine
            WarningMessage(sErrorMsg & LR(352))
            If Not controlToFocus Is Nothing Then controlToFocus.Focus()
            Return False
        End If

        'provjera koja se uradi provjerom baze
        '----------------------------------------
        Dim KalExist As Short = 0
        ' Database check keyed by store, header ID, supplier invoice, supplier, year of the
        ' document date, document type and number. A negative result sends focus to the document
        ' number and a positive one to the supplier invoice.
        KalExist = clZag.DaLiKalkulacijaOveFaktureVecPostoji(_Konto, zagid, txtFakturaDobav.Text, txtDobavljac.Text, Year(deDatum.EditValue), vrstaDokumenta, txtBroj.Text)
        If KalExist < 0 Then
            WarningMessage(LR(1248))
            txtBroj.Focus()
            Return False
        ElseIf KalExist > 0 Then
            WarningMessage(LR(2317))
            txtFakturaDobav.Focus()
            Return False
        End If

        ' When no currency is chosen, the company's domestic currency is used.
        If LookUpValuta.EditValue = Nothing Then LookUpValuta.EditValue = GetFirma.DomVal

        'Obrazac jedinica mjere ...
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            ' Fallback chain for the unit form: first the store's own value from classSklad, then
            ' GetObrJedPrvuNasilno, which is given the lookup label.
            Dim cl As New classSklad(_Konto)
            txtObrJed.Text = cl.SKH_ObrJedID
            cl.Dispose()
        End If
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        'DPO ...
        If deDPO.EditValue = Nothing Then
            ' An empty DPO date takes the document date.
            deDPO.EditValue = deDatum.EditValue
        End If

        If String.IsNullOrWhiteSpace(txtFakturaDobav.Text) Then
            txtFakturaDobav.Text = txtBroj.Text
        End If

        If deDatumFaktura.EditValue Is Nothing Then
            deDatumFaktura.EditValue = deDatum.EditValue
        End If

        ' The wait cursor is reset after the save has been started, not when the background thread
        ' finishes.
        Cursor.Current = Cursors.WaitCursor
        'Setiranje buseva, prije update-a...
        'Izracunavanje popusta iznosa dok se ne implementira preko GUI-a. Potrebno za obracun trosaka..
        Dim pomString As String
        pomString = String.Empty
        Dim pomDecimal As Decimal
        pomDecimal = 0
        ' The dependent-cost row count is read once and reused to decide on the loops and on
        ' whether those rows go to the save.
        Dim iBrojStavkiZavisni As Integer = GVZavTroskovi.RowCount
        With clZag
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = Me.vrstaDokumenta
            .P10_RMZ_PodVD = rgVrstaUnosa.EditValue
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P13_RMZ_PARTNER = txtDobavljac.Text  'sifraPartnera
            .P14_RMZ_KONTOPAR = txtKontoPar.Text
            .P15_RMZ_PRIMALAC = txtKontoUlazniPDV.Text
            .P17_RMZ_DPO = deDPO.EditValue
            .P18_RMZ_PDVOSNOVICA = 0
            .P19_RMZ_STATVRIJEDNOST = ceZapreminaUkupno.EditValue
            ' Entry type index 2 takes amounts and currency from the invoice fields, and before
            ' year 2021 it uses a fixed VAT book. All other types use the VAT fields and the
            ' domestic currency.
            If rgVrstaUnosa.SelectedIndex = 2 Then
                'UF
                .P20_RMZ_PDVDA = 0
                .P21_RMZ_PDVNE = 0
                If Year(deDatum.EditValue) > 2020 Then
                    .P23_RMZ_PDVKNJIGA = partnerKnjigaKUF
                Else
                    .P23_RMZ_PDVKNJIGA = 2009
                End If
                .P38_RMZ_FAKIZNOS = ceNetoFaktVrijednost.EditValue
                .P39_RMZ_FAKPOPUST = ceNetoFaktVrijednostEUR.EditValue
                .P40_RMZ_VALUTA = LookUpValuta.EditValue
                ' pomDecimal sums the invoice amount and each dependent-cost row's amount minus
                ' its VAT. Example: 1000 with rows 100/17 and 50/0 gives 1000 + 83 + 50 = 1133.
                pomDecimal = .P38_RMZ_FAKIZNOS
                If iBrojStavkiZavisni > 0 Then
                    For i As Integer = 0 To GVZavTroskovi.RowCount - 1
                        pomDecimal = pomDecimal + GVZavTroskovi.GetRowCellValue(i, colKZ_IZNOS) - GVZavTroskovi.GetRowCellValue(i, colKZ_PDV)
                    Next
                End If
            Else ' ostali
                .P20_RMZ_PDVDA = cePDVDA.EditValue
                .P21_RMZ_PDVNE = cePDVNE.EditValue
                .P23_RMZ_PDVKNJIGA = partnerKnjigaKUF
                .P38_RMZ_FAKIZNOS = ceNetoFaktVrijednostEUR.EditValue
                .P39_RMZ_FAKPOPUST = ceNetoFaktVrijednostEUR.EditValue
                .P40_RMZ_VALUTA = GetFirma.DomVal
                If rgVrstaUnosa.SelectedIndex = 0 Then
                    ' Type index 0 takes out only the header VAT: 1170 − 170 = 1000. Type index 1
                    ' also adds the net dependent costs, as in the index 2 branch.
                    pomDecimal = .P38_RMZ_FAKIZNOS - .P20_RMZ_PDVDA
                Else
                    pomDecimal = .P38_RMZ_FAKIZNOS - .P20_RMZ_PDVDA
                    If iBrojStavkiZavisni > 0 Then
                        For i As Integer = 0 To GVZavTroskovi.RowCount - 1
                            pomDecimal = pomDecimal + GVZavTroskovi.GetRowCellValue(i, colKZ_IZNOS) - GVZavTroskovi.GetRowCellValue(i, colKZ_PDV)
                        Next
                    End If
                End If
            End If
            .P22_RMZ_ZAVPOSTO = ceMasaUkupno.EditValue

            .P24_RMZ_DOKPRATECI = txtFakturaDobav.Text
            .P25_RMZ_DATDOKPRATECI = deDatumFaktura.EditValue
            .P32_RMZ_POS_IZNOSSABODOVA = pomDecimal
            .P36_RMZ_REAL_UGOVORID = GLETenderi.EditValue 'O je besmislen kriterijum. Radi se o ugovoru a ne tenderu.
            .P37_RMZ_KNJIZENO = False
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P42_RMZ_ISPORUKA_NACIN = BooleanUBit(chkNefakturisanaRoba.Checked)
            ' The delivery status is read from the row focused in the header grid, so the same
            ' status applies to the whole document.
            .P43_RMZ_ISPORUKA_STATUS = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_STATUS) 'ZA SADA SE SNIMA NA OSNOVU ZADNJEG ODABRANOG STATUSA - JER SE NEMOGU PRIKAZAT RAZLICITI STATUSI NA STAVKAMA, ALI ZA SADA SE ISPORUKA RADI CIJELOG DOK
            .P46_RMZ_TKM = txtTKM.Text
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Date.MinValue
            ' Display names are copied into clZag together with the codes, so the grid row built
            ' from clZag shows text without another lookup.
            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F13_PARTNERNAZIV = lbnDobavljac.Text
            .F14_KONTOPARNAZIV = lbnKontoPar.Text
        End With
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Online save: the work object gets the form, the new/edit flag and clZag, plus the
            ' current zagid as oldID. The grid row added below still carries that ID until
            ' SnimiZagEnd finds it by OldID and replaces or removes it.
            Dim td As New classRMSnimiZagAsync(Me, isNew, clZag, Name.ToLower, "", "")
            td.iTip = 2
            If iBrojStavkiZavisni > 0 Then
                td.pomocniDT = GCZavTroskovi.DataSource
            Else
                td.pomocniDT = Nothing
            End If
            td.oldID = zagid
            SnimiZagThread = New Thread(AddressOf td.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        Else
            If isNew Then
                ' Offline save writes straight into the cached table. Rows.Find needs that table
                ' to have zagid as primary key. Dependent costs are stored next, then
                ' XML_Sync("RM") runs.
                classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(clZag.DodajDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow))
            Else
                clZag.IzmjeniDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Find(zagid))
            End If
            If iBrojStavkiZavisni > 0 Then
                Call classRMOffLine.DodajZavisneOffline(zagid, isNew, GCZavTroskovi.DataSource.ToTable)
            End If
            XML_Sync("RM")
        End If
        Cursor.Current = Cursors.Default
        ' lResult is still True at this point, so the grid is updated right away; the online
        ' outcome arrives later through SnimiZagEnd.
        If lResult Then
            If isNew Then
                ' isLoading is true only while the new row is added and is cleared right after.
                isLoading = True
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
                isLoading = False
                Me.GCZag.RefreshDataSource()
                ' myFazRowIndex is shared state: the edit branch below writes into the row it
                ' points to, so it must still match the header being edited.
                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
                GVZag.FocusedRowHandle = myFazRowIndex
            Else
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                If Not GLETenderi.EditValue Is Nothing Then
                    If GLETenderi.EditValue <> 0 Then
                        ' Contract items are reloaded only online and only when a non-zero
                        ' contract is selected.
                        NapuniUgovorneStavke(GLETenderi.EditValue)
                    End If
                End If
            End If
        End If
        clZag.Dispose()
        Return lResult
    End Function

    ''' <summary>
    ''' Works from whichever grid row still holds OldID, the ID the row was given before the save.
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim lokacija As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ' LocateByValue returns Integer.MinValue when nothing matches, so both tests guard the
            ' row handle before it is used.
            If lokacija <> Integer.MinValue Then
                If lokacija >= 0 Then GVZag.DeleteRow(lokacija)
            End If
            ' A numeric message is passed to LR as a key; any other text is shown with a
            ' "CallBack: " prefix.
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If lokacija <> Integer.MinValue Then
                If lokacija >= 0 Then
                    ' On success the grid row takes the new ID. Dependent costs are loaded with
                    ' that ID, and adding items is enabled only from this point.
                    GVZag.SetRowCellValue(lokacija, colRMZ_ID, newID)
                    LoadZavisnihTroskovaStavkaAsync(newID)
                    btnNovaStavka.Enabled = True
                End If
            End If
        End If
    End Sub

End Class
