' Members of TouchPOSForm that its callers and its other pieces use but none declares.

Partial Public Class TouchPOSForm

    ''' <summary>True when the till is opened full-screen (POSKasaPuniEkran) rather than as an MDI child.</summary>
    Private mojPuniEkran As Boolean

    Public Sub New(ByVal PuniEkran As Boolean)
        InitializeComponent()
        mojPuniEkran = PuniEkran
    End Sub

    ''' <summary>A closed till frees MainForm's single instance, so the ribbon opens it again (as POSFormV3 does).</summary>
    Private Sub TouchPOSForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        fTouchPOS = Nothing
    End Sub

    ''' <summary>Binds an empty bill to the grid: the columns of tblRMSta without its rows, as POSFormV3 does.</summary>
    Private Sub BindGridRacuna()
        GCRacun.DataSource = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
    End Sub

    ''' <summary>
    ''' The waiters logged in at this till. It exists from the start, so PostaviPanelRad can count
    ''' it even when cards are not used.
    ''' </summary>
    Private mColKonobari As New colKonobari

    ''' <summary>
    ''' Saves the order of the table on the save thread: the bill copy in dtSnimanja with the
    ''' default payment dtNP, as an order document (30 + myVS, as the payment screen gets for
    ''' tables) of the logged-in waiter. PokreniSnimanjeEnd then prints the order and the coupons.
    ''' </summary>
    Private Sub SnimiNarudzbuStola(ByVal dtNP As DataTable, ByVal brojStolaNarudzbe As Integer)
        PokreniSnimanje(myKupac, String.Empty, String.Empty, GetKasa.Skladiste, GetKasa.Kasa, dtSnimanja, dtNP,
                        CShort(30 + myVS), CShort(brojStolaNarudzbe), New Guid(clKonobar.UserID), clKonobar)
    End Sub

#Region "Printanja - dopune"

    ''' <summary>The payment slip the fiscal drivers read: one row with the payment type and the amount paid.</summary>
    Private Shared Function UplatnicaNP(ByVal TipUplate As Short, ByVal IznosUplate As Decimal) As DataTable
        Dim DTNP As New DataTable("NP")
        DTNP.Columns.Add("TIP", GetType(Short))
        DTNP.Columns.Add("UPLATA", GetType(Decimal))
        DTNP.Rows.Add(TipUplate, IznosUplate)
        Return DTNP
    End Function

    ''' <summary>
    ''' Prints the bill on the Tring server. When the device answers OK, its receipt number goes
    ''' into the bill uZagID; otherwise the device's answer comes back in sMessage. The Tring
    ''' receipt carries no table, so Stol is not printed.
    ''' </summary>
    Private Sub PrintRacuna_TRING(ByVal uZagID As Integer, ByVal BrojRacuna As String, ByVal DTStavke As DataTable, ByVal TipUplate As Short, ByVal IznosUplate As Decimal, ByVal RFZaReklamirani As String, ByVal Stol As Short, ByRef sMessage As String)
        cTRING = New classTringXML(FiskOutG, CInt(FiskInG))
        Dim xml As IO.Stream = cTRING.PrintRacun(uZagID, String.Empty, RFZaReklamirani, myKupac.Kupac, DTStavke, UplatnicaNP(TipUplate, IznosUplate), myVS, BrojRacuna, sMessage)
        If String.IsNullOrEmpty(sMessage) Then
            cTRING.PosaljiServeru(xml, sMessage)
            If String.IsNullOrEmpty(sMessage) Then
                If cTRING.VrstaOdgovora = "OK" Then
                    UbaciBFuFakturu(uZagID, cTRING.NoviBF)
                Else
                    sMessage = cTRING.Odgovor
                End If
            End If
        End If
        If xml IsNot Nothing Then xml.Dispose()
        cTRING.Dispose()
    End Sub

    ''' <summary>
    ''' Prints the bill on a Tremol printer through its files; the receipt number is read from the
    ''' printer's reply by fswIn_Changed, as for the NSC printers.
    ''' </summary>
    Private Sub PrintRacuna_PELDETIX(ByVal uZagID As Integer, ByVal BrojRacuna As String, ByVal DTStavke As DataTable, ByVal TipUplate As Short, ByVal IznosUplate As Decimal, ByVal RFZaReklamirani As String, ByRef sMessage As String)
        cPELDETIX = New classPeldetixXML(FiskOutG)
        SlusajOdgovorTREMOLFiskalnihPrintera(Not String.IsNullOrEmpty(RFZaReklamirani), uZagID)
        cPELDETIX.PrintRacunPOS(myKupac, RFZaReklamirani, DTStavke, UplatnicaNP(TipUplate, IznosUplate), BrojRacuna, "", sMessage)
        cPELDETIX.Dispose()
        If Not String.IsNullOrEmpty(sMessage) AndAlso fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub

    ''' <summary>
    ''' Sends text to the till's fiscal device as a non-fiscal document. A fault comes back in
    ''' sMessage; devices without non-fiscal text (DOS, FISLINK, FLINK) print nothing.
    ''' </summary>
    Private Sub PrintNefiskalno_SviFiskalni(ByVal tekst As String, ByRef sMessage As String)
        Select Case FiskVrstaG
            Case FiskalniPrinter.TRING
                cTRING = New classTringXML(FiskOutG, CInt(FiskInG))
                Dim xml As IO.Stream = cTRING.stampatinefiskalnidokument(tekst)
                cTRING.PosaljiServeru(xml, sMessage)
                If xml IsNot Nothing Then xml.Dispose()
                cTRING.Dispose()
            Case FiskalniPrinter.PELDETIXTremol
                cPELDETIX = New classPeldetixXML(FiskOutG)
                cPELDETIX.NefiskalniTekst(tekst)
                cPELDETIX.Dispose()
            Case FiskalniPrinter.NSC
                cNSC = New classNSCtxt
                cNSC.NefiskalniTekst(FiskOutG, tekst, sMessage)
                cNSC.Dispose()
            Case FiskalniPrinter.CONFIG
                cCONFIG = New classConfig
                cCONFIG.NefiskalniTekst(FiskOutG, tekst, sMessage)
                cCONFIG.Dispose()
            Case FiskalniPrinter.ERP
                cERP = New classERPTXT
                cERP.NefiskalniTekst(FiskOutG, tekst, sMessage, True)
                cERP.Dispose()
            Case FiskalniPrinter.HCP
                Dim hcp As New classHCPxml(FiskOutG)
                hcp.NefiskalniTekst(tekst)
                hcp.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' The bill charged to a room: a non-fiscal slip on the fiscal device with the document number,
    ''' the room, the items and the total, signed by the guest.
    ''' </summary>
    Private Sub PrintRacunaNaSobu_SviFiskalni(ByVal DTStavke As DataTable, ByVal BrojRacuna As String, ByVal BrojSobe As String, ByRef sMessage As String)
        Dim sb As New System.Text.StringBuilder
        Dim ukupno As Decimal = 0
        sb.AppendLine("Račun br. " & BrojRacuna)
        sb.AppendLine("Soba: " & BrojSobe)
        sb.AppendLine(CStr(Now))
        For Each dr As DataRow In DTStavke.Rows
            StavkaNarudzbe(sb, dr("ART_NAZIV"), dr("RMS_IZLAZ"), Nothing)
            sb.AppendLine(Space(2) & "=" & FMDec(dr("RMS_IZLAZMPV"), 2))
            ukupno += FMDec(dr("RMS_IZLAZMPV"), 2)
        Next
        sb.AppendLine("TOTAL: " & FMDec(ukupno, 2))
        sb.AppendLine("Potpis:")
        PrintNefiskalno_SviFiskalni(sb.ToString, sMessage)
    End Sub

    ''' <summary>
    ''' The text of an order: Tekst as the payment screen made it, or, when it is empty, the items
    ''' now on the bill under the order number, the table and the waiter.
    ''' </summary>
    Private Function TekstNarudzbe(ByVal Tekst As String, ByVal BrojNarudzbe As String) As String
        If Not String.IsNullOrEmpty(Tekst) Then Return Tekst
        Dim sb As System.Text.StringBuilder = ZaglavljeNarudzbe(BrojNarudzbe, brojStola, clKonobar)
        For Each dr As DataRow In CType(GCRacun.DataSource, DataTable).Rows
            StavkaNarudzbe(sb, dr("ART_NAZIV"), dr("RMS_IZLAZ"), dr("RMS_DODATNIOPIS"))
        Next
        Return sb.ToString
    End Function

    ''' <summary>The head of an order or coupon: the document number, the table, the waiter and the time.</summary>
    Private Shared Function ZaglavljeNarudzbe(ByVal BrojDokumenta As String, ByVal BrojStola As Short, ByVal Konobar As classUser) As System.Text.StringBuilder
        Dim sb As New System.Text.StringBuilder
        sb.AppendLine("Narudzba: " & BrojDokumenta)
        sb.AppendLine(StoTable & ": " & BrojStola)
        sb.AppendLine(Konobar.Ime & " " & Konobar.Prezime)
        sb.AppendLine(CStr(Now))
        Return sb
    End Function

    ''' <summary>
    ''' One item of an order or coupon: the name cut to 25 characters and the quantity, as the
    ''' payment screen lists orders, with the instructions below.
    ''' </summary>
    Private Shared Sub StavkaNarudzbe(ByVal sb As System.Text.StringBuilder, ByVal Naziv As Object, ByVal Kolicina As Object, ByVal Instrukcije As Object)
        sb.AppendLine(" " & YXFisk(OcistiNazivZaFiskalne(Naziv), 25) & " " & FMDec(Kolicina, 2))
        If Not String.IsNullOrWhiteSpace(NullToPrazno(Instrukcije)) Then sb.AppendLine("   " & NullToPrazno(Instrukcije))
    End Sub

    ''' <summary>
    ''' Prints the order on the till's DOS printer: the text goes to a temp file that is copied to
    ''' the primary port, as the DOS receipt is copied to its port.
    ''' </summary>
    Private Sub PrintNarudzbe_DOS(ByVal Tekst As String, ByVal BrojNarudzbe As String)
        Dim fName As String = IO.Path.GetTempPath & "PCNarudzba.txt"
        IO.File.WriteAllText(fName, XYFisk(TekstNarudzbe(Tekst, BrojNarudzbe), True))
        Try
            IO.File.Copy(fName, GetKasa.PrimarniPort, True)
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>Prints the order on the OPOS printer named in the till's primary port.</summary>
    Private Sub PrintNarudzbe_OPOS(ByVal Tekst As String, ByVal BrojNarudzbe As String)
        PrintOPOS(GetKasa.PrimarniPort, TekstNarudzbe(Tekst, BrojNarudzbe), 1)
    End Sub

    ''' <summary>Prints the order on the fiscal device as a non-fiscal document.</summary>
    Private Sub PrintNarudzbe_SviFiskalni(ByVal Tekst As String, ByVal BrojNarudzbe As String)
        Dim sMessage As String = String.Empty
        PrintNefiskalno_SviFiskalni(TekstNarudzbe(Tekst, BrojNarudzbe), sMessage)
        If Not String.IsNullOrEmpty(sMessage) Then ErrorMessage(sMessage)
    End Sub

    ''' <summary>
    ''' Prints a text on the OPOS receipt printer of the given logical name, Kopija times: the
    ''' printer is opened, claimed and enabled for the print and released again. A fault is shown.
    ''' </summary>
    Private Sub PrintOPOS(ByVal LogickoIme As String, ByVal Tekst As String, ByVal Kopija As Integer)
        If String.IsNullOrWhiteSpace(LogickoIme) OrElse Kopija < 1 Then Exit Sub
        Try
            If PE Is Nothing Then PE = New Microsoft.PointOfService.PosExplorer
            Dim prn As Microsoft.PointOfService.PosPrinter = CType(PE.CreateInstance(PE.GetDevice(Microsoft.PointOfService.DeviceType.PosPrinter, LogickoIme)), Microsoft.PointOfService.PosPrinter)
            prn.Open()
            prn.Claim(1000)
            prn.DeviceEnabled = True
            For i As Integer = 1 To Kopija
                prn.PrintNormal(Microsoft.PointOfService.PrinterStation.Receipt, Tekst & vbLf)
            Next
            prn.DeviceEnabled = False
            prn.Release()
            prn.Close()
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the coupons of a saved bill: RedosljedPrinta (POS_VratiRedosljedPrintanjaKupona)
    ''' gives each item with its group's printers SKG_POS1/SKG_POS2 and their copies; each printer
    ''' gets one coupon with its items under the document, the table and the waiter.
    ''' </summary>
    Private Sub PrintKupone(ByVal RedosljedPrinta As DataTable, ByVal BrojStola As Short, ByVal BrojDokumenta As String, ByVal ZagID As Integer, ByVal Konobar As classUser)
        For Each strana As String() In {New String() {"SKG_POS1", "SKG_KOPIJE1"}, New String() {"SKG_POS2", "SKG_KOPIJE2"}}
            For Each printer As String In RedosljedPrinta.AsEnumerable.Select(Function(r) NullToPrazno(r(strana(0)))).Distinct.ToList
                If String.IsNullOrWhiteSpace(printer) Then Continue For
                Dim sb As System.Text.StringBuilder = ZaglavljeNarudzbe(BrojDokumenta, BrojStola, Konobar)
                Dim kopija As Integer = 0
                For Each dr As DataRow In RedosljedPrinta.Rows
                    If NullToPrazno(dr(strana(0))) <> printer Then Continue For
                    StavkaNarudzbe(sb, dr("ART_NAZIV"), dr("RMS_IZLAZ"), dr("RMS_DODATNIOPIS"))
                    kopija = CInt(NullToNula(dr(strana(1))))
                Next
                PrintOPOS(printer, sb.ToString, kopija)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Prints the coupons of a saved bill from its items on a background thread, so the till is
    ''' free at once; items of groups without a printer get no coupon.
    ''' </summary>
    Private Sub PrintKuponeAsync(ByVal DTStavke As DataTable, ByVal BrojStola As Short, ByVal BrojDokumenta As String, ByVal ZagID As Integer, ByVal Konobar As classUser)
        Dim RedosljedPrinta As DataTable = classPOSKasa.POS_VratiRedosljedPrintanjaKupona(DTStavke, GetKasa.Skladiste, GetKasa.Kasa)
        If RedosljedPrinta.Rows.Count = 0 Then Exit Sub
        Dim kuponiThread As New Threading.Thread(Sub() PrintKupone(RedosljedPrinta, BrojStola, BrojDokumenta, ZagID, Konobar))
        kuponiThread.IsBackground = True
        kuponiThread.Name = "Kuponi"
        kuponiThread.Start()
    End Sub

#End Region

#Region "Handlers"
    ''' <summary>
    ''' The till at its start: whether it works on a local SQL Server (CitanjeLokalnogSQLServera), the store and
    ''' its cards and an empty bill (ParametriCallBack), the fiscal device's state, the walk-in buyer and the
    ''' waiters' panel.
    ''' </summary>
    Private Sub TouchPOSForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        CitanjeLokalnogSQLServera()
        ParametriCallBack("")
        ProvjeraFiskalizacije()
        isLoading = False
        PostaviPraznogKupca()
        PostaviPanelRad(False)
    End Sub

    ''' <summary>
    ''' The till's store as after a change of its parameters (as POSForm's ParametriProcCallBack reads it): its
    ''' till and store rows, its kind, the cards of the articles priced in it and an empty bill.
    ''' </summary>
    Private Sub ParametriCallBack(ByVal Tekst As String)
        drSkladPOS = classSklad.cacheSkladPOS.Rows.Find(GetKasa.Skladiste)
        drProdavnica = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)
        If drSkladPOS IsNot Nothing Then myVS = CType(drSkladPOS("POS_VRSTA_SKLADISTA"), VrsteSkladista)
        dvArtikala = New DataView(classCjenovnik.PopulateArtikalaViseStavki_LINQ(GetKasa.Skladiste))
        GCArtikli.DataSource = dvArtikala
        BindGridRacuna()
        PostaviIznosRacuna()
    End Sub

    ''' <summary>The till's parameters (POSFormUpitna, as POSForm opens them, for the same rights); on save the till reads its store again.</summary>
    Private Sub btnParametri_Click(sender As Object, e As EventArgs) Handles btnParametri.Click
        If presretniEnterKartice Then Return
        If GetUser.UserRights(gFirmaGUID).Sistemski = 0 AndAlso GetUser.UserRights(gFirmaGUID).Racuni = 0 Then
            WarningMessage("Nemate dovoljna prava da otvorite parametre rada!")
            Exit Sub
        End If
        Dim frm As New POSFormUpitna(POSFormUpitna.Pozivalac.POSForma, GetUser.UserRights(gFirmaGUID).Sistemski) With {.SetCallBack = New SetNapomeneDelegat(AddressOf ParametriCallBack)}
        frm.Show(Me)
    End Sub

    ''' <summary>A waiter logs on (btnLogon) or off (btnLogOff) with his user name and password (POSFormAdminLogin checks them on the cloud).</summary>
    Private Sub btnLogon_Click(sender As Object, e As EventArgs) Handles btnLogon.Click, btnLogOff.Click
        If presretniEnterKartice Then Return
        prijavaKonobara = (sender Is btnLogon)
        Using frm As New POSFormAdminLogin With {.SetLogonCallback = New POSAdminLogonDelegat(AddressOf KonobarCallback)}
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' A waiter who logged on gets his button on the waiters' panel (in the look of btnK1); one who logged off
    ''' loses it. A failed check has shown its message already.
    ''' </summary>
    Private Sub KonobarCallback(ByVal logovaniUser As classUser, ByVal sMsg As String)
        If Not String.IsNullOrEmpty(sMsg) Then Exit Sub
        If prijavaKonobara Then
            If mColKonobari.Contains(logovaniUser.UserID) Then Exit Sub
            mColKonobari.Add(logovaniUser, logovaniUser.UserID)
            btnK = New DevExpress.XtraEditors.SimpleButton With {.Name = "btnK_" & logovaniUser.UserID, .Tag = logovaniUser.UserID,
                .Text = logovaniUser.Ime & " " & logovaniUser.Prezime, .Size = btnK1.Size, .Font = btnK1.Font,
                .Location = New Point(5 + ((mColKonobari.Count - 1) Mod 5) * (btnK1.Width + 6), 5 + ((mColKonobari.Count - 1) \ 5) * (btnK1.Height + 6))}
            AddHandler btnK.Click, AddressOf btnKonobar_Click
            pnlKonobariLogovani.Controls.Add(btnK)
        ElseIf mColKonobari.Contains(logovaniUser.UserID) Then
            mColKonobari.Remove(logovaniUser.UserID)
            pnlKonobariLogovani.Controls.RemoveByKey("btnK_" & logovaniUser.UserID)
            If clKonobar IsNot Nothing AndAlso clKonobar.UserID = logovaniUser.UserID Then clKonobar = Nothing
        End If
    End Sub

    ''' <summary>A logged-on waiter's button: the bill is his (clKonobar, shown in lblUser) and the till goes to the work panel.</summary>
    Private Sub btnKonobar_Click(sender As Object, e As EventArgs)
        If presretniEnterKartice Then Return
        clKonobar = mColKonobari(CStr(CType(sender, Control).Tag))
        lblUser.Text = clKonobar.Ime & " " & clKonobar.Prezime
        PostaviPanelRad(True)
    End Sub

    ''' <summary>
    ''' The fiscal bill of what is on the till's bill: the payment screen on its payment panel (the bill as one
    ''' receipt), which saves the receipt and prints it on the fiscal device (PlacanjeCallBackBezZatvaranjaNarudzbi);
    ''' then the next bill starts empty and the till goes back to the waiters.
    ''' </summary>
    Private Sub btnPrintFiskalni_Click(sender As Object, e As EventArgs) Handles btnPrintFiskalni.Click
        If presretniEnterKartice OrElse AdvGrid.RowCount = 0 Then Return
        trenutniDelegatPrinta = DelegatPrintaEnum.Racun
        Using TheForm As New TouchPlacanjeForm
            TheForm.bJedanRacun = True
            TheForm.myDTJednogRacuna = CType(GCRacun.DataSource, DataTable)
            TheForm.myVD = CType(20 + myVS, VrsteDokumenata)
            TheForm.myBrojStola = brojStola
            TheForm.mySkladiste = GetKasa.Skladiste
            TheForm.myKasa = GetKasa.Kasa
            TheForm.myNacin = 3
            TheForm.mySirinaRacuna = SirinaFiskalnogUredjaja_F(bJeLiAB)
            TheForm.SetPlacanjeVeciCallback = AddressOf PlacanjeCallBackBezZatvaranjaNarudzbi
            If TheForm.ShowDialog(Me) <> DialogResult.OK Then Return
        End Using
        BindGridRacuna()
        PostaviIznosRacuna()
        PostaviPanelRad(False)
    End Sub

    ''' <summary>A click on an article's card puts one piece of it on the bill (DodajStavku refuses an unknown or unpriced article).</summary>
    Private Sub GCArtikli_MouseClick(sender As Object, e As MouseEventArgs) Handles GCArtikli.MouseClick
        If e.Button <> MouseButtons.Left OrElse CView.FocusedRowHandle < 0 Then Exit Sub
        DodajStavku(NullToPrazno(CView.GetFocusedRowCellValue(colART_SIFRA)), "", 1D, 0D)
    End Sub

    ''' <summary>The articles' card pictures fetched so far, by code (Nothing for an article without one).</summary>
    Private slikeArtikala As New Dictionary(Of String, Image)

    ''' <summary>
    ''' The article card's picture (the unbound Image column): the small touch-screen picture that ArtikliForm and
    ''' FUCjenovnikForm keep for each article as its code plus "_TS" in the document manager's Artikli folder (where
    ''' classLoadImage fetches the plain one); each article's is fetched once, and none offline.
    ''' </summary>
    Private Sub CView_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles CView.CustomUnboundColumnData
        If Not e.IsGetData OrElse e.Column IsNot colImage OrElse gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
        Dim Sifra As String = NullToPrazno(CType(GCArtikli.DataSource, DataView)(e.ListSourceRowIndex)("ART_SIFRA"))
        If Not slikeArtikala.ContainsKey(Sifra) Then
            Dim slika As Image = Nothing
            Dim myService As New CloudDocumentManager.CloudDocumentManagerClient
            myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myService.ClientCredentials.UserName.Password = gAutoLoginPassword
            myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
            Dim retError As String = ""
            Try
                Dim bajtovi As Byte() = myService.DownloadDocument(gFirmaGUID, "Artikli\" & Sifra & "_TS" & GetFirma().ImageExtenzija, retError)
                myService.Close()
                If retError = "" AndAlso bajtovi IsNot Nothing AndAlso bajtovi.Length > 0 Then slika = Image.FromStream(New IO.MemoryStream(bajtovi))
            Catch ex As Exception
                myService.Abort()
                GlobalServiceMessage("TouchPOSForm-CView_CustomUnboundColumnData", ex.ToString)
            End Try
            slikeArtikala(Sifra) = slika
        End If
        e.Value = slikeArtikala(Sifra)
    End Sub
#End Region

End Class
