' Saves the header and the items of the document shown on this form, and also routes several
' toolbar buttons to other routines. SnimiZaglavlje and SnimiStavku check the input, fill clZag or
' clSta and, when online, start a background thread that saves the data, while the grid is updated
' right away. The thread reports back through SnimiZagEnd or SnimiStaEnd, which find the grid row
' by its old ID and either store the new IDs or remove the row and show the error. Offline, only
' item saves work, and they go into the classRMOffLine.cachoRM cache followed by XML_Sync; a
' header save is refused. ClearZaglavlje resets the header editors before a new header is entered.
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnKontrolaCijena_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKontrolaCijena.ItemClick
        Call KontrolaCijenaIzvjestaj()
    End Sub

    Private Sub btnServisiMobilniCitaci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisiMobilniCitaci.ItemClick
        ' Nothing happens unless a real header row has focus; the invalid handle and the
        ' auto-filter row both mean there is no document to send the readers' data to.
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        Using f As New RMCitaciForm("", "Prijenosnice")
            ' The dialog hands its collected rows back through MobilniCitaciCallBack; myNoviDok =
            ' False marks that the rows belong to the existing focused document.
            f.SetCitaciCallBack = New SetCitaciDelegat(AddressOf MobilniCitaciCallBack)
            f.myNoviDok = False
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Every value sent to the service is read from the focused header row, so focus must not move
    ''' while the dialog is open. The service's non-empty reply is shown in a notepad, and the item
    ''' grid is then reloaded for the same header and parent IDs.
    ''' </summary>
    Private Sub MobilniCitaciCallBack(Model As Int16, DTStavke As DataTable, noviDok As Boolean)
        Dim Msg As String = ""
        SetHourGlass(True)
        ' This is the type of the second warehouse (RMZ_SKLADISTE2), looked up in the cached
        ' warehouse table by its key; the type of the current warehouse is passed separately as
        ' _vrstaSkladista.
        Dim iVrsta As Int16 = CType(classSklad.cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA"), Int16)
        Msg = classServisiRM.MobilniCitaci_Prijenosnica(CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer), CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer), _Konto, _vrstaSkladista, CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), Integer), iVrsta, DTStavke, noviDok)
        If Not String.IsNullOrEmpty(Msg) Then
            MyNotePad(modPomocneFunkcije.ParsirajCloudOdgovor(Msg))
        End If
        PopulateGridStavke(CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer), CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer))
        SetHourGlass(False)
    End Sub

    Private Sub btnServisPoRadnimNalozima_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPoRadnimNalozima.ItemClick
        Call Servis_PrijenosnicaOdRadnihNaloga()
    End Sub

    Private Sub btnKnjizi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKnjizi.Click
        Call Knjizi()
    End Sub

    Private Sub btnSnimiZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiZag.Click
        ' Success here only means the save started or finished on the form side. For a new header,
        ' OsvjeziToDo runs asynchronously and the item table is emptied, because a new header has
        ' no items yet.
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            If isNew Then
                Dim myToDoDelegat As New ToDoDelegat(AddressOf OsvjeziToDo)
                myToDoDelegat.BeginInvoke(Nothing, Nothing)
                Call ButtonsEnabled()
                dtSta?.Rows.Clear() 'clear all old values
            End If
            Call LockBasicWindow(0)
            If isNew Then
                ' Focus moves to the new-item button so that items can be entered right after a
                ' new header.
                SCC.Focus()
                btnNovaStavka.Focus()
            End If
        End If
    End Sub

    Private Sub btnOtkaziZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkaziZag.Click
        ' The header object is discarded without saving.
        clZag.Dispose()
        Call LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNoviZavisni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoviZavisni.Click
        NoviZavisniTrosak()
    End Sub

    ''' <summary>
    ''' Returns False on any check that fails, and also offline. Online it returns True as soon as
    ''' the save thread has started and the grid row has been written; the server result comes later
    ''' through SnimiZagEnd.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim IspravanPodatak As Boolean = True
        Dim porukaUpozorenja As String = ""
        Dim lokacijaNaFormi As Control = Nothing
        Dim OBR_JED As String
        Dim OBR_JED_NAZIV As String
        Dim OBR_JED_CIJENA As String

        ' The first missing field adds the LR(176) heading and becomes the focus target, and later
        ' ones only add a line. For example, with both the number and the date empty the text is
        ' the heading, " - " plus the number label, then " - " plus the date label, and focus goes
        ' to txtBroj.
        If txtBroj.Text = "" Then
            porukaUpozorenja = LR(176) & vbCrLf
            porukaUpozorenja += " - " & lblBroj.Text & vbCrLf
            lokacijaNaFormi = txtBroj
        End If
        If deDatum.Text = "" Then
            If porukaUpozorenja = "" Then
                porukaUpozorenja = LR(176) & vbCrLf
                lokacijaNaFormi = deDatum
            End If
            porukaUpozorenja += " - " & lblDatum.Text & vbCrLf
        End If
        If cboKonto2.EditValue Is Nothing Then
            If porukaUpozorenja = "" Then
                porukaUpozorenja = LR(176) & vbCrLf
                lokacijaNaFormi = cboKonto2
            End If
            porukaUpozorenja += " - " & lblKonto2.Text & vbCrLf
        End If
        ' A source warehouse below 1 replaces the whole collected text with LR(3174), so in that
        ' case the missing-field lines are not shown.
        If _Konto < 1 Then
            porukaUpozorenja = LR(3174)
        End If
        If porukaUpozorenja <> "" Then
            Call WarningMessage(porukaUpozorenja & vbCrLf & LR(352))
            lokacijaNaFormi?.Focus()
            Return False
        End If

        ' The duplicate number check is scoped by the source warehouse, the year of the document
        ' date (converted to Short), the document type and zagid.
        If clZag.DaLiFakturaSaOvimBrojemVecPostoji(_Konto, zagid, txtBroj.Text, CShort(Year(CDate(deDatum.EditValue))), _vrstaDokumenta) Then
            Call WarningMessage(LR(1577))
            txtBroj.Focus()
            Return False
        End If
        'snimamo

        Dim cls1 As New classSklad(_Konto)
        ' The header unit ID and its name come from the source warehouse, and the price unit comes
        ' from the destination warehouse chosen in cboKonto2.
        OBR_JED = cls1.SKH_ObrJedID
        OBR_JED_NAZIV = cls1.SKH_Naziv
        cls1.Dispose()

        Dim cls2 As New classSklad(CType(cboKonto2.EditValue, Int16))
        OBR_JED_CIJENA = cls2.SKH_ObrJedID
        cls2.Dispose()

        ' When the source warehouse has no unit, the unit returned by GetObrJedPrvuNasilno is
        ' used, and it also replaces the destination's price unit, so both fields end up equal.
        If String.IsNullOrWhiteSpace(OBR_JED) Then
            ' ostalo je prazno, stavimo prvu obrJed
            OBR_JED = classObrJed.GetObrJedPrvuNasilno(OBR_JED_NAZIV)
            OBR_JED_CIJENA = OBR_JED
        End If

        Cursor.Current = Cursors.WaitCursor
        'ovo se dijelom odnosi na offline kod kada se vadi los ID i maticni
        porukaUpozorenja = String.Empty
        With clZag
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = CDate(deDatum.EditValue)
            .P08_RMZ_OBRJED = OBR_JED
            .P09_RMZ_VD = _vrstaDokumenta
            ' The selected indexes are stored as they are: the entry kind as a string in P10 and
            ' the price kind as a Short in P42; P45 holds the destination warehouse ID.
            .P10_RMZ_PodVD = CStr(rgVrstaUnosa.SelectedIndex)
            .P11_RMZ_OTAC_ID = otacZagID
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P15_RMZ_PRIMALAC = OBR_JED_CIJENA 'ovo nam je u stvari obrj vrt cjenovnika sa kojim radimo
            .P17_RMZ_DPO = CDate(deDatum.EditValue)
            .P37_RMZ_KNJIZENO = False 'ovo se koristi kod pretvaranja u tekuci dokument , 0 znaci da je tekuci
            .P40_RMZ_VALUTA = GetFirma.DomVal
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P42_RMZ_ISPORUKA_NACIN = CShort(rgVrstaCijena.SelectedIndex)
            .P43_RMZ_ISPORUKA_STATUS = 0 '=10 - dobavljac; =11 kupac - automatski
            .P45_RMZ_ISPORUKA_BROJ = CInt(cboKonto2.EditValue)
            .P46_RMZ_TKM = txtTKM.Text
            .P47_RMZ_VOZAC = txtPrevoznik.Text
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Nothing
            'dodatict parametri
            .P33_RMZ_POS_SIFRAOSIGURANJA = txtOznaka.Text 'missused na prijenosnici ne postoji ovo polje koristimo za oznaku
            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = OBR_JED_NAZIV
        End With

        ' The header is saved only online. oldID carries the client-side zagid so that SnimiZagEnd
        ' can find the row that is added to the grid below.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myAsync As New classRMSnimiZagAsync(Me, isNew, clZag, Name.ToLower, "", "")
            myAsync.iTip = 5
            ' The dependent-cost grid's data source is passed only when it has rows; otherwise the
            ' thread gets Nothing.
            If GVZavTroskovi.RowCount > 0 Then
                myAsync.pomocniDT = GCZavTroskovi.DataSource
            Else
                myAsync.pomocniDT = Nothing 'sinosach bez zavisnih troskova
            End If
            myAsync.oldID = zagid 'bitno kod update-a
            SnimiZagThread = New System.Threading.Thread(AddressOf myAsync.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        Else
            IspravanPodatak = False
            OpcijaNijeDostupnaUOffLine()
        End If
        ' The cursor is reset right after the thread starts, so the save is still running while
        ' the grid is updated below.
        Cursor.Current = Cursors.Default

        ' The grid is updated before the server answers. A new header row is added while isLoading
        ' is set, then located by zagid and focused; an edited header changes the row at
        ' myFazRowIndex.
        If IspravanPodatak Then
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
            ' Row handles are mapped to data-source indexes because a sorted or filtered grid does
            ' not follow the order of dtZag. The destination warehouse, its name, the TKM text and
            ' the note are written straight to the table, and X is reset to 0.
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("RMZ_SKLADISTE2") = cboKonto2.EditValue
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("SkladisteNaziv2") = cboKonto2.Text
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("RMZ_TKM2") = txtTKM.Text
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("X") = 0
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("RMZ_NAPOMENA") = txtNapomena.Text
        End If

        clZag.Dispose()
        Return IspravanPodatak
    End Function

    ''' <summary>
    ''' Odrada se kod snimanja u online-u
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ' The row is located by the ID it had before the save. A message such as "OTAC_ID:57"
        ' means success: Substring(8) yields "57", the row gets newID and parent ID 57, and items
        ' can be added. Any other non-empty message removes the row that was added early. A
        ' numeric message is read as an LR text index, and any other text is shown as it is. An
        ' empty message changes nothing.
        Dim fri As Integer
        fri = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If sMessage.StartsWith("OTAC_ID:") Then
                Dim otacID As Integer = CInt(sMessage.Substring(8))
                ' The >= 0 test also excludes negative handles such as group rows, not only
                ' InvalidRowHandle.
                If fri <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso fri >= 0 Then
                    GVZag.SetRowCellValue(fri, colRMZ_ID, newID)
                    GVZag.SetRowCellValue(fri, colRMZ_OTAC_ID, otacID)
                    btnNovaStavka.Enabled = True
                End If
            Else
                If fri <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso fri >= 0 Then
                    GVZag.DeleteRow(fri)
                End If
                If IsNumeric(sMessage) Then
                    ErrorMessage(LR(CInt(sMessage)))
                Else
                    ErrorMessage("CallBack: " + sMessage)
                End If
            End If
        End If
    End Sub

    Private Function SnimiStavku() As Boolean
        ' Online, a negative header or parent ID means the server IDs have not yet been written
        ' back. They are read again from the focused row, and if they are still negative the item
        ' is refused, since it would point to an unsaved header.
        If gOnlineOffLine = OnlineOffLine.OnLine AndAlso (zagid < 0 Or otacZagID < 0) Then
            'istekao cache prije nego sto je i snimljno
            zagid = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            otacZagID = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID))
            If zagid < 0 Or otacZagID < 0 Then
                WarningMessage(LR(2843))
                Return False
            End If
        End If

        Dim IspravanPodatak As Boolean = True
        Dim porukaUpozorenja As String = ""
        Dim lokacijaNaFormi As Control = Nothing

        If txtSifra.Text = "" Then
            porukaUpozorenja = LR(176) & vbCrLf
            porukaUpozorenja += " - " & lblSifra.Text & vbCrLf
            lokacijaNaFormi = txtSifra
        End If
        ' Here the Blocks quantity of zero is flagged as a missing field, in the same way as an
        ' empty code.
        If ceKolicina.EditValue = 0 Then
            If porukaUpozorenja = "" Then
                porukaUpozorenja = LR(176) & vbCrLf
                lokacijaNaFormi = ceKolicina
            End If
            porukaUpozorenja += " - " & lblKolicina.Text & vbCrLf
        End If
        ' Except for articles of kind "347", the purchase and wholesale prices of both sides must
        ' be positive. This check returns at once with its own warning and does not add to the
        ' collected text.
        If myArtikalStruktura.Vrsta <> "347" AndAlso (CDec(txtNC1.Text) <= 0 Or CDec(txtVPC1.Text) <= 0 Or CDec(txtNC2.Text) <= 0 Or CDec(txtVPC2.Text) <= 0) Then
            WarningMessage(LR(2898))
            Return False
        End If
        ' The code must give a short article name for the source warehouse. When it does not,
        ' LR(177) is appended, so it can follow earlier missing-field lines.
        If String.IsNullOrWhiteSpace(classCjenovnik.GetArtikalNameShort(txtSifra.Text, _Konto, True)) Then
            lbnSifra.Text = String.Empty
            porukaUpozorenja += LR(177) & vbCrLf
            porukaUpozorenja += " - " & lblSifra.Text & vbCrLf
            lokacijaNaFormi = txtSifra
        End If

        If porukaUpozorenja <> "" Then
            WarningMessage(porukaUpozorenja & vbCrLf & LR(352))
            ' Every branch that adds text also sets lokacijaNaFormi, so the target is never
            ' Nothing at this point.
            lokacijaNaFormi.Focus()
            Return False
        End If
        ' For new items only, when the shown stock is numeric and the quantity is above it (for
        ' example stock 5 and quantity 8), users with Rabat_Kolicina > 0 may continue, after a
        ' yes/no question when DaLiTrebaProvjeraKolicineFEFO3 requires one. All other users are
        ' stopped.
        If isNew Then
            If IsNumeric(lbnTekuceStanje1.Text) Then
                If ceKolicina.EditValue > CDec(lbnTekuceStanje1.Text) Then
                    If GetUser.UserRights(gFirmaGUID).Rabat_Kolicina > 0 Then
                        If DaLiTrebaProvjeraKolicineFEFO3(txtSifra.Text) Then
                            ShowYesNo(LR(346) & " " & txtSifra.Text & " " & LR(1875), LR(1503), "lorneTra EDI", False)
                            If gYesNo = ENUM_YES_NO.NO Then
                                ceKolicina.Focus()
                                Return False
                            End If
                        End If
                    Else
                        WarningMessage(LR(2239))
                        ceKolicina.Focus()
                        Return False
                    End If
                End If
            End If
        End If

        ' clSta is the outgoing side: the quantity goes to RMS_IZLAZ, and the prices and values
        ' come from the side-1 fields, with all incoming amounts set to zero.
        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P03_RMS_SIFRA = txtSifra.Text
            .P04_RMS_ULAZ = CDec(0)
            .P05_RMS_IZLAZ = CDec(ceKolicina.EditValue)
            .P06_RMS_UNESENIBARKOD = myUneseniBarKod
            .P07_RMS_FC = CDec(0)
            .P08_RMS_ZAVISNI_NIV = CDec(0)
            .P09_RMS_NC = CDec(txtNC1.Text)
            .P10_RMS_MARZA = CDec(txtMarza1.Text)
            .P11_RMS_VPC = CDec(txtVPC1.Text)
            .P12_RMS_MPC = CDec(txtMPC1.Text)
            .P13_RMS_POPUSTPOS = CDec(0)
            .P14_RMS_POPUSTV = CDec(0)
            .P15_RMS_POPUSTRACUNICA = ""
            .P16_RMS_POPUSTOPIS = ""
            .P17_RMS_TARIFA = txtTarifa.Text
            .P18_RMS_POREZPOS = CDec(txtPorezPos.Text)
            .P19_RMS_POREZ = CDec(txtPorez1.Tag)
            .P25_RMS_IZLAZNV = CDec(txtNV1.Text)
            .P26_RMS_IZLAZMARZAV = CDec(txtMV1.Text)
            .P27_RMS_IZLAZVPV = CDec(txtVPV1.Text)
            .P28_RMS_IZLAZPOREZV = CDec(txtPorV1.Text)
            .P29_RMS_IZLAZMPV = CDec(txtMPV1.Text)
            .P30_RMS_SERBR = ""
            .P31_RMS_GARANCIJA = ""
            ' With FEFO mode 3 the expiry is read from an 11-character code by clsFEFO3, and a
            ' code of any other length gets an empty expiry; in other modes it comes from the date
            ' editor through DatToStr.
            If GetFirma.PracenjeFEFO = 3 Then
                If txtSifra.Text.Length = 11 Then
                    .P32_RMS_ROK = CStr(clsFEFO3.GetDateFromString(txtSifra.Text))
                Else
                    .P32_RMS_ROK = ""
                End If
            Else
                If deRokTrajanja.Text = "" Then
                    .P32_RMS_ROK = ""
                Else
                    .P32_RMS_ROK = DatToStr(CDate(deRokTrajanja.EditValue))
                End If
            End If
            .P33_RMS_DODATNIOPIS = txtDodatniOpis.Text
            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = otacStaID
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            'dodatni parametri
            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F10_RMS_MARZAPOS = CDec(0)

        End With

        Dim ulazniTable As New DataTable("Stavka2")
        Dim ulazniRow As DataRow

        ' The table created above is replaced by a schema-only clone of the cached item table, so
        ' the incoming row has the same columns as a stored item.
        ulazniTable = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
        ulazniRow = ulazniTable.NewRow()

        With ulazniRow
            ' The incoming row mirrors the item on the parent document (otacStaID and otacZagID).
            ' The quantity goes to RMS_ULAZ, the prices and values come from the side-2 fields,
            ' and all outgoing amounts are zero.
            .Item("RMS_ID") = otacStaID
            .Item("RMZ_ID") = otacZagID
            .Item("RMS_SIFRA") = txtSifra.Text
            .Item("RMS_ULAZ") = CDec(ceKolicina.EditValue)
            .Item("RMS_IZLAZ") = CDec(0)
            .Item("RMS_UNESENIBARKOD") = ""
            .Item("RMS_FC") = txtFC2.Text
            .Item("RMS_ZAVISNI_NIV") = txtZavisni2.Text
            .Item("RMS_NC") = txtNC2.Text
            .Item("RMS_MARZA") = txtMarza2.Text
            .Item("RMS_VPC") = txtVPC2.Text
            .Item("RMS_MPC") = txtMPC2.Text
            .Item("RMS_POPUSTPOS") = CDec(0)
            .Item("RMS_POPUSTV") = CDec(0)
            .Item("RMS_POPUSTRACUNICA") = ""
            .Item("RMS_POPUSTOPIS") = ""
            .Item("RMS_TARIFA") = txtTarifa.Text
            .Item("RMS_POREZPOS") = txtPorezPos.Text
            .Item("RMS_POREZ") = txtPorez2.Tag
            .Item("RMS_ULAZNV") = txtNV2.Text
            .Item("RMS_ULAZMARZAV") = txtMV2.Text
            .Item("RMS_ULAZVPV") = txtVPV2.Text
            .Item("RMS_ULAZPOREZV") = txtPorV2.Text
            .Item("RMS_ULAZMPV") = txtMPV2.Text
            .Item("RMS_IZLAZNV") = CDec(0)
            .Item("RMS_IZLAZMARZAV") = CDec(0)
            .Item("RMS_IZLAZVPV") = CDec(0)
            .Item("RMS_IZLAZPOREZV") = CDec(0)
            .Item("RMS_IZLAZMPV") = CDec(0)
            .Item("RMS_SERBR") = ""
            .Item("RMS_GARANCIJA") = ""
            If GetFirma.PracenjeFEFO = 3 Then
                If txtSifra.Text.Length = 11 Then
                    .Item("RMS_ROK") = clsFEFO3.GetDateFromString(txtSifra.Text)
                Else
                    .Item("RMS_ROK") = String.Empty
                End If
            Else
                If deRokTrajanja.Text = "" Then
                    .Item("RMS_ROK") = String.Empty
                Else
                    .Item("RMS_ROK") = DatToStr(CDate(deRokTrajanja.EditValue))
                End If
            End If
            .Item("RMS_DODATNIOPIS") = txtDodatniOpis.Text
            .Item("RMS_POS_PRINTORDER") = 0
            .Item("RMS_POS_UDIOZAVODA") = 0
            .Item("RMS_POS_DOKTOR") = ""
            .Item("RMS_STATUS") = 0
            .Item("RMS_OTACID") = 0
            .Item("RMS_USERID") = New Guid(GetUser.UserID)
            .Item("RMS_DATUM_VRIJEME") = Now
        End With

        ulazniTable.Rows.Add(ulazniRow)
        Dim ulazniDS As New DataSet("Pomocni")
        ulazniDS.Tables.Add(ulazniTable)

        ' The incoming row in ulazniDS goes only to the online save. Offline, only clSta goes
        ' into the cache table.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myAsync As New classRMSnimiStaAsync(Me, isNew, "", clSta, Me.Name)
            myAsync.iTip = 5
            myAsync.pomocniDS = ulazniDS
            ' oldID is the client-side staid that SnimiStaEnd uses to find the grid row.
            myAsync.oldID = staid 'bitno kod update-a
            SnimiStaThread = New System.Threading.Thread(AddressOf myAsync.SnimiSta)
            SnimiStaThread.Name = "SnimiRMSta"
            SnimiStaThread.IsBackground = True
            SnimiStaThread.Start()
        Else
            'offline 
            If isNew Then
                ' A new item is added to the offline cache; an existing item is found by its
                ' primary key staid and updated. XML_Sync("RM") then persists the cache.
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staid))
            End If
            XML_Sync("RM")
        End If
        ' Online, True only means the save thread was started; failures come back through
        ' SnimiStaEnd.
        Return IspravanPodatak
    End Function

    ''' <summary>
    ''' Odrada se kod snimanja u online-u
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim fri As Integer
        ' This works like SnimiZagEnd for items. On "OTAC_ID:" the new IDs are written both to
        ' dtSta, through the data-source index, and through the grid, so the table and the view
        ' stay in step; any other non-empty message removes the row and shows the error.
        fri = GVSta.LocateByValue(0, colRMS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If sMessage.StartsWith("OTAC_ID:") Then
                Dim otacID As Integer = CInt(sMessage.Substring(8))
                If fri <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso fri >= 0 Then
                    Dim dataSourceRowFri As Integer
                    dataSourceRowFri = GVSta.GetDataSourceRowIndex(fri)
                    dtSta.Rows(dataSourceRowFri)("RMS_ID") = newID
                    dtSta.Rows(dataSourceRowFri)("RMS_OTACID") = otacID
                    GVSta.SetRowCellValue(fri, colRMS_ID, newID)
                    GVSta.SetRowCellValue(fri, colRMS_OTACID, otacID)
                End If
            Else
                If fri <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso fri >= 0 Then
                    GVSta.DeleteRow(fri)
                End If
                If IsNumeric(sMessage) Then
                    ErrorMessage(LR(CInt(sMessage)))
                Else
                    ErrorMessage("CallBack: " + sMessage)
                End If
            End If
        End If
    End Sub

    Private Sub ClearZaglavlje()
        ' Unbinding the dependent-cost grid means a header saved later sends no dependent costs
        ' unless the grid is filled again. The source warehouse text is taken from the node
        ' currently focused in the tree.
        GCZavTroskovi.DataSource = Nothing
        txtBroj.Text = ""
        deDatum.EditValue = Nothing
        txtKonto1.Text = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
        cboKonto2.EditValue = Nothing
        txtNapomena.Text = ""
        rgVrstaUnosa.SelectedIndex = 0
        rgVrstaCijena.SelectedIndex = 0
        txtTKM.Text = String.Empty
        txtOznaka.Text = ""
        txtPrevoznik.Text = String.Empty
        lbnPrevoznik.Text = String.Empty
    End Sub

End Class
