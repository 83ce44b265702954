' Members of FUFaktureForm that its callers and its own pieces use but none of its pieces declares (its Load, the
' header's new/edit/save/load, the line's edit), and the handlers of its events.

Partial Public Class FUFaktureForm

    ''' <summary>The document kind the screen works with, set by the caller before Show.</summary>
    Public Property VrstaDokumenta() As VrsteDokumenata
        Get
            Return myVrstaDokumenta
        End Get
        Set(ByVal value As VrsteDokumenata)
            myVrstaDokumenta = value
        End Set
    End Property

    ''' <summary>
    ''' The year box: the journal of the current year and the journal of earlier years (the two
    ''' entries cboGodina_EditValueChanged tells apart), then, online, the years that hold service
    ''' invoices of this kind.
    ''' </summary>
    Private Sub PopulateCboGodina()
        If xDTGodine Is Nothing Then xDTGodine = New DataTable("Godine")
        GodineThread = PopuniCboGodina(Me, cboGodina, xDTGodine, myVrstaDokumenta, AddressOf DisplayDataGodine, bDodaoGodineKol,
                                       "Dnevnik (Tekuća godina)", "Dnevnik (Tekuća godina)", "Dnevnik (Prethodne godine)", "Dnevnik (Prethodne godine)")
    End Sub

    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

    ''' <summary>
    ''' The invoice headers of the warehouse at once (classRMZag.PopulateGridZagFakt): both journal
    ''' entries load the journal (kind 0), another entry is read as FaktureForm's year box reads
    ''' it; the first header is focused.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)
        Dim tip, GOD, GOD1 As Int16
        If myPRIKAZ <> 0 Then GodineIzVrijednosti(cboGodina.EditValue, tip, GOD, GOD1)
        dtZag = classRMZag.PopulateGridZagFakt(CStr(mySklad), CShort(myVrstaDokumenta), tip, GOD1, GOD)
        VeziIFokusirajPrvi(GCZag, GVZag, dtZag)
        SetHourGlass(False)
    End Sub

    ''' <summary>The lines of one invoice (classRMSta.PopulateGridStaFakt) in both line grids, the first focused.</summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        dtSta = classRMSta.PopulateGridStaFakt(ZagID)
        GCSta2.DataSource = dtSta
        VeziIFokusirajPrvi(GCSta, GVSta, dtSta)
    End Sub

    Private Sub ButtonsEnabled()
        OmoguciDugmadDokumenta(myPRIKAZ = 0, GVZag.RowCount > 0, GVSta.RowCount > 0, btnNovoZaglavlje, btnIzmjeniZaglavlje, btnNovaStavka, btnIzmjeniStavku, btnKnjizi, btnPrint)
    End Sub

    ''' <summary>
    ''' Starts a new line of the focused invoice: cleared editors, a new clSta under a temporary
    ''' id. From the button (pritisnutoJeDugme) the line panel opens as well; ViseArtikalaCallback
    ''' calls it without, between its saved lines.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        zagID = GVZag.GetFocusedRowCellValue(colID)
        ClearStavke()
        If pritisnutoJeDugme Then LockBasicWindow(2)
        isNew = True
        clSta = New classRMSta()
        staID = NewInt()
        txtSifra.Focus()
    End Sub

    ''' <summary>The answer of classRMSnimiZagAsync for a saved header.</summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        If ZavrsiSnimanjeReda(GVZag, colID, OldID, newID, sMessage) Then btnNovaStavka.Enabled = True
    End Sub

#Region "Zaglavlje i stavke"
    ''' <summary>
    ''' The screen's start, as its siblings FaktureForm and FaktureSchedule start: quantities with at
    ''' most 3 decimals, the layout files of this document kind, the tariff and currency lookups, the
    ''' year box on the journal and the headers of warehouse 1 (the one its print, posting and
    ''' services use), with the lines of the first.
    ''' </summary>
    Private Sub FUFaktureForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        mySklad = 1
        myGK = Math.Min(gK, 3)
        putDoXMLFaz = String.Format("{0}\Line_FUFaktZag_{1}.xml", My.Computer.FileSystem.SpecialDirectories.MyDocuments, CShort(myVrstaDokumenta))
        putDoXMLFas = String.Format("{0}\Line_FUFaktSta_{1}.xml", My.Computer.FileSystem.SpecialDirectories.MyDocuments, CShort(myVrstaDokumenta))
        LoadUserSettings()
        LookUpTarifa.Properties.DataSource = classTarife.PopulateLookUpTarife()
        LookUpTarifa.Properties.ValueMember = "VM"
        LookUpTarifa.Properties.DisplayMember = "VM"
        LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta
        LookUpValuta.Properties.ValueMember = "VALUTA"
        LookUpValuta.Properties.DisplayMember = "DISPLAY"
        LockBasicWindow(0)
        myPRIKAZ = 0
        PopulateCboGodina()
        PopulateGridZaglavlja()
        isLoading = False
        If GVZag.FocusedRowHandle >= 0 Then PopulateGridStavke(GVZag.GetFocusedRowCellValue(colID))
        ButtonsEnabled()
    End Sub

    ''' <summary>A new invoice (or pro-forma) of the warehouse under a temporary id, dated today with the next free number; btnSnimiZag saves it.</summary>
    Private Sub NovoZaglavlje()
        If Not btnNovoZaglavlje.Enabled Then Exit Sub
        ClearZaglavlje()
        isNew = True
        clZag = New classRMZag
        zagID = NewInt()
        deDatum.EditValue = Today
        txtBroj.Text = clZag.DajMiNoviBrojFakture(mySklad, Year(Now), myVrstaDokumenta, False, "")
        LockBasicWindow(1)
        txtBroj.Focus()
    End Sub

    ''' <summary>Opens the focused invoice's header for changes.</summary>
    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled OrElse GVZag.FocusedRowHandle < 0 Then Exit Sub
        ClearZaglavlje()
        LoadZaglavlje()
        isNew = False
        LockBasicWindow(1)
        txtBroj.Focus()
    End Sub

    ''' <summary>Reads the focused invoice (classRMZag) into its header editors, the inverse of SnimiZaglavlje.</summary>
    Private Sub LoadZaglavlje()
        zagID = GVZag.GetFocusedRowCellValue(colID)
        myFazRowIndex = GVZag.FocusedRowHandle
        clZag = New classRMZag(zagID)
        isLoading = True
        txtBroj.Text = clZag.P03_RMZ_DOK
        deDatum.EditValue = clZag.P04_RMZ_DATDOK
        txtObrJed.Text = NullToPrazno(clZag.P08_RMZ_OBRJED)
        lbnObrJed.Text = NullToPrazno(clZag.F08_OBRJEDNAZIV)
        If myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then ComboVrstaFakture.EditValue = clZag.P10_RMZ_PodVD
        txtNapomena.Text = clZag.P12_RMZ_NAPOMENA
        txtKupac.Text = clZag.P13_RMZ_PARTNER
        lbnKupac.Text = NullToPrazno(clZag.F13_PARTNERNAZIV)
        txtKontoPar.Text = clZag.P14_RMZ_KONTOPAR
        lbnKontoPar.Text = NullToPrazno(clZag.F14_KONTOPARNAZIV)
        deDPO.EditValue = clZag.P17_RMZ_DPO
        txtDpoDani.Text = DateDiff(DateInterval.Day, clZag.P04_RMZ_DATDOK, clZag.P17_RMZ_DPO)
        txtBF.Text = clZag.P26_RMZ_BF
        txtBFStornoDokumenta.Text = clZag.P27_RMZ_RF
        LookUpValuta.EditValue = clZag.P40_RMZ_VALUTA
        partnerKnjigaKIF = clZag.P23_RMZ_PDVKNJIGA
        isLoading = False
    End Sub

    ''' <summary>
    ''' Checks the header as FaktureForm does (number, date, buyer and account given; a typed buyer,
    ''' account or unit that names nothing; the number free in the year), fills clZag and sends it
    ''' (classRMSnimiZagAsync, kind 1, with the default payment methods when none are entered). A new
    ''' invoice joins the grid under its temporary id, which SnimiZagEnd replaces.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim poruka As New System.Text.StringBuilder, nepoznate As New System.Text.StringBuilder
        Dim lFocus As Control = Nothing
        Dim obavezna As Control() = {txtBroj, deDatum, txtKupac, txtKontoPar}, labeleObaveznih As Control() = {lblBroj, lblDatum, lblKupac, lblKontoPar}
        For i As Integer = 0 To obavezna.Length - 1
            If Not String.IsNullOrWhiteSpace(obavezna(i).Text) Then Continue For
            If poruka.Length = 0 Then poruka.AppendLine(LR(176)) 'Morate upisati :
            poruka.AppendLine(" - " & labeleObaveznih(i).Text)
            If lFocus Is Nothing Then lFocus = obavezna(i)
        Next
        Dim sifre As Control() = {txtKupac, txtKontoPar, txtObrJed}, nazivi As Control() = {lbnKupac, lbnKontoPar, lbnObrJed}, labeleSifri As Control() = {lblKupac, lblKontoPar, lblObrJed}
        For i As Integer = 0 To sifre.Length - 1
            If String.IsNullOrWhiteSpace(sifre(i).Text) OrElse Not String.IsNullOrWhiteSpace(nazivi(i).Text) Then Continue For
            If nepoznate.Length = 0 Then nepoznate.AppendLine(LR(177)) 'Ne postoji šifra u :
            nepoznate.AppendLine(" - " & labeleSifri(i).Text)
            If lFocus Is Nothing Then lFocus = sifre(i)
        Next
        If lFocus IsNot Nothing Then
            WarningMessage(poruka.ToString & nepoznate.ToString & vbCrLf & LR(352)) 'Molim Vas provjerite podatke !
            lFocus.Focus()
            Return False
        End If
        If clZag.DaLiFakturaSaOvimBrojemVecPostoji(mySklad, zagID, txtBroj.Text, Year(CDate(deDatum.EditValue)), myVrstaDokumenta) Then
            WarningMessage(LR(If(myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture, 1274, 1558))) 'U ovoj godini već postoji faktura/predračun sa istim brojem !
            txtBroj.Focus()
            Return False
        End If
        If LookUpValuta.EditValue Is Nothing Then LookUpValuta.EditValue = GetFirma.DomVal
        If deDPO.Text = "" Then deDPO.EditValue = deDatum.EditValue

        With clZag
            .P01_RMZ_ID = zagID
            .P02_RMZ_SKLADISTE = mySklad
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .P09_RMZ_VD = myVrstaDokumenta
            .P10_RMZ_PodVD = If(myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture, ComboVrstaFakture.EditValue, 0)
            .P11_RMZ_OTAC_ID = If(isNew, 0, GVZag.GetFocusedRowCellValue(colOTAC_ID))
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P13_RMZ_PARTNER = txtKupac.Text
            .F13_PARTNERNAZIV = lbnKupac.Text
            .P14_RMZ_KONTOPAR = txtKontoPar.Text
            .F14_KONTOPARNAZIV = lbnKontoPar.Text
            .P15_RMZ_PRIMALAC = txtKupac.Text
            .P17_RMZ_DPO = CDate(deDPO.EditValue)
            .P23_RMZ_PDVKNJIGA = partnerKnjigaKIF
            .P26_RMZ_BF = txtBF.Text
            .P27_RMZ_RF = txtBFStornoDokumenta.Text
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = LookUpValuta.EditValue
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
        End With

        Dim Snimi As New classRMSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower, "", "")
        Snimi.iTip = 1
        Snimi.pomocniDT = If(dtNP Is Nothing OrElse dtNP.Rows.Count = 0, classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.VeleprodajnoSkladiste), dtNP)
        Snimi.oldID = zagID
        SnimiZagThread = PokreniUPozadini(AddressOf Snimi.SnimiZag, "SnimiRMZag")

        If isNew Then
            dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        Else
            clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
        End If
        GCZag.RefreshDataSource()
        If isNew Then GVZag.FocusedRowHandle = GVZag.LocateByValue(0, colID, zagID)
        Return True
    End Function

    ''' <summary>Loads the focused line into the editors; from the button the line panel opens for changes.</summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If (pritisnutoJeDugme AndAlso Not btnIzmjeniStavku.Enabled) OrElse GVSta.FocusedRowHandle < 0 Then Exit Sub
        zagID = GVZag.GetFocusedRowCellValue(colID)
        ClearStavke()
        staID = CInt(GVSta.GetFocusedRowCellValue(colRMS_ID))
        myFasRowIndex = GVSta.FocusedRowHandle
        clSta = New classRMSta(staID)
        isLoading = True
        txtSifra.EditValue = clSta.P03_RMS_SIFRA
        ceKolicina.EditValue = FMDec(clSta.P05_RMS_IZLAZ, myGK)
        ceVPC.EditValue = FMDec(clSta.P11_RMS_VPC, gZ)
        ceMPC.EditValue = FMDec(clSta.P12_RMS_MPC, 2)
        cePopustPos.EditValue = FMDec(clSta.P13_RMS_POPUSTPOS, 2)
        LookUpTarifa.EditValue = clSta.P17_RMS_TARIFA
        txtPorezPos.EditValue = clSta.P18_RMS_POREZPOS
        txtDodatniOpis.EditValue = clSta.P33_RMS_DODATNIOPIS
        isLoading = False
        PostaviStvariZaArtikal(clSta.P03_RMS_SIFRA, False)
        PreracunStavki(ceMPC)
        isNew = False
        If pritisnutoJeDugme Then LockBasicWindow(2)
        txtSifra.Focus()
    End Sub
#End Region

#Region "Handlers"
    ''' <summary>The lines of the focused invoice, as FaktureForm shows them.</summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading Then Exit Sub
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colID))
        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub

    Private Sub btnNovoIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click, btnIzmjeniZaglavlje.Click
        If sender Is btnNovoZaglavlje Then NovoZaglavlje() Else IzmjeniZaglavlje()
    End Sub

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If Not SnimiZaglavlje() Then Exit Sub
        Sviraj("STAVKA")
        LockBasicWindow(0)
        ButtonsEnabled()
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub GCZagGCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick, GCSta.DoubleClick
        If sender Is GCZag AndAlso FaktureForm.KliknutRed(GVZag, GCZag) Then IzmjeniZaglavlje()
        If sender Is GCSta AndAlso FaktureForm.KliknutRed(GVSta, GCSta) Then IzmjeniStavku(True)
    End Sub

    Private Sub GVZagGVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown, GVSta.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If sender Is GVZag Then IzmjeniZaglavlje() Else IzmjeniStavku(True)
    End Sub

    Private Sub GVZagGVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown, GVSta.MouseDown
        FaktureForm.PokaziMenuKolona(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
        ' A left press on the headers is where a drag of the invoice may start (GVZag_MouseMove, dragHitInfo), as on FaktureForm.
        If sender Is GVZag AndAlso e.Button = MouseButtons.Left Then dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
    End Sub

    ''' <summary>Dragging a header row carries the invoice as FaktureForm's headers do ("RMZ_ID|RMZ_SKLADISTE", Move).</summary>
    Private Sub GVZag_MouseMove(sender As Object, e As MouseEventArgs) Handles GVZag.MouseMove
        FaktureForm.PrevuciZaglavlje(GVZag, dragHitInfo, e)
    End Sub
#End Region

#Region "Servisi"
    ''' <summary>
    ''' Invoices from pro-formas (or, on the pro-forma screen, the pro-formas themselves) through
    ''' FaktureServisiForm for service invoices (isFU, warehouse 1 as the screen's other pieces use);
    ''' a created invoice comes back through PopulateCallBack.
    ''' </summary>
    Private Sub btnServisPredracuni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPredracuni.ItemClick
        Using FS As New FaktureServisiForm With {.myVrstaDokumenta = myVrstaDokumenta, .myVrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste,
                                                 .mySkladiste = 1, .isFU = True, .myPosiljalac = "Fakture"}
            If GVZag.FocusedRowHandle >= 0 AndAlso myVrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Then FS.myID = GVZag.GetFocusedRowCellValue(colID)
            FS.SetPopulateRMCallBack = AddressOf PopulateCallBack
            FS.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>Copies of the warehouse's pro-formas chosen in FUKopiranjePredracuna, dated as it says; the headers reload through PopulateCallbackPuni.</summary>
    Private Sub btnKopriranjePredracuna_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKopriranjePredracuna.ItemClick
        Using f As New FUKopiranjePredracuna With {.mySkladID = mySklad, .myCallBack = AddressOf PopulateCallbackPuni}
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Cm_NovaFakturaizPredrn_Click(sender As Object, e As EventArgs) Handles Cm_NovaFakturaizPredrn.Click
        btnServisPredracuni_ItemClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' A new invoice made from auxiliary documents (novi), or lines of the focused invoice from them,
    ''' through PomDokServis as FaktureForm's services 20 and 21 do; the headers reload through
    ''' PopulateCallbackPuni.
    ''' </summary>
    Private Sub PomocniDokumenti(ByVal novi As Boolean)
        Using fZelja As New PomDokServis With {.myVD = myVrstaDokumenta, .myVS = VrsteSkladista.VeleprodajnoSkladiste, .mySklad = mySklad, .myCallBack = AddressOf PopulateCallbackPuni,
                                               .myZagID = If(GVZag.FocusedRowHandle >= 0, CInt(GVZag.GetFocusedRowCellValue(colID)), 0), .myDT = GCZag.DataSource, .myIsNew = novi}
            fZelja.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnIzPomocnih_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovaFakturaIzPomocnih.ItemClick, btnServisiFakturaIzPomocnih.ItemClick
        PomocniDokumenti(e.Item Is btnNovaFakturaIzPomocnih)
    End Sub
#End Region

#Region "Kopije"
    ''' <summary>
    ''' A copy of the focused invoice, or (jeLiStorno) its storno, as FaktureForm's KreirajKopijuDokumenta makes it: the
    ''' header read back (LoadZaglavlje), dated today with the next free number and the same payment days, a storno as a
    ''' complaint invoice whose RF is the original's BF ("1" when it has none); it is saved at once with the default
    ''' payment methods (classRMSnimiZagAsync.SnimiZagSync) and the original's lines are copied to it on the service
    ''' (classRMSnimiStaAsync.SnimiStaPrekoCopy, the storno's with the opposite sign); the new invoice is focused.
    ''' </summary>
    Private Sub KreirajKopijuDokumenta(ByVal jeLiStorno As Boolean)
        If GVZag.FocusedRowHandle < 0 OrElse gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub
        Dim Msg As String = String.Empty
        LoadZaglavlje()
        Dim pZagID As Integer = zagID
        Dim dani As Long = DateDiff(DateInterval.Day, clZag.P04_RMZ_DATDOK, clZag.P17_RMZ_DPO)
        isLoading = True
        ComboVrstaFakture.SelectedIndex = If(jeLiStorno, VrsteFaktureIndex.ReklamiranaFaktura, VrsteFaktureIndex.NormalnaFaktura)
        isLoading = False
        With clZag
            .P03_RMZ_DOK = .DajMiNoviBrojFakture(mySklad, Year(Now), myVrstaDokumenta, False, "")
            .P04_RMZ_DATDOK = Today
            .P17_RMZ_DPO = DateAdd(DateInterval.Day, dani, Today)
            .P05_RMZ_VN = String.Empty
            .P06_RMZ_NALOG = String.Empty
            .P07_RMZ_DATNALOG = Nothing
            .P10_RMZ_PodVD = If(myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture, ComboVrstaFakture.EditValue, 0)
            .P11_RMZ_OTAC_ID = 0
            .P27_RMZ_RF = If(Not jeLiStorno, String.Empty, If(String.IsNullOrWhiteSpace(.P26_RMZ_BF), "1", .P26_RMZ_BF))
            .P26_RMZ_BF = String.Empty
            .P37_RMZ_KNJIZENO = False
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
        End With
        zagID = NewInt()
        Dim Snimi As New classRMSnimiZagAsync(True, clZag, "", "") With {.oldID = zagID, .iTip = 1,
            .pomocniDT = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.VeleprodajnoSkladiste)}
        zagID = Snimi.SnimiZagSync(Msg)
        clZag.P01_RMZ_ID = zagID
        If String.IsNullOrWhiteSpace(Msg) Then Msg = New classRMSnimiStaAsync().SnimiStaPrekoCopy(pZagID, zagID, If(jeLiStorno, -1D, 1D))
        If Not String.IsNullOrWhiteSpace(Msg) Then
            WarningMessage(Msg)
            Exit Sub
        End If
        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()
        GVZag.FocusedRowHandle = GVZag.LocateByValue(0, colID, zagID)
    End Sub

    Private Sub btnKopiranjeDokumenta_ItemClick(sender As Object, e As EventArgs) Handles btnKopiranjeDokumenta.ItemClick, cm_kopiranje.Click
        KreirajKopijuDokumenta(False)
    End Sub

    Private Sub btnServisiKreiranjeStornoFakture_ItemClick(sender As Object, e As EventArgs) Handles btnServisiKreiranjeStornoFakture.ItemClick, cm_KreirajStornoDok.Click
        KreirajKopijuDokumenta(True)
    End Sub

    ''' <summary>The purchase prices of the focused invoice's lines taken from the price list on the service, then its lines again, as FaktureForm's service 9.</summary>
    Private Sub cm_PreuzmiNC_Click(sender As Object, e As EventArgs) Handles cm_PreuzmiNC.Click
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        SetHourGlass(True)
        Dim odgovor As String = classServisiRM.OsvjeziNCizCjenovnika(GVZag.GetFocusedRowCellValue(colID))
        If Not String.IsNullOrEmpty(odgovor) Then WarningMessage(odgovor) Else PopulateGridStavke(GVZag.GetFocusedRowCellValue(colID))
        SetHourGlass(False)
    End Sub

    ''' <summary>The serial numbers of the focused invoice (EvidencijaSerBrForm, the whole document), as FaktureForm's service 2 opens them (online only).</summary>
    Private Sub cm_SerBr_Click(sender As Object, e As EventArgs) Handles cm_SerBr.Click
        If gOnlineOffLine <> OnlineOffLine.OnLine OrElse GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim EvSerBr As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 0, .myStaID = -1, .myZagID = GVZag.GetFocusedRowCellValue(colID),
                                                     .myKonto = mySklad, .myDok = GVZag.GetFocusedRowCellValue(colDOK), .myDatDok = GVZag.GetFocusedRowCellValue(colDATDOK), .myVD = myVrstaDokumenta}
        EvSerBr.Show()
    End Sub
#End Region

#Region "Dokumenti"
    ' The icon (DOCFLAG) the header grid shows for an attached document of this extension; any other is 5.
    Private Shared ReadOnly DocFlagPoEkstenziji As New Dictionary(Of String, Short)(StringComparer.OrdinalIgnoreCase) From {
        {".doc", 6}, {".docx", 6}, {".xls", 2}, {".xlsx", 2}, {".pdf", 4}, {".jpg", 3}, {".png", 3}, {".zip", 7}, {".rar", 7}}

    ''' <summary>Shows a document attached to the header row red: its icon and its link ("folder/name").</summary>
    Private Sub OznaciDokument(ByVal red As Integer, ByVal dokument As String)
        Dim flag As Short = 5
        DocFlagPoEkstenziji.TryGetValue(IO.Path.GetExtension(dokument), flag)
        GVZag.SetRowCellValue(red, col_DOCFLAG, flag)
        GVZag.SetRowCellValue(red, colRMZ_DDC, dokument)
    End Sub

    ''' <summary>Attaches a file to the focused invoice through the document manager (kind 2, as FaktureForm does); the first file chosen is shown.</summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim naslov As String = LR(80, -1) & ": " & GVZag.GetFocusedRowCellValue(colDOK) & " (" & GVZag.GetFocusedRowCellValue(colDATDOK) & ")"
        Dim dokument As String = classDocumentManager.Browse(2, CInt(GVZag.GetFocusedRowCellValue(colID)), naslov)
        If String.IsNullOrWhiteSpace(dokument) OrElse dokument.StartsWith("ERROR:") Then Exit Sub
        OznaciDokument(GVZag.FocusedRowHandle, dokument.Split("|"c)(0))
    End Sub

    ''' <summary>Attaches a document already uploaded to the temporary folder (DocManUploadTempForm); it comes back through UploadIztempCallback.</summary>
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_newTemp.Click
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim opis As String = "D: " & GVZag.GetFocusedRowCellValue(colDOK) & " " & GVZag.GetFocusedRowCellValue(colDATDOK) & " (" & GVZag.GetFocusedRowCellValue(colKUPACID) & ")"
        Using frm As New DocManUploadTempForm With {.NoviOpis = opis, .Vrsta = 2, .DocID = CInt(GVZag.GetFocusedRowCellValue(colID)), .SetDocCallback = AddressOf UploadIztempCallback}
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The automatic invoices' overview, as FaktureForm's same menu item opens it (online only).</summary>
    Private Sub cm_autoFakture_Click(sender As Object, e As EventArgs) Handles cm_autoFakture.Click
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        Dim pregled As New AutoFakturePregledForm With {.MdiParent = Me.MdiParent}
        pregled.Show()
    End Sub

    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        Dim red As Integer = GVZag.LocateByValue(0, colID, CInt(zaID))
        If red >= 0 Then OznaciDokument(red, NoviDoc)
    End Sub
#End Region

End Class
