' Members of NarudzbeDobavForm that its other pieces use but none declares.

Partial Public Class NarudzbeDobavForm

    ''' <summary>
    ''' True moves the line grid into the line panel, so the lines stay visible while one is
    ''' edited; False moves it back under the headers. The focused line stays focused.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim aktivniRed As Integer = GVSta.FocusedRowHandle
        If aktivniRed < 0 Then
            aktivniRed = 0
        End If

        If Ulaz = True Then
            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
        End If
        GCSta.Anchor = AnchorStyles.None
        GCSta.Dock = DockStyle.Fill
        GVSta.SelectRow(aktivniRed)
        GVSta.FocusedRowHandle = aktivniRed
    End Sub

    ''' <summary>Shows the item's bar codes (ART_BARKOD, ART_BARKODOPIS) from the bar-code cache in GCBar.</summary>
    Private Sub PrikaziBarkodoveArtikla(ByVal Sifra As String)
        GCBar.DataSource = Nothing
        If classArtikal.cacheArtikalBarkodovi Is Nothing OrElse classArtikal.cacheArtikalBarkodovi.Rows.Count = 0 Then Exit Sub
        Dim redovi = From bar In classArtikal.cacheArtikalBarkodovi
                     Where CStr(bar("ART_SIFRA")) = Sifra
                     Select bar
        If redovi.Any() Then
            GCBar.DataSource = redovi.CopyToDataTable()
        End If
    End Sub

    ''' <summary>The combos Load fills: the delivery statuses, the header's warehouses (of the page's kind) and currencies.</summary>
    Private Sub PopulateComboBoxova()
        PopulateCboStatusIsporuke()
        LookUpSkladista.Properties.DataSource = classSklad.PopulateLookupSklad(_vrstaSkladista, -1)
        LookUpSkladista.Properties.ValueMember = "SKL_ID"
        LookUpSkladista.Properties.DisplayMember = "SKL_NAZIV"
        LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta
        LookUpValuta.Properties.ValueMember = "VALUTA"
        LookUpValuta.Properties.DisplayMember = "DISPLAY"
    End Sub

    ''' <summary>
    ''' Writes the header editors into clZag (the inverse of LoadZaglavlje) and saves it on a
    ''' background thread (classRMSnimiZagAsync, which answers in SnimiZagEnd); the grid shows the
    ''' header at once under the temporary zagid. The number, date and supplier are required.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim sGreska As String = String.Empty
        Dim ctlGreska As Control = Nothing
        For Each par As KeyValuePair(Of Control, DevExpress.XtraEditors.LabelControl) In {
                New KeyValuePair(Of Control, DevExpress.XtraEditors.LabelControl)(txtBroj, lblBroj),
                New KeyValuePair(Of Control, DevExpress.XtraEditors.LabelControl)(deDatum, lblDatum),
                New KeyValuePair(Of Control, DevExpress.XtraEditors.LabelControl)(txtDobavljac, lblDobavljac)}
            If String.IsNullOrWhiteSpace(par.Key.Text) Then
                If ctlGreska Is Nothing Then
                    sGreska = LR(176) & vbNewLine
                    ctlGreska = par.Key
                End If
                sGreska &= " - " & par.Value.Text & vbNewLine
            End If
        Next
        If ctlGreska IsNot Nothing Then
            WarningMessage(sGreska & vbNewLine & LR(352))
            ctlGreska.Focus()
            Return False
        End If

        With clZag
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = NullToNula(LookUpSkladista.EditValue)
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = _vrstaDokumenta
            .P11_RMZ_OTAC_ID = If(isNew, 0, CInt(NullToNula(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))))
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P13_RMZ_PARTNER = txtDobavljac.Text
            .P17_RMZ_DPO = deDatum.EditValue
            .P24_RMZ_DOKPRATECI = txtOrderNo.Text
            .P25_RMZ_DATDOKPRATECI = If(deOrderDate.EditValue Is Nothing, Date.MinValue, deOrderDate.EditValue)
            .P36_RMZ_REAL_UGOVORID = CInt(NullToNula(GLETenderi.EditValue))
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = LookUpValuta.EditValue
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P43_RMZ_ISPORUKA_STATUS = cboStatusIsporuke.SelectedIndex
            .P48_RMZ_NARUDZBA = txtVezaNarKupca.Text
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F13_PARTNERNAZIV = lbnDobavljac.Text
        End With

        Dim snimi As New classRMSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower, "", "")
        snimi.iTip = 0
        snimi.oldID = zagid
        SnimiZagThread = PokreniUPozadini(AddressOf snimi.SnimiZag, "SnimiRMZag")

        If isNew Then
            isLoading = True
            dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
            isLoading = False
            GCZag.RefreshDataSource()
            myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
            GVZag.FocusedRowHandle = myFazRowIndex
        Else
            clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
        End If
        ' As the calculation's save: the chosen contract's lines price the lines entered next.
        If gOnlineOffLine = OnlineOffLine.OnLine AndAlso CInt(NullToNula(GLETenderi.EditValue)) <> 0 Then NapuniUgovorneStavke(CInt(GLETenderi.EditValue))
        Return True
    End Function

    ''' <summary>The answer of classRMSnimiZagAsync for a header saved by SnimiZaglavlje.</summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        If ZavrsiSnimanjeReda(GVZag, colRMZ_ID, OldID, newID, sMessage) Then btnNovaStavka.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the line editors into clSta (the inverse of LoadStavku: ordered quantity in
    ''' POS_UDIOZAVODA, confirmed in IZLAZ, claimed in ZAVISNI_NIV, currency price in FC) and saves
    ''' it on a background thread (classRMSnimiStaAsync, which answers in SnimiStaEnd). The caller
    ''' puts the line in the grid. An item and a quantity are required.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        If String.IsNullOrWhiteSpace(txtSifra.Text) OrElse String.IsNullOrEmpty(lbnSifra.Text) Then
            WarningMessage(LR(176) & vbNewLine & " - " & lblSifra.Text & vbNewLine & vbNewLine & LR(352))
            txtSifra.Focus()
            Return False
        End If
        If CDec(ceKolicina.EditValue) = 0D Then
            WarningMessage(LR(176) & vbNewLine & " - " & lblKolicina.Text & vbNewLine & vbNewLine & LR(352))
            ceKolicina.Focus()
            Return False
        End If

        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P03_RMS_SIFRA = txtSifra.Text
            .P05_RMS_IZLAZ = cePotvrdjeno.EditValue
            .P06_RMS_UNESENIBARKOD = myUneseniBarkod
            .P07_RMS_FC = ceCijenaValuta.EditValue
            .P08_RMS_ZAVISNI_NIV = ceReklamirano.EditValue
            .P09_RMS_NC = ceCijenaKM.EditValue
            .P10_RMS_MARZA = _Marza
            .P33_RMS_DODATNIOPIS = txtDodatniOpis.Text
            .P35_RMS_POS_UDIOZAVODA = ceKolicina.EditValue
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
        End With

        Dim snimi As New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)
        snimi.iTip = 0
        snimi.oldID = staid
        SnimiStaThread = PokreniUPozadini(AddressOf snimi.SnimiSta, "SnimiRMSta")
        Return True
    End Function

    ''' <summary>The answer of classRMSnimiStaAsync for a line saved by SnimiStavku.</summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ZavrsiSnimanjeReda(GVSta, colRMS_ID, OldID, newID, sMessage)
    End Sub

    ''' <summary>
    ''' Deletes the focused order after confirmation (number and date shown), through
    ''' classRMZag.Delete as the customer orders do, and takes it off the grid.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 OrElse GVZag.FocusedRowHandle < 0 Then Exit Sub
        If Not PotvrdiBrisanje(GVZag.GetFocusedRowCellValue(colRMZ_DOK) & " - " & GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)) Then Exit Sub

        classRMZag.Delete(CStr(GVZag.GetFocusedRowCellValue(colRMZ_ID)), NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_DDC)) <> String.Empty, CShort(_vrstaDokumenta))
        GVZag.DeleteRow(GVZag.FocusedRowHandle)
        If GVZag.RowCount = 0 Then GCSta.DataSource = Nothing
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Deletes the focused line of the order after confirmation (item code and name shown),
    ''' through classRMSta.Delete as the customer orders do, and takes it off the grid.
    ''' </summary>
    Private Sub BrisiStavku()
        If myPRIKAZ = 1 OrElse GVZag.FocusedRowHandle < 0 OrElse GVSta.FocusedRowHandle < 0 Then Exit Sub
        If Not PotvrdiBrisanje(GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)) Then Exit Sub

        classRMSta.Delete(CStr(GVSta.GetFocusedRowCellValue(colRMS_ID)), 0)
        GVSta.DeleteRow(GVSta.FocusedRowHandle)
        ButtonsEnabled()
    End Sub

    ''' <summary>The right to delete (at least 2) and the user's yes to deleting what opis names.</summary>
    Private Function PotvrdiBrisanje(ByVal opis As String) As Boolean
        If trenutnoPravo < PravaKorisnika.Novi Then
            WarningMessage(LR(2181, -1))
            Return False
        End If
        ShowYesNo(LR(2362, -1), opis, LR(21, -1), False)
        Return gYesNo <> ENUM_YES_NO.NO
    End Function

#Region "Handlers"
    ''' <summary>The supplier chosen from the partner list.</summary>
    Private Sub lblDobavljac_Click(sender As Object, e As EventArgs) Handles lblDobavljac.Click
        Using fPar As New PartneriForm(1)
            fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf DobavljacCallback)
            fPar.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The suppliers' price list narrowed to the chosen supplier ("%", all of them, when none is chosen).</summary>
    Private Sub txtDobavljac_Validated(sender As Object, e As EventArgs) Handles txtDobavljac.Validated
        PopulateGridCjenovnikaDobavljaca(If(txtDobavljac.Text = "", "%", txtDobavljac.Text))
    End Sub

    ''' <summary>
    ''' Looks the code up in the warehouse's price list and shows the article's name; an unknown code
    ''' opens the price list at it, and cancelling there keeps focus here.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        If txtSifra.Text = "" OrElse txtSifra.Text = myOldSifra Then Exit Sub
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, _Konto, True)
        If Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
            Exit Sub
        End If
        Using mCjen As New CjenovnikForm With {.FilterSkladista = _Konto, .PosiljalacVrijednost = txtSifra.Text}
            mCjen.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
            If mCjen.ShowDialog(Me) <> DialogResult.OK Then
                txtSifra.Text = String.Empty
                lbnSifra.Text = String.Empty
                e.Cancel = True
            End If
        End Using
    End Sub

    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Short, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lbnSifra.Text = NazivZaLablu
    End Sub

    ''' <summary>A new line, or a changed code, takes the article's prices.</summary>
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
        If txtSifra.Text <> "" Then PostaviStvariZaArtikal(txtSifra.Text, isNew OrElse txtSifra.Text <> myOldSifra)
    End Sub
    ''' <summary>The notes list, whole, as the other documents open it; the chosen note is added to the order's note on a line of its own.</summary>
    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        DelegatNapomene = "Napomena"
        Using f As New NapomeneForm With {.VrstaPoziva = VrstaPozivaEnum.Sifra}
            f.SetNapomeneCallBack = New SetNapomeneDelegat(Sub(n As String) txtNapomena.Text = If(String.IsNullOrWhiteSpace(txtNapomena.Text), n, txtNapomena.Text & ControlChars.NewLine & n))
            f.ShowDialog(Me)
        End Using
    End Sub
#End Region

End Class
