' Members of FaktureForm that its callers and its other pieces use but none declares.

Partial Public Class FaktureForm

    ''' <summary>Opens the invoices (or pro-formas) of one document kind, kept in one kind of warehouse.</summary>
    Public Sub New(ByVal VrstaDok As VrsteDokumenata, ByVal VrstaSklad As VrsteSkladista)
        InitializeComponent()
        vrstaDokumenta = VrstaDok
        VrstaSkladista = VrstaSklad
    End Sub

    ''' <summary>
    ''' Appends one sort term, with a comma separator after the first.
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort += "," + xOvajSort
        End If
    End Sub

    ''' <summary>
    ''' Loads the lines of one invoice on a background thread (classRMAsync, kind 0); they come
    ''' back through PopulateGridStaPrekoKlaseCallBack, which clears isLoading.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        isLoading = True
        SetHourGlass(True)
        clAsync = New classRMAsync(Me, Me.Name, "Sta")
        populateThread = New Threading.Thread(New Threading.ThreadStart(Sub() clAsync.PopulateGridStavki(0, ZagID, 0)))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridSta"
        populateThread.Start()
    End Sub

    Private Sub BFCallback(ByVal BF As String)
        ' Writes to the currently focused header row, not to the invoice that was printed.
        GVZag.SetFocusedRowCellValue(colRMZ_BF, BF)
    End Sub

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then fToDo.PopulateList()
    End Sub

    ''' <summary>
    ''' Fills the year box: "Dnevnik" (the journal) first and selected; online, the years that
    ''' hold invoices of this kind are merged in later from a background thread (DisplayDataGodine).
    ''' </summary>
    Private Sub PopulateCboGodina()
        If xDTGodine Is Nothing Then xDTGodine = New DataTable("Godine")
        GodineThread = PopuniCboGodina(Me, cboGodina, xDTGodine, vrstaDokumenta, AddressOf DisplayDataGodine, bDodaoGodineKol, "Dnevnik", LR(2098))
    End Sub

    Friend Sub DisplayDataGodine(myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

    ''' <summary>
    ''' The year box as the header queries take it: "Dnevnik" gives kind 0; "X-Y" kind 1 with
    ''' GOD = X and GOD1 = Y; a plain year N kind 2 with GOD1 = N.
    ''' </summary>
    Private Sub GodineIzBoxa(ByRef TipGodine As Int16, ByRef GOD As Int16, ByRef GOD1 As Int16)
        GodineIzVrijednosti(cboGodina.EditValue, TipGodine, GOD, GOD1)
    End Sub

    ''' <summary>
    ''' The warehouses of the screen's kind that the user has a right on, as KalkulacijeForm binds them:
    ''' the first (or the hotel's warehouse, HotelSklad, which the hotel's ribbon item sets) is focused and its headers load.
    ''' </summary>
    Private Sub PopulateTLV()
        dtTLV = classSklad.PopulateSkladistaTLV(VrstaSkladista, True, -1)
        dvTLV = dtTLV.DefaultView
        dvTLV.Sort = "ID"
        TLV.DataSource = dvTLV
        TLV.ExpandAll()
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            If HotelSklad <> 0 AndAlso TLV.FindNodeByFieldValue("SKL_ID", CShort(HotelSklad)) IsNot Nothing Then TLV.FocusedNode = TLV.FindNodeByFieldValue("SKL_ID", CShort(HotelSklad))
            _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))
            PostaviPravo(_Konto)
            PopulateGridZagPrekoKlase()
        End If
    End Sub

    ''' <summary>Loads the invoice headers of the chosen period at once and focuses the first.</summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)
        Dim TipGodine, GOD, GOD1 As Int16
        GodineIzBoxa(TipGodine, GOD, GOD1)

        dtZag = classRMZag.PopulateGridZagFakt(_Konto, CShort(vrstaDokumenta), TipGodine, GOD1, GOD)

        VeziIFokusirajPrvi(GCZag, GVZag, dtZag)

        Call ButtonsEnabled("PopulateGridZaglavlja")
        SetHourGlass(False)
    End Sub

    ''' <summary>As PopulateGridZaglavlja, on a background thread (classRMAsync, kind 0); the headers come back through PopulateGridZagPrekoKlaseCallBack.</summary>
    Private Sub PopulateGridZagPrekoKlase()
        SetHourGlass(True)
        isLoading = True
        Dim TipGodine, GOD, GOD1 As Int16
        GodineIzBoxa(TipGodine, GOD, GOD1)

        clAsync = New classRMAsync(Me, Me.Name, "Zag")
        populateThread = New Threading.Thread(Sub() clAsync.PopulateGridZaglavlja(0, CStr(_Konto), CShort(vrstaDokumenta), TipGodine, GOD1, GOD))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    ''' <summary>
    ''' The headers from classRMAsync, or the answer classRMZag gives after a save or delete: a
    ''' message is shown; a table is bound and its first header focused.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        isLoading = False
        If Not String.IsNullOrEmpty(msg) Then WarningMessage(msg)
        If myDT IsNot Nothing Then
            dtZag = myDT
            VeziIFokusirajPrvi(GCZag, GVZag, dtZag)
        End If
        Call ButtonsEnabled("PopulateGridZagPrekoKlaseCallBack")
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Header buttons need a header, line buttons a line; in the archive (a year chosen instead
    ''' of the journal) nothing is added or changed.
    ''' </summary>
    Private Sub ButtonsEnabled(ByVal myPozivalac As String)
        OmoguciDugmadDokumenta(myPRIKAZ = 0, GVZag.RowCount > 0, GVSta.RowCount > 0, btnNovoZaglavlje, btnIzmjeniZaglavlje, btnNovaStavka, btnIzmjeniStavku, btnKnjizi, btnPrint)
    End Sub

    ''' <summary>
    ''' A document another screen created: focused if the grid already lists it, otherwise read
    ''' (with partner, warehouse and unit names) and added to the grid. Pro-formas are not added.
    ''' </summary>
    Private Sub PopulateCallBack(ByVal lokalniid As Integer)
        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or
            vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or
            vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
            Exit Sub
        End If
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, lokalniid)
        If myFazRowIndex <> Integer.MinValue Then
            GVZag.FocusedRowHandle = myFazRowIndex
            Exit Sub
        End If
        clZag = New classRMZag(lokalniid)

        cPartner = New classPartneri(clZag.P13_RMZ_PARTNER)
        clZag.F13_PARTNERNAZIV = cPartner.Naziv
        cPartner.Dispose()

        cKonto = New classKonta(CStr(clZag.P02_RMZ_SKLADISTE))
        clZag.F02_SKL_NAZIV = cKonto.NazivKonta
        cKonto.Dispose()

        Dim dr As DataRow
        dr = classObrJed.GetObrJed(clZag.P08_RMZ_OBRJED)
        clZag.F08_OBRJEDNAZIV = dr("OJ_NAZIV")

        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()

        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, lokalniid)
        GVZag.FocusedRowHandle = myFazRowIndex
        GVZag.SelectRow(myFazRowIndex)

        clZag.Dispose()
    End Sub

    Private Sub PopulateCallbackPuni(ByVal dummy As Integer)
        ' isLoading keeps the change handlers quiet while the headers reload.
        isLoading = True
        PopulateGridZaglavlja()
        isLoading = False
    End Sub

    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        txtSifra.Text = Sifra
    End Sub

    ''' <summary>Prices carry tax only for a partner of the company's own country (or no partner), as in FaktureSchedule.</summary>
    Private Sub PoreskiTretmanNaFakturi(ByVal zaPartnera As String)
        If Not String.IsNullOrEmpty(zaPartnera) Then
            Dim cPartner As New classPartneri(zaPartnera)
            If cPartner.DrzavaPartnera <> GetFirma.DrzavaID Then
                bPoreskiTretmanSaPorezom = False
            Else
                bPoreskiTretmanSaPorezom = True
            End If
        Else
            bPoreskiTretmanSaPorezom = True
        End If
    End Sub

    ''' <summary>False when FEFO mode 3 is on and the five-character item has a shelf life, as in PrijenosniceForm.</summary>
    Private Function DaLiTrebaProvjeraKolicineFEFO3(ByVal Sifra As String) As Boolean
        Dim IspravnaKolicina As Boolean = True
        If GetFirma.PracenjeFEFO <> 3 Then Return True
        If Sifra.Length <> 5 Then Return True
        Dim NoviArtikal = New classArtikal(Sifra)
        If NoviArtikal.DaniTrajanja > 0 Then
            IspravnaKolicina = False
        End If
        NoviArtikal.Dispose()
        Return IspravnaKolicina
    End Function

    ''' <summary>Refreshes the lines of the focused invoice after a service (FaktureServisiForm), as FaktureSchedule does.</summary>
    Private Sub PopulateCallBackPuniSTA(ByVal dummy As Integer)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    ''' <summary>The delivery methods, starting on the first, as FaktureSchedule does.</summary>
    Private Sub PopulateCboNacinIsporuke()
        Dim myIsporukaNacin() As String = Get_nizIsporukeNacin()
        For Each s In myIsporukaNacin
            cboNacinIsporuke.Properties.Items.Add(s)
        Next
        cboNacinIsporuke.SelectedIndex = 0
    End Sub

    ''' <summary>The delivery statuses (nizIsporukeStatus, which must be filled first), starting on the first, as FaktureSchedule does.</summary>
    Private Sub PopulateCboStatusIsporuke()
        For Each s In nizIsporukeStatus
            cboStatusIsporuke.Properties.Items.Add(s)
        Next
        cboStatusIsporuke.SelectedIndex = 0
    End Sub

    ''' <summary>Opens the expiry-date movements of the focused line's item, as PrijenosniceForm does.</summary>
    Private Sub KretanjeRokova()
        Dim Sifra As String = ""
        Try
            Sifra = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
        Catch ex As Exception
            Sifra = ""
        End Try

        Dim frm As New KnjigaRokovaKretanje() With {
            .mySifra = Sifra,
            .Owner = Me}

        frm.Show()
    End Sub

    ''' <summary>The kinds of item info (nizComboInfoFakt, which must be filled first), starting on the second, as KalkulacijeForm does.</summary>
    Private Sub PopulateComboInfoArtikla()
        For Each c As String In nizComboInfoFakt
            comboInfoArtikla.Properties.Items.Add(c)
        Next
        comboInfoArtikla.SelectedIndex = 1
    End Sub

    ''' <summary>The header's currencies, as the sibling screens (FaktureSchedule) fill their lookup; the call alone reached the shared list and dropped it.</summary>
    Private Sub PopulateLookUpValuta()
        LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta
        LookUpValuta.Properties.ValueMember = "VALUTA"
        LookUpValuta.Properties.DisplayMember = "DISPLAY"
    End Sub

    ''' <summary>
    ''' Reads the focused invoice (the first data row under a focused group row) into clZag,
    ''' its header editors and its payment methods, the inverse of SnimiZaglavlje, as RMNarudzbeKupacaForm does.
    ''' </summary>
    Private Sub LoadZaglavlje()
        If GVZag.IsGroupRow(GVZag.FocusedRowHandle) Then
            zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(GVZag.FocusedRowHandle), colRMZ_ID)
        Else
            zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)

        clZag = New classRMZag(zagid)
        With clZag
            txtBroj.Text = .P03_RMZ_DOK
            deDatum.EditValue = .P04_RMZ_DATDOK
            txtObrJed.Text = NullToPrazno(.P08_RMZ_OBRJED)
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or
                        vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or
                        vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                ComboVrstaFakture.EditValue = .P10_RMZ_PodVD
            End If
            txtNapomena.Text = .P12_RMZ_NAPOMENA
            txtKupac.Text = .P13_RMZ_PARTNER
            txtKontoPar.Text = .P14_RMZ_KONTOPAR
            txtPrimalac.Text = .P15_RMZ_PRIMALAC
            txtPrimalacOpis.Text = .P16_RMZ_PRIMALACOPIS
            deDPO.EditValue = .P17_RMZ_DPO
            txtDpoDani.Text = DateDiff(DateInterval.Day, .P04_RMZ_DATDOK, .P17_RMZ_DPO)
            ceStatVrijednostIzvoza.EditValue = .P19_RMZ_STATVRIJEDNOST
            txtOtpremnica.Text = .P24_RMZ_DOKPRATECI
            deDatumOtpreme.EditValue = MinDatumToNothing(.P25_RMZ_DATDOKPRATECI)
            txtBF.Text = .P26_RMZ_BF
            txtRF.Text = .P27_RMZ_RF
            txtOznaka.Text = NullToPrazno(.P33_RMZ_POS_SIFRAOSIGURANJA)
            If isRealEstate Then
                txtRMZ_MJESEC_PUMPA.Text = .P34_RMZ_MJESEC_PUMPA
                txtRMZ_GODINA_PISTOLJ.Text = .P35_RMZ_GODINA_PISTOLJ
                cboRMZ_POS_STATUS.SelectedIndex = .P30_RMZ_POS_STATUS
            End If
            LookUpValuta.EditValue = .P40_RMZ_VALUTA
            cboNacinIsporuke.SelectedIndex = .P42_RMZ_ISPORUKA_NACIN
            cboStatusIsporuke.SelectedIndex = .P43_RMZ_ISPORUKA_STATUS
            ceBesplatnaIsporuka.Checked = .P44_RMZ_ISPORUKA_BESPLATNA
            txtBrojIsporuke.Text = .P45_RMZ_ISPORUKA_BROJ
            txtVozac.Text = NullToPrazno(.P47_RMZ_VOZAC)
            txtNarudzba.Text = NullToPrazno(.P48_RMZ_NARUDZBA)
            deDatumNarudzbe.EditValue = MinDatumToNothing(.P49_RMZ_DATNARUDZBE)
        End With

        If txtObrJed.Text <> "" Then
            lbnObrJed.Text = classObrJed.GetObrJedNaziv(txtObrJed.Text)
        Else
            lbnObrJed.Text = ""
        End If
        lbnKupac.Text = NullToPrazno(GVZag.GetFocusedRowCellValue(colPARTNERNAZIV))
        ' The account's and the driver's names, which ClearZaglavlje emptied: SnimiZaglavlje refuses a code without its name (177).
        lbnKontoPar.Text = New classKonta(txtKontoPar.Text).NazivKonta
        lbnVozac.Text = classPartneri.GetPartnerNaziv(txtVozac.Text)

        ' The tender list depends on the date and the customer, so it is filled before the stored
        ' contract is selected in it.
        PopulateLookupTenderi(clZag.P04_RMZ_DATDOK, clZag.P13_RMZ_PARTNER)
        GLETenderi.EditValue = clZag.P36_RMZ_REAL_UGOVORID
        ' Its payment methods, which the copy, storno and credit note send on right after this read.
        PopulateGridNacinaPlacanja(zagid)
    End Sub

    ''' <summary>
    ''' Moves the selected invoices (or the focused one) to a date the user types, through the
    ''' service operation PromjeniDatumFakrPred, and reloads the headers.
    ''' </summary>
    Private Sub PromjenaDatuma()
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim unos As String = InputBox(LR(261, -1), Me.Text, FMDT(Now, DateFormat.ShortDate))
        If Not IsDate(unos) Then Exit Sub

        Dim niz As String = String.Empty
        For Each rh As Integer In GVZag.GetSelectedRows
            If rh < 0 Then Continue For
            If niz = String.Empty Then
                niz = CStr(GVZag.GetRowCellValue(rh, colRMZ_ID))
            Else
                niz = niz & "," & CStr(GVZag.GetRowCellValue(rh, colRMZ_ID))
            End If
        Next
        If niz = String.Empty Then niz = CStr(GVZag.GetFocusedRowCellValue(colRMZ_ID))

        Dim sMessage As String = String.Empty
        Dim client As New CloudRM5.CloudRM5Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            sMessage = client.PromjeniDatumFakrPred(gFirmaGUID, niz, CDate(unos))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage(Me.Name & "-PromjenaDatuma", ex.ToString)
            Exit Sub
        End Try
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)

        PopulateGridZaglavlja()
    End Sub

    ''' <summary>
    ''' The addresses chosen in SlanjeEmailaCCForm for the electronic invoice, with the focused
    ''' invoice's partner as the partner code of the mail (the form itself passes none), as
    ''' SlanjeEmailaCCCallback does for the plain e-mail.
    ''' </summary>
    Private Sub SlanjeEmailaCCCallbackElektornska(OsnovniEMail As String, Emailovi As String, Ponovi As String, PartnerID As String)
        SlanjeEmaila_bez_i_sa_CC_Elektonska(OsnovniEMail, Emailovi, Ponovi, NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)))
    End Sub

    ''' <summary>
    ''' The title (kept in NaslovForme for the list print header) from the menu captions that open
    ''' the screen: invoices LR(75), pro-formas LR(76).
    ''' </summary>
    Private Sub Resursi()
        Select Case vrstaDokumenta
            Case VrsteDokumenata.VeleprodajniPredracuni, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.ProizvodniPredracuni
                NaslovForme = LR(76, -1)
            Case Else
                NaslovForme = LR(75, -1)
        End Select
        Me.Text = NaslovForme
    End Sub

    ''' <summary>
    ''' The real-estate status of the invoice (fills cboRMZ_POS_STATUS; its index is RMZ_POS_STATUS,
    ''' which LoadZaglavlje sets and SnimiZaglavlje reads): the values 0, 1 and 2 the program gives it.
    ''' </summary>
    Private Sub PopulatecboRMZ_POS_STATUS()
        For i As Integer = 0 To 2
            cboRMZ_POS_STATUS.Properties.Items.Add(CStr(i))
        Next
        cboRMZ_POS_STATUS.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The offline print data (writes printDS; reads the focused header row and the line grid): the
    ''' table "Faktura" that RMFakturaJUR otherwise gets from PrintFaktura, one row per line with the
    ''' header fields repeated.
    ''' </summary>
    Private Sub PripremiPrintDS(ByVal ZagID As Integer)
        Dim ds As New RMIzvjestaji
        Dim zag As DataRow = GVZag.GetFocusedDataRow()
        Dim sta As DataTable = TryCast(GCSta.DataSource, DataTable)
        printDS = ds
        If zag Is Nothing OrElse sta Is Nothing Then Exit Sub
        Dim rbr As Integer = 0
        For Each s As DataRow In sta.Rows
            If s.RowState = DataRowState.Deleted Then Continue For
            rbr += 1
            Dim r As DataRow = ds.Faktura.NewRow
            r("FAZID") = ZagID
            r("DOK") = Polje(zag, "RMZ_DOK")
            r("DATDOK") = Polje(zag, "RMZ_DATDOK")
            r("PARTNER_SIFRA") = Polje(zag, "RMZ_PARTNER")
            r("PARTNER_NAZIV") = Polje(zag, "PARTNERNAZIV")
            r("OBRJED_SIFRA") = Polje(zag, "RMZ_OBRJED")
            r("NARUDZBA_BROJ") = Polje(zag, "RMZ_NARUDZBA")
            r("NARUDZBA_DATUM") = Polje(zag, "RMZ_DATNARUDZBE")
            r("DPO") = Polje(zag, "RMZ_DPO")
            r("PRIMALAC_OPIS") = Polje(zag, "PRIMALACNAZIV")
            r("NAPOMENA") = Polje(zag, "RMZ_NAPOMENA")
            r("VALUTA") = Polje(zag, "RMZ_VALUTA")
            r("OTPREMNICE") = Polje(zag, "RMZ_DOKPRATECI")
            r("DATUM_OTPREME") = Polje(zag, "RMZ_DATDOKPRATECI")
            r("FISKLANI_ISJECAK") = Polje(zag, "RMZ_BF")
            r("KONTO") = Polje(zag, "RMZ_SKLADISTE")
            r("OZNAKA") = Polje(zag, "RMZ_POS_SIFRAOSIGURANJA")
            r("VOZAC") = Polje(zag, "RMZ_VOZAC")
            r("UPLATA") = Polje(zag, "RMZ_UPLATA")
            r("RMZ_ISPORUKA_NACIN") = Polje(zag, "RMZ_ISPORUKA_NACIN")
            r("RMZ_ISPORUKA_STATUS") = Polje(zag, "RMZ_ISPORUKA_STATUS")
            r("RMZ_ISPORUKA_BESPLATNA") = Polje(zag, "RMZ_ISPORUKA_BESPLATNA")
            r("FASID") = Polje(s, "RMS_ID")
            r("RBR") = rbr
            r("ARTIKAL_SIFRA") = Polje(s, "RMS_SIFRA")
            r("ARTIKAL_BARKOD") = Polje(s, "RMS_UNESENIBARKOD")
            r("ARTIKAL_NAZIV") = Polje(s, "ART_NAZIV")
            r("ARTIKAL_JM") = Polje(s, "ART_JM")
            r("ARTIKAL_KAT") = Polje(s, "ART_KATBR")
            r("ARTIKAL_GRUPA") = Polje(s, "ART_GRUPA")
            r("ART_ZAMJENSKI") = Polje(s, "ART_ZAMJENSKI")
            r("KOL") = Polje(s, "RMS_IZLAZ")
            r("NC") = Polje(s, "RMS_NC")
            r("MARZA") = Polje(s, "RMS_MARZA")
            r("CIJENABEZ") = Polje(s, "RMS_VPC")
            r("CIJENASA") = Polje(s, "RMS_MPC")
            r("POPUSTPOS") = Polje(s, "RMS_POPUSTPOS")
            r("POPUST_IZNOS") = Polje(s, "RMS_POPUSTV")
            r("POPUSTPOSRACUNICA") = Polje(s, "RMS_POPUSTRACUNICA")
            r("POPUSTOPIS") = Polje(s, "RMS_POPUSTOPIS")
            r("TARIFA") = Polje(s, "RMS_TARIFA")
            r("POREZPOS") = Polje(s, "RMS_POREZPOS")
            r("POREZ") = Polje(s, "RMS_POREZ")
            r("DODATNIOPIS") = Polje(s, "RMS_DODATNIOPIS")
            r("IZNOSBEZ") = Polje(s, "RMS_IZLAZVPV")
            r("IZNOSSA") = Polje(s, "RMS_IZLAZMPV")
            r("ROKTRAJANJA") = Polje(s, "RMS_ROK")
            r("GARANCIJA") = Polje(s, "RMS_GARANCIJA")
            ds.Faktura.Rows.Add(r)
        Next
    End Sub

    ''' <summary>The value of a column the row's table has, DBNull otherwise.</summary>
    Private Shared Function Polje(ByVal dr As DataRow, ByVal Kolona As String) As Object
        If dr.Table.Columns.Contains(Kolona) Then Return dr(Kolona)
        Return DBNull.Value
    End Function

#Region "Unos zaglavlja i stavki"
    ''' <summary>
    ''' 0 shows the document list, 1 the header panel and 2 the line panel; CancelButton follows the
    ''' open panel so that Escape cancels it, as on FUFaktureForm.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        pnlZag.Visible = (iNacin = 1)
        pnlSta.Visible = (iNacin = 2)
        SCC.Enabled = (iNacin = 0)
        Select Case iNacin
            Case 0
                Me.Text = NaslovForme
                Me.CancelButton = btnIzlaz
            Case 1
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2
                Me.Text = NaslovForme & " (" & GVZag.GetFocusedRowCellValue(colRMZ_DOK) & ")"
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select
    End Sub

    ''' <summary>Empties the header editors that LoadZaglavlje fills.</summary>
    Private Sub ClearZaglavlje()
        For Each t As Control In New Control() {txtBroj, txtObrJed, lbnObrJed, txtNapomena, txtKupac, lbnKupac, txtKontoPar, lbnKontoPar, txtPrimalac, txtPrimalacOpis,
                                                 txtDpoDani, txtOtpremnica, txtBF, txtRF, txtOznaka, txtVozac, lbnVozac, txtNarudzba}
            t.Text = String.Empty
        Next
        txtBrojIsporuke.Text = 0
        deDatum.EditValue = Nothing
        deDPO.EditValue = Nothing
        deDatumOtpreme.EditValue = Nothing
        deDatumNarudzbe.EditValue = Nothing
        ComboVrstaFakture.SelectedIndex = 0
        ceStatVrijednostIzvoza.EditValue = FMDec(0D, 2)
        LookUpValuta.EditValue = GetFirma.DomVal
        GLETenderi.EditValue = Nothing
    End Sub

    ''' <summary>Empties the line editors that LoadStavku fills.</summary>
    Private Sub ClearStavke()
        txtSifra.EditValue = String.Empty
        For Each t As Control In New Control() {lbnNaziv, lbnKataloski, lbnPakovanje, lbnGrupa, lbnLokacija}
            t.Text = String.Empty
        Next
        lblRMS_ID.Text = "0"
        For Each c As Object In New Object() {ceKolicina, ceNC, ceMarza, ceMarzaPos, ceVPC, ceMPC, ceVPCPopust, ceMPCPopust,
                                               ceMarzaPosPopust, cePopustPos, cePopust, ceIznos, ceIznosBez, txtPorez, cePOSUdioZavoda}
            c.EditValue = 0D
        Next
        LookUpTarifa.EditValue = Nothing
        txtPopustOpis.EditValue = String.Empty
        txtPopustOpis.Tag = String.Empty
        txtPopustRacunica.EditValue = String.Empty
        txtPopustRacunica.Tag = String.Empty
        txtSerBr.EditValue = String.Empty
        txtGarancija.EditValue = String.Empty
        txtDodatniOpis.EditValue = String.Empty
        myBarKodMultiplikator = 1
        myBarKodPopust = 0
    End Sub

    ''' <summary>A new invoice of the chosen warehouse under a temporary id and the next free number; SnimiZaglavlje saves it.</summary>
    Private Sub NovoZaglavlje()
        If Not btnNovoZaglavlje.Enabled OrElse Not ImaPravoUnosa(2179) Then Exit Sub 'Nemate pravo kreiranja nove fakture
        If _Konto = 0 Or _Konto = -1 Then Exit Sub
        ClearZaglavlje()
        isNew = True
        clZag = New classRMZag
        zagid = NewInt()
        PopulateGridNacinaPlacanja(zagid)
        deDatum.EditValue = FMDT(Now(), Microsoft.VisualBasic.DateFormat.ShortDate)
        txtBroj.Text = clZag.DajMiNoviBrojFakture(_Konto, Year(Now()), vrstaDokumenta, False, "")
        myFazRowIndex = 0
        GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        txtBroj.Focus()
    End Sub

    ''' <summary>Opens the focused invoice's header for changes.</summary>
    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled OrElse Not ImaPravoUnosa(2169) Then Exit Sub 'Nemate pravo izmjene starih faktura
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        SetHourGlass(True)
        ClearZaglavlje()
        LoadZaglavlje()
        isNew = False
        LockBasicWindow(1)
        txtBroj.Focus()
        SetHourGlass(False)
    End Sub

    ''' <summary>Entry needs a right of 2 or more; without it the warning LR(porukaLR) is shown.</summary>
    Private Function ImaPravoUnosa(ByVal porukaLR As Integer) As Boolean
        If trenutnoPravo >= 2 Then Return True
        WarningMessage(LR(porukaLR))
        Return False
    End Function

    ''' <summary>
    ''' Lines of the focused invoice may be entered: the button (when it was pressed) is on, the right
    ''' is 2 or more (else the warning) and a header row is focused.
    ''' </summary>
    Private Function MozeUnosStavke(ByVal dugme As Control, ByVal pritisnutoJeDugme As Boolean) As Boolean
        If pritisnutoJeDugme AndAlso Not dugme.Enabled Then Return False
        Return ImaPravoUnosa(2180) AndAlso GVZag.FocusedRowHandle >= 0
    End Function

    ''' <summary>
    ''' Starts a new line of the focused invoice under a temporary id. From the button
    ''' (pritisnutoJeDugme) the line panel opens; after a saved line it stays open for the next one.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If Not MozeUnosStavke(btnNovaStavka, pritisnutoJeDugme) Then Exit Sub
        zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        ' The new line's object first: clearing the editors recalculates into clSta, and the one before may still be on its way to the server.
        clSta = New classRMSta
        ClearStavke()
        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            LockBasicWindow(2)
            myFasRowIndex = 0
        End If
        isNew = True
        staid = NewInt()
        txtSifra.Focus()
    End Sub

    ''' <summary>Loads the focused line into the editors; from the button the line panel opens for changes.</summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If Not MozeUnosStavke(btnIzmjeniStavku, pritisnutoJeDugme) OrElse GVSta.FocusedRowHandle < 0 Then Exit Sub
        zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        ClearStavke()
        LoadStavku()
        PostaviStvariZaArtikal(txtSifra.EditValue, False)
        isNew = False
        If pritisnutoJeDugme Then
            myFasRowIndex = GVSta.FocusedRowHandle
            LockBasicWindow(2)
        End If
        txtSifra.Focus()
    End Sub

    ''' <summary>
    ''' Saves the line (SnimiStavku) and puts it into both line grids: a new line is added under its
    ''' temporary id, which SnimiStaEnd replaces. Zatvori closes the panel; otherwise a new line
    ''' follows a new one.
    ''' </summary>
    Private Sub SnimiStavkuIUpisi(ByVal Zatvori As Boolean)
        If Not SnimiStavku() Then Exit Sub
        Sviraj("STAVKA")
        If isNew Then
            If GCSta.DataSource Is Nothing Then
                If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                GCSta.DataSource = dtSta
                GCSta2.DataSource = dtSta
            End If
            dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
            GCSta.RefreshDataSource()
            GCSta2.RefreshDataSource()
            GVSta.FocusedRowHandle = GVSta.LocateByValue(0, colRMS_ID, staid)
        Else
            clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
            GCSta2.RefreshDataSource()
        End If
        ButtonsEnabled("SnimiStavkuIUpisi")
        RuningTotalFakture(True)
        If isNew And Not Zatvori Then
            NovaStavka(False)
        Else
            LockBasicWindow(0)
        End If
    End Sub

    ''' <summary>The column menu on a right click of a grid's column header (FUFaktureForm and FaktureSchedule use it too).</summary>
    Friend Shared Sub PokaziMenuKolona(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal e As MouseEventArgs)
        If e.Button <> MouseButtons.Right Then Exit Sub
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(New Point(e.X, e.Y))
        If hi.HitTest <> DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column Then Exit Sub
        Dim menu As New GridViewGoreLijevoMenu(view)
        menu.Init(hi)
        menu.Show(hi.HitPoint)
    End Sub

    ''' <summary>True when a double click fell on a data row of the view.</summary>
    Friend Shared Function KliknutRed(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal grid As Control) As Boolean
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(grid.PointToClient(Control.MousePosition))
        Return info.RowHandle >= 0 AndAlso view.GetDataRow(info.RowHandle) IsNot Nothing
    End Function
#End Region

#Region "Handlers"
    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click, Cm_NovaFaktura.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            ButtonsEnabled("btnSnimiZag")
            LockBasicWindow(0)
            If isNew Then btnNovaStavka.Focus()
        End If
    End Sub

    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        SnimiStavkuIUpisi(False)
    End Sub

    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        SnimiStavkuIUpisi(True)
    End Sub

    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        If KliknutRed(GVZag, GCZag) Then IzmjeniZaglavlje()
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        If KliknutRed(GVSta, GCSta) Then IzmjeniStavku(True)
    End Sub

    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniZaglavlje()
    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniStavku(True)
    End Sub

    Private Sub GVZagGVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown, GVSta.MouseDown
        PokaziMenuKolona(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
        ' A left press on the headers is where a drag of the invoice may start (GVZag_MouseMove), as on KalkulacijeForm.
        If sender Is GVZag AndAlso e.Button = MouseButtons.Left Then dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
    End Sub

    ''' <summary>
    ''' Dragging a header row (or its indicator) beyond the system's drag size carries the invoice as "RMZ_ID|RMZ_SKLADISTE"
    ''' (Move), KalkulacijeForm's rule for its headers; the warehouse tree (TLV) allows a drop, but no code of the program
    ''' handles a drop on it.
    ''' </summary>
    Friend Shared Sub PrevuciZaglavlje(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal hit As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo, ByVal e As MouseEventArgs)
        If hit Is Nothing OrElse e.Button <> MouseButtons.Left Then Exit Sub
        Dim rectSelected As New Rectangle(New Point(hit.HitPoint.X - SystemInformation.DragSize.Width \ 2, hit.HitPoint.Y - SystemInformation.DragSize.Height \ 2), SystemInformation.DragSize)
        If rectSelected.Contains(New Point(e.X, e.Y)) OrElse Not (hit.InRow Or hit.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator) Then Exit Sub
        Dim red As DataRow = view.GetDataRow(hit.RowHandle)
        If red IsNot Nothing Then view.GridControl.DoDragDrop(CStr(red("RMZ_ID")) & "|" & CStr(red("RMZ_SKLADISTE")), DragDropEffects.Move)
    End Sub

    Private Sub GVZag_MouseMove(sender As Object, e As MouseEventArgs) Handles GVZag.MouseMove
        PrevuciZaglavlje(GVZag, dragHitInfo, e)
    End Sub

    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        ' PopulateGridZagPrekoKlaseCallBack clears isLoading once the headers are back.
        If isLoading OrElse TLV.FocusedNode Is Nothing Then Exit Sub
        _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))
        PostaviPravo(_Konto)
        PopulateGridZagPrekoKlase()
    End Sub

    Private Sub btnServisPredracuni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPredracuni.ItemClick
        Servisi(0)
    End Sub

    Private Sub btnNovaFakturaIzPomocnih_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovaFakturaIzPomocnih.ItemClick
        Servisi(20)
    End Sub

    Private Sub btnServisKreiranjeStavkeIzPomDok_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisKreiranjeStavkeIzPomDok.ItemClick
        Servisi(21)
    End Sub

    Private Sub btnServisKreiranjeStornoFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisKreiranjeStornoFakture.ItemClick
        KreirajKopijuDokumenta(True)
    End Sub

    ''' <summary>
    ''' The invoice to the health fund: UpitnaWebLink in its invoice mode ("Faktura") asks the period and has the service
    ''' (CloudRMServisi3 Fakture_KreiranjeFaktureZavodu) fill the focused invoice for its warehouse (the tree's, or the
    ''' invoice's under "all", as Servisi takes it); the invoice's lines are read again after it. No focused invoice, nothing.
    ''' </summary>
    Private Sub btnServisiFakturaZaZavod_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisiFakturaZaZavod.ItemClick
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim sklad As Short = If(_Konto = 0, CShort(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)), _Konto)
        Using f As New UpitnaWebLink With {.myPosiljalac = "Faktura", .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .mySkladiste = sklad}
            f.RefreshCallback = AddressOf PopulateCallBackPuniSTA
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>Prints every invoice of the grid at once, through FaktureZbirnoPrintForm as POSForm does.</summary>
    Private Sub btnZbirnoPrintanje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZbirnoPrintanje.ItemClick
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        Dim DTKnjizenja As DataTable = PripremiDTZbirnoPrintanje()
        If DTKnjizenja.Rows.Count = 0 Then Exit Sub
        Using frmFaktureZbirno As New FaktureZbirnoPrintForm With {.myKonto = _Konto, .myPosiljalac = "Fakture", .DTKnjizenja = DTKnjizenja}
            frmFaktureZbirno.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The header list as it is shown, previewed through PrintableComponentLink1 (its header is drawn by PrintableComponentLink1_CreateReportHeaderArea).</summary>
    Private Sub btnPopis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPopis.ItemClick
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

    ''' <summary>Delete removes the focused payment method from the invoice's payments.</summary>
    Private Sub GVNacinPlacanja_KeyDown(sender As Object, e As KeyEventArgs) Handles GVNacinPlacanja.KeyDown
        If e.KeyCode = Keys.Delete AndAlso GVNacinPlacanja.FocusedRowHandle >= 0 Then GVNacinPlacanja.DeleteRow(GVNacinPlacanja.FocusedRowHandle)
    End Sub
#End Region

#Region "Događaji bez rukovaoca"
    ''' <summary>A complaint invoice shows the RF field (the document it complains of), which the designer hides, as FUFaktureForm shows its RF.</summary>
    Private Sub ComboVrstaFakture_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboVrstaFakture.SelectedIndexChanged
        Dim reklamirana As Boolean = (ComboVrstaFakture.SelectedIndex = VrsteFaktureIndex.ReklamiranaFaktura)
        lblRF.Visible = reklamirana
        txtRF.Visible = reklamirana
    End Sub

    ''' <summary>The price check of the focused invoice's lines, as the other goods documents open it.</summary>
    Private Sub KontrolaCijenaIzvjestaj()
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        Dim myForm As New RMKontrolaCijenaForm(vrstaDokumenta) With {.MdiParent = Me.MdiParent, .zagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))}
        myForm.Show()
    End Sub

    Private Sub btnKontrolaCijena_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKontrolaCijena.ItemClick
        KontrolaCijenaIzvjestaj()
    End Sub

    Private Sub cm_KontrolaCijena_Click(sender As Object, e As EventArgs) Handles cm_KontrolaCijena.Click
        KontrolaCijenaIzvjestaj()
    End Sub

    ''' <summary>The automatic invoices' overview, as the main window opens it (online only).</summary>
    Private Sub cm_autoFakture_Click(sender As Object, e As EventArgs) Handles cm_autoFakture.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim oTemp As New AutoFakturePregledForm
            oTemp.MdiParent = Me.MdiParent
            oTemp.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>A global discount on the focused invoice, as FaktureSchedule gives it; its lines reload after.</summary>
    Private Sub cm_GlobPopust_Click(sender As Object, e As EventArgs) Handles cm_GlobPopust.Click
        Dim myZaglID As Integer = NullToNula(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        If myZaglID > 0 Then
            Dim cForm As New FaktureGlobaliPopustForm With {.myZagID = myZaglID, .MyCallBack = Sub() PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))), .Owner = Me}
            cForm.Show()
        End If
    End Sub

    ''' <summary>Splits the checked lines of the focused invoice into a new invoice (FaktureSplitForm), which is then added to the list.</summary>
    Private Sub cm_Split_Click(sender As Object, e As EventArgs) Handles cm_Split.Click
        If GVZag.FocusedRowHandle < 0 OrElse GVSta.RowCount = 0 Then Exit Sub
        Using f As New FaktureSplitForm With {.MyZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .MyStaDT = CType(GCSta.DataSource, DataTable),
                                              .MyCallBack = Sub(ID As String, isNoviDok As Boolean) PopulateCallBack(CInt(ID))}
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The labels of the listed invoices, as the list's context menu prints them (cm_LabelaDOC).</summary>
    Private Sub btnPrintLabele_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        cm_LabelaDOC_Click(sender, EventArgs.Empty)
    End Sub

    ''' <summary>The price-change record of the invoices (ZPC) on the focused invoice's day in its warehouse: the levelling report without a levelling (ZagID -1).</summary>
    Private Sub btnPrintZPC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintZPC.ItemClick
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim report As New RMNivelacijaReport(-1, CStr(GVZag.GetFocusedRowCellValue(colRMZ_DOK)), CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), _Konto, "")
        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
        tool.ShowRibbonPreview()
    End Sub

    ''' <summary>Lines of the focused invoice made by the service from the groups, makes, brands, makers, importers and ranks ticked in FaktureWizardStavki (its buyer, day and warehouse); the lines reload after.</summary>
    Private Sub btnServisKreiranjeStavkiWizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisKreiranjeStavkiWizard.ItemClick
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Using f As New FaktureWizardStavki With {.uZag = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .mySklad = _Konto, .myVS = VrstaSkladista, .myVD = vrstaDokumenta,
                                                 .myKupac = CStr(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)), .myNaDan = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .PopulateCallback = AddressOf PopulateCallBackPuniSTA}
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>Lines of the focused invoice from the warehouse's inventory differences on its day (FaktureInvRazlike); the lines reload after.</summary>
    Private Sub btnStavkeInvRazlike_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStavkeInvRazlike.ItemClick
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim zaZag As Integer = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Using f As New FaktureInvRazlike With {.ZagID = zaZag, .SkladID = _Konto, .VS = CShort(VrstaSkladista), .VD = CShort(vrstaDokumenta),
                                               .NaDan = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myCallBack = Sub() PopulateGridStavke(zaZag)}
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>A return of goods: the service sets the focused invoice's prices to those of the partner's earlier invoices (Fakture_PovratRobe_OsvjeziPredhodneCijene); the lines reload after.</summary>
    Private Sub cm_PovratRobe_Click(sender As Object, e As EventArgs) Handles cm_PovratRobe.Click
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        Dim zaZag As Integer = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Dim sMessage As String = String.Empty
        Dim client As New CloudRM.CloudRMClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            sMessage = client.Fakture_PovratRobe_OsvjeziPredhodneCijene(gFirmaGUID, zaZag, NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)), CShort(vrstaDokumenta))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage(Me.Name & "-PovratRobe", ex.ToString)
            Exit Sub
        End Try
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        PopulateGridStavke(zaZag)
    End Sub

    ''' <summary>
    ''' The focused invoice's lines to Excel (ExportToExcelForm, as the KIF export), each under the key the button
    ''' names (the code, the entered barcode or the replacement code; with the name for kljuc "SIFRANAZIV"), with
    ''' its quantity and price, as the contracts' lines are exported (ExportToExcelForm's UgovoriDobavljaci).
    ''' </summary>
    Private Sub ExportStavkiUExcel(ByVal kljuc As String, ByVal kolona As DevExpress.XtraGrid.Columns.GridColumn)
        If GVSta.RowCount = 0 Then Exit Sub
        Dim dt As New DataTable("Stavke")
        dt.Columns.Add(If(kljuc = "SIFRANAZIV", "ŠIFRA", kljuc), GetType(System.String))
        If kljuc = "SIFRANAZIV" Then dt.Columns.Add("NAZIV", GetType(System.String))
        dt.Columns.Add("KOLIČINA", GetType(System.Decimal))
        dt.Columns.Add("CIJENA", GetType(System.Decimal))
        For i As Integer = 0 To GVSta.RowCount - 1
            Dim dtRow As DataRow = dt.NewRow
            dtRow.Item(0) = NullToPrazno(GVSta.GetRowCellValue(i, kolona))
            If kljuc = "SIFRANAZIV" Then dtRow.Item("NAZIV") = NullToPrazno(GVSta.GetRowCellValue(i, colART_NAZIV))
            dtRow.Item("KOLIČINA") = NullToNula(GVSta.GetRowCellValue(i, colRMS_IZLAZ))
            dtRow.Item("CIJENA") = NullToNula(GVSta.GetRowCellValue(i, colRMS_VPC))
            dt.Rows.Add(dtRow)
        Next
        dt.AcceptChanges()
        Dim myShowExportDialog = New ExportToExcelForm With {.myFileName = "Export_Stavke_" & NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_DOK)).Replace("/", "_"), .inDT = dt}
        myShowExportDialog.Show()
    End Sub

    Private Sub btnExportExcelSifra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportExcelSifra.ItemClick
        ExportStavkiUExcel("ŠIFRA", colRMS_SIFRA)
    End Sub

    Private Sub btnExportExcelSifraNaziv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportExcelSifraNaziv.ItemClick
        ExportStavkiUExcel("SIFRANAZIV", colRMS_SIFRA)
    End Sub

    Private Sub btnExportExcelBarCode_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportExcelBarCode.ItemClick
        ExportStavkiUExcel("BARKOD", colRMS_UNESENIBARKOD)
    End Sub

    Private Sub btnExportExcelZamjenska_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportExcelZamjenska.ItemClick
        ExportStavkiUExcel("ZAMJENSKA", colART_ZAMJENSKI)
    End Sub

    ''' <summary>Another view of the article's info (comboInfoArtikla) reloads it, as on KalkulacijeForm.</summary>
    Private Sub comboInfoArtikla_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboInfoArtikla.SelectedIndexChanged
        If Not isLoading Then PrikaziInfoArtikla(txtSifra.Text)
    End Sub

    ''' <summary>
    ''' The article's last purchase in the warehouse (for the invoice's partner) and its stock, loaded on a thread
    ''' (classRMSta, as KalkulacijeForm loads them); they come back through PrikaziInfoZadnjaNabavaArtiklaCallBack2.
    ''' </summary>
    Private Sub PrikaziInfoArtikla(ByVal zaSifru As String)
        If String.IsNullOrEmpty(zaSifru) Then Return
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            memoInfoArtikla.Text = "..:: OFFLINE ::.."
            Return
        End If
        Dim clRMSta As New classRMSta(Me, "ZadnjaNabava", Name)
        Dim iTip As Integer = comboInfoArtikla.SelectedIndex
        Dim partner As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
        artikalInfoThread = New Threading.Thread(Sub() clRMSta.PrikaziInfoZadnjaNabavaArtiklaBezReportera(iTip, zaSifru, _Konto, partner))
        artikalInfoThread.IsBackground = True
        artikalInfoThread.Name = "ZadnjaNabava"
        artikalInfoThread.Start()
    End Sub

    ''' <summary>The article's info text and its stock in the warehouse (lblSkladRaspolozivo, which the line's save checks the quantity against). Public: classRMSta calls it by name.</summary>
    Public Sub PrikaziInfoZadnjaNabavaArtiklaCallBack2(msg As String, MinMarza As Decimal, Stanje As Decimal)
        memoInfoArtikla.Text = msg
        lblSkladRaspolozivo.Text = FormatNumber(Stanje, gK)
    End Sub
#End Region

#Region "Događaji bez rukovaoca, drugi prolaz"
    ''' <summary>True when a real header is focused (not the invalid handle or the auto-filter row), as the services check it.</summary>
    Private Function FokusiranaFaktura() As Boolean
        Return Not (GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle)
    End Function

    ''' <summary>The customs duties of the focused invoice (RMObracunCarinskihDadzbinaReport, read from the service's Report_UCD_ObracunCarineKodFakture), previewed as KalkulacijeForm previews its UCD reports.</summary>
    Private Sub btnCarinskeDadzbine_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCarinskeDadzbine.ItemClick
        If Not FokusiranaFaktura() Then Exit Sub
        Dim Izvjestaj As New RMObracunCarinskihDadzbinaReport(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), CStr(GVZag.GetFocusedRowCellValue(colRMZ_DOK)), CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)))
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj)
        printTool.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' The focused invoice's lines as an offer (FakturePonude_v1_v2, its export and print): version 1 without, version 2
    ''' with the last sale's price and discount; the rows are the invoice's price check (the service's rows that carry those
    ''' "last" columns, as RMKontrolaCijenaForm reads them for invoices).
    ''' </summary>
    Private Sub cm_ExportKaoPonuda_Click(sender As Object, e As EventArgs) Handles cm_ExportKaoPonuda_V1.Click, cm_ExportKaoPonuda_V2.Click
        If GVSta.RowCount = 0 OrElse Not FokusiranaFaktura() Then Exit Sub
        Using ponuda As New FakturePonude_v1_v2 With {.ver = If(sender Is cm_ExportKaoPonuda_V1, 1S, 2S),
                                                      .myDT = classServisiRM.KontrolaCijena_PopulateGrid_ZaFakture(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))}
            ponuda.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The selected invoices (or the focused one) printed through a document template of the invoice kind (5, "Faktura" in
    ''' the template editor), chosen in UgovoriTempleMedju, as RMNarudzbeKupacaForm's btn_Ugovori_Template prints its orders.
    ''' </summary>
    Private Sub btnUgovori_Template_ItemClick(sender As Object, e As EventArgs) Handles btnUgovori_Template.ItemClick, cm_FaktureTemplate.Click
        If GVZag.RowCount = 0 OrElse GVZag.FocusedRowHandle < 0 Then Exit Sub
        If GVZag.SelectedRowsCount = 0 Then
            WarningMessage(LR(175))
            Return
        End If
        Dim zags As String = CStr(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        If GVZag.SelectedRowsCount > 1 Then zags = String.Join(",", GVZag.GetSelectedRows().Select(Function(rh) CStr(GVZag.GetRowCellValue(rh, colRMZ_ID))))
        Dim MedjuIzbor As New UgovoriTempleMedju With {.Owner = Me, .myPrint_Tip = 5, .myPrint_Zags = zags}
        MedjuIzbor.Show()
        MedjuIzbor.BringToFront()
    End Sub

    ''' <summary>A handheld scanner's lines into the focused invoice (RMCitaciForm), as KalkulacijeForm and PrijenosniceForm take them into theirs.</summary>
    Private Sub btnMobilniCitaci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMobilniCitaci.ItemClick, btnServisiMobilniCitaci.ItemClick
        If Not FokusiranaFaktura() Then Exit Sub
        Using frmRMCitaci As New RMCitaciForm(CStr(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)), "Fakture")
            frmRMCitaci.SetCitaciCallBack = AddressOf MobilniCitaciCallBack
            frmRMCitaci.myNoviDok = False
            frmRMCitaci.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The read lines go to the service into the focused invoice (classServisiRM.MobilniCitaci_Faktura); its answer is shown and the lines reloaded.</summary>
    Private Sub MobilniCitaciCallBack(Model As Int16, DTStavke As DataTable, noviDok As Boolean)
        SetHourGlass(True)
        Dim mRet As String = classServisiRM.MobilniCitaci_Faktura(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), CInt(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)), CShort(VrstaSkladista), DTStavke, noviDok)
        If Not String.IsNullOrEmpty(mRet) Then MyNotePad(ParsirajCloudOdgovor(mRet))
        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
        SetHourGlass(False)
    End Sub

    ''' <summary>The screen over the whole working area below the ribbon, as KalkulacijeForm's and PrijenosniceForm's btnAutoSizeForme size theirs.</summary>
    Private Sub btnAutoSizeFrome_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutoSizeFrome.ItemClick
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100 - If(fmain.RibonAplikacije.Minimized, 0, 100)
        Me.Location = New Point(20, 10)
    End Sub

    ''' <summary>
    ''' With FEFO kind 3, the expiry label of a line whose five-character article has shelf-life days opens the article's
    ''' lots (FEFO3PregledArtikla), as PrijenosniceForm's and OstaliForm's lblRokTrajanja; the chosen lot's code comes back
    ''' with its expiry date (LocalFefo3CallBack).
    ''' </summary>
    Private Sub lblRokTrajanja_Click(sender As Object, e As EventArgs) Handles lblRokTrajanja.Click
        If GetFirma.PracenjeFEFO <> 3 OrElse txtSifra.Text.Length <> 5 Then Exit Sub
        Dim rowArt As DataRow = classArtikal.cacheArtikli.Rows.Find(txtSifra.Text)
        If rowArt Is Nothing OrElse NullToNula(rowArt("ART_DANITRAJANJA")) <= 0 Then Exit Sub
        Using f As New FEFO3PregledArtikla With {.mySifra = txtSifra.Text, .mySklad = _Konto, .myKol = CDec(ceKolicina.EditValue), .Owner = Me}
            f.myCallBack = New Fefo3SaveDelegat(AddressOf LocalFefo3CallBack)
            f.ShowDialog()
        End Using
    End Sub

    Private Sub LocalFefo3CallBack(ByVal Sifra As String, ByVal BarKod As String, ByVal Lot As String, ByVal isNew As Boolean)
        txtSifra.Focus()
        txtSifra.Text = Sifra
        If Sifra = "" Then Exit Sub
        txtSifra.SelectAll()
        ' The expiry date is read from the lot's code, so the text is set first.
        deRokTrajanja.EditValue = clsFEFO3.GetDateFromString(txtSifra.Text)
        ceKolicina.Focus()
        ceKolicina.SelectAll()
    End Sub
#End Region

End Class
