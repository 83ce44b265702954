' Members of POSForm that its callers and its other pieces use but none declares.

Partial Public Class POSForm

    ''' <summary>Where a non-fiscal receipt goes (as KomeNarudzba does for an order in TouchPOSForm).</summary>
    Private Enum KomeRacun
        OPOS
        DOS
        Fiskalni
    End Enum

    ''' <summary>Hands text read on another thread (a serial device) to the form's thread.</summary>
    Private Delegate Sub AccessFormMarshalDelegate(ByVal tekst As String)

    ''' <summary>True when the till is opened full-screen (POSKasaPuniEkran) rather than as an MDI child.</summary>
    Private mojPuniEkran As Boolean

    ''' <summary>The progress windows of the till (the pump totals, the exchange of receipts).</summary>
    Private fPomForm As PomocnaShowForm
    Private fPom2Form As PomocnaShow2Form

    Public Sub New(ByVal PuniEkran As Boolean)
        InitializeComponent()
        mojPuniEkran = PuniEkran
        putDoXML = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_POSForm.xml"
    End Sub

    ''' <summary>Shows the receipt total in the total label.</summary>
    Private Sub PostaviIznos(ByVal iznos As Decimal)
        lblZbir.Text = FormatNumber(iznos, 2)
    End Sub

    ''' <summary>Sets the walk-in buyer (the company's generic retail partner), as TouchPOSForm does.</summary>
    Private Sub PostaviPraznogKupca()

        ' ovako se postavlja prazan kupac
        If isLoading = True Then
            Exit Sub
        End If

        ' GenerickiPartnerMaloprodaje must exist in cachePartneri, otherwise Rows.Find returns
        ' Nothing and the name lookup throws.
        myKupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.NazivKupca = CStr(classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV"))
        myKupac.DPOKupac = 0
        myKupac.DrzavaKupac = GetFirma.DrzavaID
        myKupac.KnjigaKIFKupac = "1976"
        myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
        myKupac.KupacUpozorenje = ""

        ' ovdje sada ocitati obrjed i poslati ga u fakturu
        Dim ObrJed As String = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))
        ' The walk-in buyer has no partner unit of its own, so the fallback starts at the
        ' warehouse's SKH_OBRJED.
        If String.IsNullOrEmpty(ObrJed) = True Then
            Dim stepen As String = ""
            ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
        End If

        myKupac.ObrJedPartner = ObrJed
        myKupac.Primalac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.PrimalacOpis = CStr(classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV"))
        ' Fixed placeholder identifiers and address for the walk-in buyer.
        myKupac.JIB = "0000000000000"
        myKupac.PIB = "000000000000"
        myKupac.ZIP = "71000"
        myKupac.Adresa = "Ulica"
        myKupac.Grad = "Sarajevo"
        myKupac.TipPartnera = ""
    End Sub

    ''' <summary>Binds an empty receipt to the grid: the columns of tblRMSta without its rows, as POSFormV3 does.</summary>
    Private Sub BindOsnovniGrid()
        GCC.DataSource = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
    End Sub

#Region "Unos stavki"

    ''' <summary>
    ''' Adds the article in myArtikalStruktura (or, when none is loaded, the code in txtSifra) to the
    ''' receipt with the quantity and discount of the entry fields, computed by classRMSta as the
    ''' coupon and the touch till compute a line. A line of the same article, price and discount takes
    ''' the quantity instead, unless NovaStavka, the till's NeSastavljajStavke or a print order (fuel
    ''' lines 10 and 20) asks for a line of its own.
    ''' </summary>
    Private Sub DodajStavku(ByVal NovaStavka As Boolean, ByVal PrintOrder As Integer)
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, GetKasa.Skladiste, True)
            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then Exit Sub
        End If
        If GCC.DataSource Is Nothing Then BindOsnovniGrid()
        Dim dtRacun As DataTable = CType(GCC.DataSource, DataTable)

        ' A bar code of a pack multiplies the quantity and may carry its own discount.
        Dim kolicina As Decimal = NullToNula(ceKolicina.EditValue)
        If myBarKodMultiplikator > 1 Then kolicina *= myBarKodMultiplikator
        Dim popust As Decimal = NullToNula(cePopust.EditValue)
        If myBarKodPopust <> 0 Then popust = myBarKodPopust

        Dim drStavka As DataRow = Nothing
        If Not NovaStavka AndAlso Not GetKasa.NeSastavljajStavke AndAlso PrintOrder = 0 Then
            For Each dr As DataRow In dtRacun.Rows
                If NullToPrazno(dr("RMS_SIFRA")) = myArtikalStruktura.Sifra AndAlso NullToNula(dr("RMS_POPUSTPOS")) = FMDec(popust, 2) AndAlso
                    NullToNula(dr("RMS_MPC")) = FMDec(myArtikalStruktura.MPC, 2) Then
                    drStavka = dr
                    kolicina += NullToNula(dr("RMS_IZLAZ"))
                    Exit For
                End If
            Next
        End If

        Dim sta As classRMSta = IzracunajStavku(myArtikalStruktura.Sifra, kolicina, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC, popust, CDec(myArtikalStruktura.PorezPos))

        If drStavka Is Nothing Then
            drStavka = dtRacun.NewRow
            drStavka("RMS_ID") = NewInt()
            drStavka("RMZ_ID") = -1
            drStavka("RMS_SIFRA") = myArtikalStruktura.Sifra
            drStavka("ART_KATBR") = NullToPrazno(myArtikalStruktura.KatBr)
            drStavka("ART_NAZIV") = myArtikalStruktura.Naziv
            drStavka("RMS_TARIFA") = myArtikalStruktura.Tarifa
            drStavka("RMS_POREZPOS") = FMDec(CDec(myArtikalStruktura.PorezPos), 2)
            drStavka("RMS_POPUSTOPIS") = NullToPrazno(myArtikalStruktura.PopustOpis)
            drStavka("RMS_POPUSTRACUNICA") = NullToPrazno(myArtikalStruktura.PopustRacunica)
            drStavka("ART_POS_PLUKASE") = myArtikalStruktura.POS_PLUKase
            drStavka("ART_JM") = NullToPrazno(myArtikalStruktura.JM)
            drStavka("RMS_UNESENIBARKOD") = NullToPrazno(myArtikalStruktura.BarKodPronadjeni)
            drStavka("RMS_POS_PRINTORDER") = PrintOrder
            drStavka("RMS_POS_UDIOZAVODA") = myArtikalStruktura.UdioZavoda
            drStavka("RMS_SERBR") = ""
            drStavka("RMS_POS_DOKTOR") = ""
            drStavka("RMS_STATUS") = 0
            drStavka("RMS_DODATNIOPIS") = NullToPrazno(myArtikalStruktura.DodatniOpisStavke)
            drStavka("ART_GRUPA") = myArtikalStruktura.GrupaID
            dtRacun.Rows.Add(drStavka)
        End If
        drStavka("RMS_IZLAZ") = FMDec(kolicina, gK)
        drStavka("RMS_NC") = FMDec(sta.P09_RMS_NC, gNC)
        drStavka("RMS_MARZA") = FMDec(sta.P10_RMS_MARZA, gZ)
        drStavka("RMS_VPC") = FMDec(sta.P11_RMS_VPC, gZ)
        drStavka("RMS_POREZ") = FMDec(sta.P19_RMS_POREZ, 10)
        drStavka("RMS_MPC") = FMDec(sta.P12_RMS_MPC, 2)
        drStavka("RMS_POPUSTPOS") = FMDec(sta.P13_RMS_POPUSTPOS, 2)
        drStavka("RMS_POPUSTV") = FMDec(sta.P14_RMS_POPUSTV, 2)
        UpisiVrijednostiStavke(drStavka, sta)

        GCC.RefreshDataSource()
        PostaviIznos(FMDec(CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString), 2))

        ' From the first line on a receipt is open, and print and edit are enabled.
        bSlobodniRezim = False
        NavBarPrint.Enabled = True
        NavBarIzmjeni.Enabled = True
        btnPrint.Enabled = True
        btnIzmjeni.Enabled = True

        ClearSta(False)
        myArtikalStruktura = Nothing
        txtSifra.Focus()
        txtSifra.SelectAll()
    End Sub

    ''' <summary>
    ''' One receipt line computed by classRMSta from the retail price (as the coupon and the touch
    ''' till compute it): margin and discount amount 0, so the percent discount drives the values.
    ''' The caller disposes it (UpisiVrijednostiStavke does).
    ''' </summary>
    Private Function IzracunajStavku(ByVal Sifra As String, ByVal Kolicina As Decimal, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal Popust As Decimal, ByVal PorezPos As Decimal) As classRMSta
        Dim sta As New classRMSta
        sta.P03_RMS_SIFRA = Sifra
        sta.P05_RMS_IZLAZ = Kolicina
        sta.P09_RMS_NC = NC
        sta.F10_RMS_MARZAPOS = 0
        sta.P10_RMS_MARZA = 0
        sta.P11_RMS_VPC = VPC
        sta.P12_RMS_MPC = MPC
        sta.P13_RMS_POPUSTPOS = Popust
        sta.P14_RMS_POPUSTV = 0
        sta.P18_RMS_POREZPOS = PorezPos
        sta.PreracunFaktSta("ceMPC", drSkladPOS("POS_VRSTA_SKLADISTA"), 0, 0)
        Return sta
    End Function

    ''' <summary>Writes the line values of a computed line into the receipt row and disposes the line.</summary>
    Private Sub UpisiVrijednostiStavke(ByVal dr As DataRow, ByVal sta As classRMSta)
        dr("RMS_IZLAZNV") = FMDec(sta.P25_RMS_IZLAZNV, 2)
        dr("RMS_IZLAZMARZAV") = FMDec(sta.P26_RMS_IZLAZMARZAV, 2)
        dr("RMS_IZLAZVPV") = FMDec(sta.P27_RMS_IZLAZVPV, 2)
        dr("RMS_IZLAZPOREZV") = FMDec(sta.P28_RMS_IZLAZPOREZV, 2)
        dr("RMS_IZLAZMPV") = FMDec(sta.P29_RMS_IZLAZMPV, 2)
        sta.Dispose()
    End Sub

    ''' <summary>
    ''' Empties the entry fields of one line (code, quantity 1, discount 0, stock); with SaKupcem also
    ''' the buyer, the prescription and the debt limit, which belong to the whole receipt.
    ''' </summary>
    Private Sub ClearSta(ByVal SaKupcem As Boolean)
        txtSifra.Text = String.Empty
        lbnSifra.Text = String.Empty
        ceKolicina.EditValue = FMDec(1D, gK)
        cePopust.EditValue = FMDec(0D, 2)
        lblRaspolozivo.Text = String.Empty
        myBarKodMultiplikator = 1
        myBarKodPopust = 0
        If SaKupcem Then
            txtKupac.Text = String.Empty
            lbnKupac.Text = String.Empty
            txtRecept.Text = String.Empty
            lblPreostaloDug.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Shows the entry fields the till's parameters ask for: the buyer when it is entered by code (0)
    ''' or by recipient (1), the salesman when he is chosen, the discount when it is typed directly,
    ''' the stock when it is checked per line (NakonPrintanjaOcistiStavke, as RacunIzPredracunaProc).
    ''' </summary>
    Private Sub PostaviPanelUnosa()
        Dim saKupcem As Boolean = (GetKasa.UnosPartnera = 0 OrElse GetKasa.UnosPartnera = 1)
        lblKupac.Visible = saKupcem
        txtKupac.Visible = saKupcem
        lbnKupac.Visible = saKupcem
        lblKomercijalist.Visible = GetKasa.OdabirKomercijaliste
        LookUpKomercijalist.Visible = GetKasa.OdabirKomercijaliste
        cePopust.Enabled = GetKasa.UnosPopustaDirektno
        lblRaspolozivo.Visible = GetKasa.NakonPrintanjaOcistiStavke
    End Sub

    ''' <summary>Stops all work in the till (no store is defined for it); only leaving it stays open.</summary>
    Private Sub OnemoguciRad()
        radOnemogucen = True
        UnosDokPanel.Enabled = False
        ArtikliDokPanel.Enabled = False
        GCC.Enabled = False
        NavBarPrint.Enabled = False
        NavBarIzmjeni.Enabled = False
        btnPrint.Enabled = False
        btnIzmjeni.Enabled = False
    End Sub

    ''' <summary>
    ''' Sorts the articles grid by code and focuses the first article whose code is not below
    ''' Sifra, so that the seller finds the article that was not found by its code.
    ''' </summary>
    Private Sub PodesiSortGVArtikala(ByVal Sifra As String)
        gvArtikli.ClearSorting()
        colSKC_SIFRA2.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        For i As Integer = 0 To gvArtikli.RowCount - 1
            If String.Compare(NullToPrazno(gvArtikli.GetRowCellValue(i, colSKC_SIFRA2)), Sifra, StringComparison.OrdinalIgnoreCase) >= 0 Then
                gvArtikli.FocusedRowHandle = i
                gvArtikli.MakeRowVisible(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' After a discount card: every line gets the card's discount for its article group
    ''' (classEvsazaCard.DajPopustZaKarticu_LINQ, the cash rate) on top of its own, up to the group's
    ''' upper limit, the way SnimiPotrosackeBodove caps the card rate; the line is computed again.
    ''' </summary>
    Private Sub PreracunPopustaNakonUnosaPotrosackeKartice()
        If GCC.DataSource Is Nothing Then Exit Sub
        Dim dtPopusti As DataTable = classEvsazaCard.DajPopustZaKarticu_LINQ(myKontakt.grupaKartice, 0, GetKasa.Skladiste)
        If dtPopusti Is Nothing OrElse dtPopusti.Rows.Count = 0 Then Exit Sub
        dtPopusti.PrimaryKey = New DataColumn() {dtPopusti.Columns("MKA_GRUPAARTIKALA")}
        For Each dr As DataRow In CType(GCC.DataSource, DataTable).Rows
            Dim drMKA As DataRow = dtPopusti.Rows.Find(dr("ART_GRUPA"))
            If drMKA Is Nothing Then Continue For
            Dim stariPopust As Decimal = NullToNula(dr("RMS_POPUSTPOS"))
            Dim stopa As Decimal = Math.Min(NullToNula(drMKA("MKA_CASH")), Math.Max(0D, NullToNula(drMKA("MKA_GORNJILIMIT")) - stariPopust))
            If stopa = 0 Then Continue For
            Dim sta As classRMSta = IzracunajStavku(dr("RMS_SIFRA"), dr("RMS_IZLAZ"), dr("RMS_NC"), dr("RMS_VPC"), dr("RMS_MPC"), stariPopust + stopa, dr("RMS_POREZPOS"))
            dr("RMS_POPUSTPOS") = FMDec(sta.P13_RMS_POPUSTPOS, 2)
            dr("RMS_POPUSTOPIS") = "Kartica+Ne+Ne+Ne"
            dr("RMS_POPUSTRACUNICA") = String.Format("{0}+{1}+{1}+{1}", FormatNumber(sta.P13_RMS_POPUSTPOS, 2), FormatNumber(0, 2))
            UpisiVrijednostiStavke(dr, sta)
        Next
        GCC.RefreshDataSource()
        PostaviIznos(FMDec(CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString), 2))
    End Sub

    ''' <summary>
    ''' Raised when a payment amount of the payment panel is left (and called for the points
    ''' payment): sums the amounts of the panel and shows what is to be given back.
    ''' </summary>
    Private Sub Uplate_Validated(sender As Object, e As EventArgs)
        Dim uplaceno As Decimal = 0
        For Each ctl As Control In ControlContainer4.Controls
            If TypeOf ctl Is DevExpress.XtraEditors.CalcEdit Then uplaceno += NullToNula(CType(ctl, DevExpress.XtraEditors.CalcEdit).EditValue)
        Next
        Dim kusur As Decimal = uplaceno - CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)
        lblKusur.Text = "Za vratiti: " & FormatNumber(kusur, 2)
        lblKusur.Visible = True
    End Sub

    ''' <summary>Payments of credit invoices at the till (POSUplateForm, for the till's store).</summary>
    Private Sub UplateKredita()
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        Using frmUplate As New POSUplateForm With {.mySkladID = GetKasa.Skladiste}
            frmUplate.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The receipts of this shift of the till that were made in non-fiscal mode (no BF), as the
    ''' documents FaktureZbirnoPrintForm prints, in the columns FaktureForm.PripremiDTKnjizenja gives it.
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim DtLocal As New DataTable
        For Each k As String() In {({"ID", "Int32"}), ({"DOK", "String"}), ({"DATDOK", "DateTime"}), ({"PARTNER", "String"}), ({"PARTNERNAZIV", "String"}),
                                   ({"SKLADISTE1", "Int16"}), ({"SKLADISTE2", "Int16"}), ({"OTACID_BF", "String"}), ({"POS_KASA", "Int16"})}
            DtLocal.Columns.Add(k(0), Type.GetType("System." & k(1)))
        Next
        Dim ds As DataSet = classPOSKasa.POS_PregledSmjeneTouch(GetKasa.Skladiste, GetKasa.Kasa, CShort(gPOSSmjena), False)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            For Each drZ As DataRow In ds.Tables(0).Rows
                If Not String.IsNullOrWhiteSpace(NullToPrazno(drZ("RMZ_BF"))) Then Continue For
                Dim drP As DataRow = classPartneri.cachePartneri.Rows.Find(drZ("RMZ_PARTNER"))
                DtLocal.Rows.Add(drZ("RMZ_ID"), drZ("RMZ_DOK"), drZ("RMZ_DATDOK"), drZ("RMZ_PARTNER"), If(drP Is Nothing, "", drP("P_NAZIV")),
                                 GetKasa.Skladiste, 0, "", GetKasa.Kasa)
            Next
        End If
        DtLocal.AcceptChanges()
        Return DtLocal
    End Function

    ''' <summary>Saves the layout of the receipt grid and the size and place of the till window.</summary>
    Private Sub SaveUserSettings()
        gView.ClearColumnsFilter()
        gView.SaveLayoutToXml(putDoXML)
        Dim MySetting As New classUserSettings(GetUser.UserID, Name.ToString) With {.SettingName = "Size", .Value1 = Me.ClientSize.Width, .Value2 = Me.ClientSize.Height}
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Name.ToString & "|" & "Size")
        MySetting = New classUserSettings(GetUser.UserID, Name.ToString) With {.SettingName = "Location", .Value1 = Me.Location.X, .Value2 = Me.Location.Y}
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Name.ToString & "|" & "Location")
    End Sub

    ''' <summary>Removes the saved grid layout and closes the till, which opens again with the designer's.</summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

#End Region

#Region "Callbacks"

    ''' <summary>
    ''' The available stock of the article, handed back on the form's thread by classPOSKasa
    ''' (RaspolozivostArtiklaAsync); it also releases the wait of txtSifra_Validated.
    ''' </summary>
    Friend Sub PrikazRaspoloziveKolicineCallBack(ByVal raspolozivo As Decimal)
        lblRaspolozivo.Text = FormatNumber(raspolozivo, gK)
        bDonioRasolozivost = True
    End Sub

    ''' <summary>
    ''' The pump totals that classPumpePOS reads for a shift cut or a daily report, one message at a
    ''' time on the form's thread: INITP starts, WORKP/WRKCK lines add to sTotaliTekst, END prints
    ''' the totals as non-fiscal text and finishes what the cut or the report left to the thread
    ''' (closing the till, or asking to close the program), ERROR: stops with its message.
    ''' </summary>
    Friend Sub PumpeTotaliMsg(ByVal Pumpa As Short, ByVal Pistolj As Short, ByVal SifraGoriva As String, ByVal Total As Decimal, ByVal msg As String)
        If msg.StartsWith("INITP") Then
            sTotaliTekst = ""
        ElseIf msg.StartsWith("WORKP") Then
            sTotaliTekst &= msg.Substring(5) & Environment.NewLine
        ElseIf msg.StartsWith("WRKCK") Then
            sTotaliTekst &= msg.Substring(5)
        ElseIf msg.StartsWith("ERROR:") Then
            ZatvoriProgresFormu()
            SetHourGlass(False)
            WarningMessage(msg.Substring(6))
        ElseIf msg.StartsWith("END") Then
            ZatvoriProgresFormu()
            SetHourGlass(False)
            zadnjaPorukaSaTotala = sTotaliTekst
            vrijemeIzvlacenjaTotala = Now
            If Not String.IsNullOrWhiteSpace(sTotaliTekst) Then
                If FiskVrstaG = FiskalniPrinter.ERP Then
                    PrintPumpeTotali_ERP(sTotaliTekst)
                Else
                    PrintNefiskalnogTeksta(sTotaliTekst)
                End If
            End If
            If bTotaliNaPocetkuSmjena = 2 Then
                ShowYesNo("Da li želite zatvoriti program sada?", "", "lorneTra EDI", False)
                If gYesNo <> ENUM_YES_NO.NO Then
                    Application.Exit()
                    End
                End If
            End If
            Me.Close()
        End If
    End Sub

#End Region

#Region "Progres"

    ''' <summary>Shows a progress window with tekst while the till waits (the pump totals).</summary>
    Private Sub PrikaziProgresFormu(ByVal tekst As String)
        fPomForm = New PomocnaShowForm(tekst)
        fPomForm.Show()
        fPomForm.BringToFront()
        System.Threading.Thread.Sleep(20)
        Application.DoEvents()
    End Sub

    Private Sub ZatvoriProgresFormu()
        If fPomForm IsNot Nothing Then
            fPomForm.Close()
            fPomForm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Shows the exchange progress window with tekst, owned by the till (or beside it in the MDI
    ''' shell); from another thread through Invoke.
    ''' </summary>
    Private Sub PrikaziProgres2Formu(ByVal tekst As String)
        If Me.InvokeRequired Then
            Me.Invoke(New AccessFormMarshalDelegate(AddressOf PrikaziProgres2Formu), tekst)
            Exit Sub
        End If
        fPom2Form = New PomocnaShow2Form
        fPom2Form.SetCaption("Sinhronizacija")
        fPom2Form.SetDescription(tekst)
        If Me.MdiParent IsNot Nothing Then
            fPom2Form.MdiParent = Me.MdiParent
            fPom2Form.Show()
        Else
            fPom2Form.Show(Me)
        End If
        fPom2Form.BringToFront()
        Application.DoEvents()
    End Sub

    Private Sub ZatvoriProgres2Formu()
        If fPom2Form Is Nothing Then Exit Sub
        If fPom2Form.InvokeRequired Then
            fPom2Form.Invoke(New MethodInvoker(AddressOf ZatvoriProgres2Formu))
            Exit Sub
        End If
        fPom2Form.Close()
        fPom2Form = Nothing
    End Sub

#End Region

#Region "Fiskalni uredjaji: test i dnevni izvjestaj"

    ''' <summary>
    ''' The test prints of the fiscal devices: NEFISKALNITEST as non-fiscal text through the till's
    ''' own Printnefiskalni_X; HCP through its TEST command and RS-API through a direct print, as
    ''' FiskalnePostavkeForm tests them. F-Link and FIS-Link print no non-fiscal text.
    ''' </summary>
    Private Sub Test_TRING()
        PrintNefiskalni_TRING(NEFISKALNITEST)
    End Sub

    Private Sub Test_NSC()
        PrintNefiskalni_NSC(NEFISKALNITEST)
    End Sub

    Private Sub Test_PELDETIXTremol()
        PrintNefiskalni_PELDETIX(NEFISKALNITEST)
    End Sub

    Private Sub Test_ERP()
        PrintNefiskalni_ERP(NEFISKALNITEST)
    End Sub

    Private Sub Test_Config()
        PrintNefiskalni_Config(NEFISKALNITEST)
    End Sub

    Private Sub Test_HCP()
        cHCP = New classHCPxml("TEST", Nothing, gDTFikalni.Rows(0).Item("outfolder"))
        cHCP.Dispose()
    End Sub

    Private Sub Test_FLINK()
        PrintNefiskalnogTeksta(NEFISKALNITEST)
    End Sub

    Private Sub Test_FISLINK()
        PrintNefiskalnogTeksta(NEFISKALNITEST)
    End Sub

    Private Sub Test_RSAPI()
        Dim sErr As String = ""
        cRSAPI = New classRSAPI(FiskOutG, FiskInG, apiRSToken, FiskPeldetixModelG)
        cRSAPI.DirektnaStampa(New List(Of String)(Enumerable.Repeat(NEFISKALNITEST, 4)), sErr)
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub

    ''' <summary>
    ''' The daily (Z) reports of the fiscal devices, through the same device classes and commands as
    ''' the shift cuts (PresjekStanja_X) and FiskalnePostavkeForm's daily reports.
    ''' </summary>
    Private Sub DnevniIzvjestaj_TRING()
        Dim strMSG As String = "", tmpStream As IO.Stream = Nothing
        cTring = New classTringXML(gDTFikalni.Rows(0).Item("outfolder"), gDTFikalni.Rows(0).Item("infolder"))
        tmpStream = cTring.stampatidnevniizvjestaj()
        cTring.PosaljiServeru(tmpStream, strMSG)
        If Not String.IsNullOrEmpty(strMSG) Then ErrorMessage("Došlo je do greške prilikom štampanja dnevnog izvještaja (Z)." & vbCrLf & strMSG)
        If tmpStream IsNot Nothing Then tmpStream.Dispose()
        cTring.Dispose()
    End Sub

    Private Sub DnevniIzvjestaj_NSC()
        Dim Greska As String = String.Empty
        cNSC = New classNSCtxt
        ' Mode 0 is the daily report; PresjekStanja_NSC sends 2.
        cNSC.Dnevni_ili_PresjekStanja(gDTFikalni.Rows(0).Item("outfolder"), 0, Greska)
        cNSC.Dispose()
        If Greska <> "" Then ErrorMessage(Greska)
    End Sub

    Private Sub DnevniIzvjestaj_Config()
        Dim Greska As String = String.Empty
        cCONFIG = New classConfig
        cCONFIG.Dnevni_ili_PresjekStanja(gDTFikalni.Rows(0).Item("outfolder"), 0, Greska)
        cCONFIG.Dispose()
        If Greska <> "" Then ErrorMessage(Greska)
    End Sub

    Private Sub DnevniIzvjestaj_PELDETIX()
        cPELDETIX = New classPeldetixXML(gDTFikalni.Rows(0).Item("outfolder"))
        cPELDETIX.NulDnevni()
        cPELDETIX.Dispose()
    End Sub

    Private Sub DnevniIzvjestaj_ERP()
        Dim strErr As String = String.Empty
        cERP = New classERPTXT
        cERP.DnevniIzvjestaj(gDTFikalni.Rows(0).Item("outfolder"), strErr)
        cERP.Dispose()
        If strErr <> "" Then ErrorMessage(strErr)
    End Sub

    Private Sub DnevniIzvjestaj_HCP()
        cHCP = New classHCPxml("Z", Nothing, gDTFikalni.Rows(0).Item("outfolder"))
        cHCP.Dispose()
    End Sub

    Private Sub DnevniIzvjestaj_FLINK()
        Dim Msg As String = String.Empty
        Call SlanjeKomande_FLink("E,1,______,_,__;DNEVNI IZVJESTAJ;F-Link Primjer doo.;", "Z,1,______,_,__;", Msg)
    End Sub

    Private Sub DnevniIzvjestaj_FISLINK()
        Dim Msg_r As String = String.Empty
        Call SlanjeKomande_Metalink("90", "140", Msg_r)
    End Sub

    ''' <summary>
    ''' The shift report of a plain-text (DOS) printer: the shift's turnover as the service gives it
    ''' for DOS printers (POS_PrometSmjene_DOS, summed), or the local SQL turnover, under the store's
    ''' name, written to FiskOutG the way PrintRacuna_DOS writes a receipt. SamoPresjek marks the
    ''' shift cut (X), which PresjekStanja_DOS prints through this routine.
    ''' </summary>
    Private Sub DnevniIzvjestaj_DOS(ByVal SamoPresjek As Boolean)
        Dim sb As New System.Text.StringBuilder
        sb.AppendLine(NullToPrazno(drProdavnica.Item("SKL_NAZIV")))
        sb.AppendLine(If(SamoPresjek, "PRESJEK STANJA (X)", "DNEVNI IZVJEŠTAJ (Z)"))
        sb.AppendLine(Now)
        sb.AppendLine("Kasa: " & GetKasa().Kasa & "  Smjena: " & gPOSSmjena)
        sb.AppendLine(New String("="c, prniBrojKaraktera))
        If POSKasaLokalniSQL Then
            sb.AppendLine("Promet: " & FormatNumber(classPOSKasa.POS_PrometSmjene_LokalniSQL(GetKasa.Skladiste, GetKasa.Kasa, gPOSSmjena), 2))
        Else
            Dim ds As DataSet = classPOSKasa.POS_PrometSmjene_DOS(0, GetKasa.Skladiste, GetKasa.Kasa, gPOSSmjena)
            For Each dt As DataTable In ds.Tables
                For Each dr As DataRow In dt.Rows
                    For Each dc As DataColumn In dt.Columns
                        sb.AppendLine(dc.ColumnName & ": " & NullToPrazno(dr(dc)))
                    Next
                    sb.AppendLine(New String("-"c, prniBrojKaraktera))
                Next
            Next
        End If
        sb.AppendLine("Operater: " & GetUser().Ime & " " & GetUser().Prezime)
        For lcf As Integer = 0 To prniBrojLinijaDoCut
            sb.AppendLine()
        Next
        Dim fName As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(fName, XYFisk(sb.ToString, True))
        Try
            IO.File.Copy(fName, FiskOutG, True)
            IO.File.Delete(fName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hands an F-Link command file (Komande.INP) to the device's folder through
    ''' FiskalnePostavkeForm, which writes it for the folder set in its txtOUT.
    ''' </summary>
    Friend Sub SlanjeKomande_FLink(ByVal par1 As String, ByVal par2 As String, Optional ByRef OdgovorFajl As String = "")
        Using frmFiskalne As FiskalnePostavkeForm = FiskalnePostavkeZaUredjaj()
            frmFiskalne.SlanjeKomande_FLink(par1, par2, OdgovorFajl)
        End Using
    End Sub

    ''' <summary>Hands a FIS-Link (Metalink) command file to the device's folder the same way.</summary>
    Friend Sub SlanjeKomande_Metalink(ByVal par1 As String, ByVal par2 As String, Optional ByRef OdgovorFajl As String = "")
        Using frmFiskalne As FiskalnePostavkeForm = FiskalnePostavkeZaUredjaj()
            frmFiskalne.SlanjeKomande_Metalink(par1, par2, OdgovorFajl)
        End Using
    End Sub

    ''' <summary>The fiscal settings form (not shown) with the till's device folder FiskOutG as its out folder.</summary>
    Private Function FiskalnePostavkeZaUredjaj() As FiskalnePostavkeForm
        Dim frmFiskalne As New FiskalnePostavkeForm
        frmFiskalne.txtOUT.Text = FiskOutG
        Return frmFiskalne
    End Function

#End Region

#Region "Handlers"
    ''' <summary>
    ''' Looks the code (or bar code) up in the till's store, as the pump lines do: an unknown code
    ''' gives the till's notice or opens the article list at the nearest code; an article without
    ''' cost or retail price cannot be sold; a found one shows its name and, when the till checks
    ''' stock per line, starts the stock look-up that txtSifra_Validated waits for.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim Sifra As String = txtSifra.Text.Trim
        If Sifra = "" Then Exit Sub
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, GetKasa.Skladiste, True)
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            txtSifra.Text = String.Empty
            If GetKasa.ObavjestKadNemaArtikla Then
                Using frmNema As New NemaArtiklaFrm
                    frmNema.ShowDialog(Me)
                End Using
            Else
                PodesiSortGVArtikala(Sifra)
                If ArtikliDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide Then ArtikliDokPanel.ShowSliding()
                GCArtikli.Focus()
            End If
        ElseIf myArtikalStruktura.Vrsta <> "347" AndAlso (myArtikalStruktura.NC = 0D Or myArtikalStruktura.MPC = 0D) Then
            WarningMessage("Artikal nema zadanu NC ili MPC. Prodaja nije moguća.")
            txtSifra.Text = String.Empty
        Else
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
            myBarKodMultiplikator = CInt(myArtikalStruktura.Multiplikator)
            myBarKodPopust = myArtikalStruktura.PopustBarKoda
            If GetKasa.NakonPrintanjaOcistiStavke Then
                bDonioRasolozivost = False
                PrikazRaspoloziveKolicine(myArtikalStruktura.Sifra)
            End If
        End If
    End Sub

    ''' <summary>The article focused in the list goes onto the receipt with the entered quantity.</summary>
    Private Sub DodajIzListeArtikala()
        If gvArtikli.FocusedRowHandle < 0 Then Exit Sub
        Dim Sifra As String = NullToPrazno(gvArtikli.GetFocusedRowCellValue(colSKC_SIFRA2))
        If Sifra = "" Then Exit Sub
        ArtikalPuniCallBack(Sifra, "", "", "", 0, "", "")
        DodajStavku(False, 0)
    End Sub

    Private Sub GCArtikli_DoubleClick(sender As Object, e As EventArgs) Handles GCArtikli.DoubleClick
        DodajIzListeArtikala()
    End Sub

    Private Sub gvArtikli_KeyDown(sender As Object, e As KeyEventArgs) Handles gvArtikli.KeyDown
        If e.KeyCode = Keys.Enter Then DodajIzListeArtikala()
    End Sub

    Private Sub gView_KeyDown(sender As Object, e As KeyEventArgs) Handles gView.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniProc()
    End Sub

    ''' <summary>
    ''' The till's store as after a change of its parameters (ParametriProcCallBack: the entry fields, the store's
    ''' retail row, or no work without it), the store's header data for the receipt, an empty receipt, the store's
    ''' articles list and the walk-in buyer.
    ''' </summary>
    Private Sub POSForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        ParametriProcCallBack("")
        drProdavnica = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)
        If drSkladPOS IsNot Nothing Then myVS = CType(drSkladPOS("POS_VRSTA_SKLADISTA"), VrsteSkladista)
        bFiskalizacijaOK = (FiskVrstaG <> FiskalniPrinter.NEPOSTOJECI)
        If Not radOnemogucen Then SlusajOdgovorFiskalnogUredjaja()
        BindOsnovniGrid()
        ' The articles list of the till's store (the articles of the groups shown on the till, with their group colour).
        If Not radOnemogucen Then GCArtikli.DataSource = classCjenovnik.PopulateArtikliPOS_LINQ(GetKasa.Skladiste)
        isLoading = False
        If Not radOnemogucen Then PostaviPraznogKupca()
        ' No receipt is open yet: free mode, in which a receipt may be reloaded (from a pro-forma, memory or by BF).
        bSlobodniRezim = True
    End Sub

    ''' <summary>
    ''' The sale: the receipt, paid in full in the store's default way of payment, is saved as the till's retail
    ''' invoice (classPOSKasa.SnimiRacunSync, as the touch till saves a bill) and printed on the till's fiscal
    ''' device (the DOS text receipt, or the command file of a device whose reply fswIn reads); then the next
    ''' receipt starts empty.
    ''' </summary>
    Private Sub PrintProc()
        If radOnemogucen OrElse GCC.DataSource Is Nothing OrElse CType(GCC.DataSource, DataTable).Rows.Count = 0 Then Exit Sub
        Dim dtNP As DataTable = classNaciniPlacanja.VratiDefaultNacinPlacanja(myVS)
        dtNP.Rows(0)("NP_RMZ_ID") = NewInt()
        dtNP.Rows(0)("RMZ_UPLATA") = FMDec(CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString), 2)
        dtNP.AcceptChanges()
        Dim noviDok As String = ""
        Dim clPOSK As New classPOSKasa
        ' With the till's local SQL Server (ELPOSLokalni) the receipt goes there, as the touch till saves it.
        If POSKasaLokalniSQL Then
            zagID = clPOSK.SnimiRacunSyncLokalniSQL(myKupac, CType(GCC.DataSource, DataTable).Copy, dtNP, GetKasa.Skladiste, GetKasa.Kasa, "", "", 0, CType(20 + myVS, VrsteDokumenata), 0, 0,
                                                    noviDok, gPOSSmjena, NullToPrazno(LookUpKomercijalist.EditValue), New Guid(GetUser.UserID), 0, "", "", myKontakt, 0D, -1)
        Else
            zagID = clPOSK.SnimiRacunSync(myKupac, CType(GCC.DataSource, DataTable).Copy, dtNP, GetKasa.Skladiste, GetKasa.Kasa, "", "", 0, CType(20 + myVS, VrsteDokumenata), 0, 0,
                                          noviDok, gPOSSmjena, NullToPrazno(LookUpKomercijalist.EditValue), "", "", myKontakt, 0D, -1)
        End If
        clPOSK.Dispose()
        If zagID <= 0 Then Exit Sub
        ' A receipt made from a pro-forma (RacunIzPredracunaProc) is linked to it once saved, under the saved receipt's id.
        If izPredracuna_RMZID > 0 Then PoveziPredracunSaOvomFakturom(zagID, izPredracuna_RMZID) : izPredracuna_RMZID = 0
        Dim strErr As String = ""
        If FiskVrstaG = FiskalniPrinter.DOS Then PrintRacuna_DOS(noviDok, strErr, 0D)
        If fswIn IsNot Nothing Then PrintRacuna_Fiskalni(zagID, noviDok, strErr)
        If strErr <> "" Then ErrorMessage(strErr)
        BindOsnovniGrid()
        PostaviIznos(0D)
        ClearSta(True)
        PostaviPraznogKupca()
        bSlobodniRezim = True
    End Sub

    Private Sub btnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        PrintProc()
    End Sub

    Private Sub btnPreracunPopusta_Click(sender As Object, e As EventArgs) Handles btnPreracunPopusta.Click
        PreracunPopustaNakonUnosaPotrosackeKartice()
    End Sub

    Private Sub btnLyonessReminder_Click(sender As Object, e As EventArgs) Handles btnLyonessReminder.Click
        LyonessKarticaProc()
    End Sub

    ''' <summary>Enter leaves the code field, whose validation adds the line (txtSifra_Validated).</summary>
    Private Sub txtSifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSifra.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    ''' <summary>A closed till frees MainForm's single instance, so the ribbon opens it again (as POSFormV3 does).</summary>
    Private Sub POSForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        fPOSKasa = Nothing
        If fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub

    ''' <summary>
    ''' The buyer typed into txtKupac (with UnosPartnera 1 the recipient's code), looked up as the touch till's payment
    ''' screen looks it up (TouchPlacanjeForm.KupacLostFocus): an unknown code opens the partner list (a leading "-"
    ''' searches by name), a buyer whose invoices are blocked is refused (LR 2551; with UnosPartnera 1 only one without
    ''' a head office) and the walk-in buyer comes back; a buyer's code emptied gives the walk-in buyer back. The found
    ''' partner stays in cPartner for txtKupac_Validated.
    ''' </summary>
    Private Sub txtKupac_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKupac.Validating
        Dim Sifra As String = txtKupac.Text.Trim
        If Sifra = "" Then
            lbnKupac.Text = String.Empty
            If Not String.IsNullOrEmpty(myKupac.Kupac) AndAlso myKupac.Kupac <> GetFirma.GenerickiPartnerMaloprodaje Then PostaviPraznogKupca()
            Exit Sub
        End If
        cPartner = New classPartneri(Sifra)
        Dim Ok As Boolean = True
        If cPartner.Naziv = "" Then
            cPartner.Dispose()
            Using pf As New PartneriForm(1)
                If Sifra.StartsWith("-") Then pf.VrstaPoziva = VrstaPozivaEnum.Naziv
                pf.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
                pf.PosiljalacVrijednost = Sifra
                Ok = (pf.ShowDialog(Me) = DialogResult.OK)
            End Using
            cPartner = New classPartneri(txtKupac.Text)
        End If
        If Ok AndAlso cPartner.IsZabranjeneFakture AndAlso Not (GetKasa.UnosPartnera = 1 AndAlso cPartner.CentralaKupca <> "") Then
            WarningMessage(LR(2551))
            Ok = False
        End If
        If Not Ok OrElse cPartner.Naziv = "" Then
            cPartner.Dispose()
            cPartner = Nothing
            txtKupac.Text = String.Empty
            lbnKupac.Text = String.Empty
            PostaviPraznogKupca()
            e.Cancel = True
            Exit Sub
        End If
        txtKupac.Text = cPartner.Sifra
        lbnKupac.Text = cPartner.Naziv
        myKupac.Kupac = cPartner.Sifra
        myKupac.NazivKupca = cPartner.Naziv
        myKupac.Primalac = cPartner.Sifra
        myKupac.PrimalacOpis = cPartner.PuniOpisPrimaoca
        myKupac.ObrJedPartner = cPartner.ObrJed
        myKupac.DPOKupac = cPartner.DogovoreniDPO
        myKupac.KnjigaKIFKupac = cPartner.PDVKnjigaKIF
        myKupac.KupacUpozorenje = cPartner.Upozorenje
        ' Type "254" partners take the legal-entity receivable account, the others the natural-person one; the
        ' firm's country chooses the domestic or the foreign account.
        If cPartner.TIP = "254" Then
            myKupac.KontoPar = If(cPartner.DrzavaPartnera = GetFirma.DrzavaID, GetFirma.KontoKupacBHPravno, GetFirma.KontoKupacSTPravno)
        Else
            myKupac.KontoPar = If(cPartner.DrzavaPartnera = GetFirma.DrzavaID, GetFirma.KontoKupacBHFizicko, GetFirma.KontoKupacSTFizicko)
        End If
    End Sub

    ''' <summary>
    ''' The accepted buyer's address and numbers go to the receipt's buyer (as TouchPlacanjeForm's txtKupac_Validated),
    ''' and what is left of his debt limit is shown (PrikaziPreostaloZaduzenjePartnera, as FaktureForm shows it).
    ''' </summary>
    Private Sub txtKupac_Validated(sender As Object, e As EventArgs) Handles txtKupac.Validated
        If cPartner Is Nothing Then Exit Sub
        myKupac.DrzavaKupac = cPartner.DrzavaPartnera
        myKupac.JIB = cPartner.JIB
        myKupac.PIB = cPartner.PIB_LK
        myKupac.ZIP = cPartner.Zip
        myKupac.Adresa = cPartner.Ulica
        myKupac.Grad = cPartner.GradIme
        myKupac.TipPartnera = cPartner.TipPartnera
        PrikaziPreostaloZaduzenjePartnera(cPartner.Sifra, cPartner.MaksimalniDug, cPartner.MaxDugTip, cPartner.Otisao)
        cPartner.Dispose()
        cPartner = Nothing
    End Sub

    ''' <summary>The partner chosen in the partner list goes into the buyer field (as TouchPlacanjeForm's).</summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        txtKupac.Text = PartnerSifra
        lbnKupac.Text = partnerNaziv
    End Sub

    ''' <summary>
    ''' The articles list paints each article in its group's colour (AGP_BOJA, chosen for the till in
    ''' ArtikliKategorijeForm and carried by the list's hidden column); a group without one keeps the grid's colour.
    ''' </summary>
    Private Sub gvArtikli_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvArtikli.RowStyle
        If e.RowHandle < 0 Then Exit Sub
        Dim boja As Integer = CInt(NullToNula(gvArtikli.GetRowCellValue(e.RowHandle, colAGP_BOJA2)))
        If boja = 0 Then Exit Sub
        e.Appearance.BackColor = Color.FromArgb(boja)
        e.Appearance.BackColor2 = Color.FromArgb(boja)
    End Sub

    ''' <summary>The buyer's card, for users who may see the ledger (as on FaktureForm).</summary>
    Private Sub lbnKupac_Click(sender As Object, e As EventArgs) Handles lbnKupac.Click
        If GetUser.UserRights(gFirmaGUID).GK < 1 OrElse txtKupac.Text = "" Then Exit Sub
        Using cform As New PartnerInfoForm With {.myPosiljalac = KarticePosiljalac.KarticaKupca, .myPartner = txtKupac.Text}
            cform.ShowDialog(Me)
        End Using
    End Sub
#End Region

#Region "Izmjena stavke"
    ''' <summary>
    ''' The edited line's amount follows its quantity, price and discount, computed by classRMSta as
    ''' DodajStavku computes a line (IzmjeniProc loaded the article into myArtikalStruktura).
    ''' </summary>
    Private Sub IzmjenaStavke_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceKolicina2.Validating, ceCijena2.Validating, cePopust2.Validating
        If String.IsNullOrWhiteSpace(myArtikalStruktura.Sifra) Then Exit Sub
        Dim sta As classRMSta = IzracunajStavku(myArtikalStruktura.Sifra, NullToNula(ceKolicina2.EditValue), myArtikalStruktura.NC, myArtikalStruktura.VPC,
                                                NullToNula(ceCijena2.EditValue), NullToNula(cePopust2.EditValue), CDec(myArtikalStruktura.PorezPos))
        ceIznos2.EditValue = FMDec(sta.P29_RMS_IZLAZMPV, 2)
        sta.Dispose()
    End Sub
#End Region

#Region "Fiskalni uredjaji: racun i odgovor"

    ''' <summary>
    ''' The reply reader of a fiscal device that answers in a file (as TouchPOSForm's SlusajOdgovor*FiskalnihPrintera):
    ''' fswIn watches the device's reply folder (FiskalnePostavke's infolder) for Odgovor.txt of an NSC or Config printer
    ''' or the *.eln of an ERP one from the till's start; _SlusamKojiTipUredjaja chooses the reply's layout.
    ''' </summary>
    Private Sub SlusajOdgovorFiskalnogUredjaja()
        Dim filter As String = Nothing
        Select Case FiskVrstaG
            Case FiskalniPrinter.NSC, FiskalniPrinter.CONFIG : filter = "Odgovor.txt" : _SlusamKojiTipUredjaja = 0
            Case FiskalniPrinter.ERP : filter = "*.eln" : _SlusamKojiTipUredjaja = 1
        End Select
        If filter Is Nothing OrElse gDTFikalni Is Nothing OrElse gDTFikalni.Rows.Count = 0 Then Exit Sub
        If String.IsNullOrEmpty(NullToPrazno(gDTFikalni.Rows(0)("infolder"))) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If
        dir_Provjere = New IO.DirectoryInfo(NullToPrazno(gDTFikalni.Rows(0)("infolder")))
        If Not dir_Provjere.Exists Then
            WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Exit Sub
        End If
        fswIn = New IO.FileSystemWatcher(dir_Provjere.FullName, filter) With {.IncludeSubdirectories = False, .EnableRaisingEvents = True}
    End Sub

    ''' <summary>
    ''' Prints the saved receipt uZagID on the till's NSC, Config or ERP printer through its command file, cash for the
    ''' whole amount (the store's default way of payment); the receipt number comes back in the device's reply.
    ''' </summary>
    Private Sub PrintRacuna_Fiskalni(ByVal uZagID As Integer, ByVal BrojRacuna As String, ByRef sMessage As String)
        _uFAZID = uZagID
        _JeLiReklamirani = False
        Dim DTNP As New DataTable("NP")
        DTNP.Columns.Add("TIP", GetType(Short))
        DTNP.Columns.Add("UPLATA", GetType(Decimal))
        DTNP.Rows.Add(0S, FMDec(CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString), 2))
        Dim stavke As DataTable = CType(GCC.DataSource, DataTable)
        If FiskVrstaG = FiskalniPrinter.ERP Then
            cERP = New classERPTXT
            cERP.PrintRacunaPOS(myKupac, "", stavke, DTNP, BrojRacuna, "", sMessage)
            cERP.Dispose()
        Else
            cCONFIG = If(FiskVrstaG = FiskalniPrinter.NSC, New classNSCtxt, New classConfig)
            cCONFIG.PrintRacunaPOS(myKupac, "", stavke, DTNP, NullToPrazno(gDTFikalni.Rows(0)("model")), BrojRacuna, "", sMessage)
            cCONFIG.Dispose()
        End If
        ' A send that failed gets no reply.
        If Not String.IsNullOrEmpty(sMessage) Then _uFAZID = 0
    End Sub

    ''' <summary>
    ''' The device's reply file, whether it is written, made or renamed into place: read once it has content (the device
    ''' may still be writing), and the receipt number in it (as TouchPOSForm's fswIn_Changed reads it) goes into the
    ''' receipt waiting for it, on the form's thread. A watcher raises several events for one write; only the first
    ''' reply serves the receipt. A reply without a number leaves the receipt without its BF.
    ''' </summary>
    Private Sub fswIn_Changed(ByVal sender As Object, ByVal e As IO.FileSystemEventArgs) Handles fswIn.Changed, fswIn.Created, fswIn.Renamed
        If _uFAZID <= 0 Then Exit Sub
        Dim sadrzajFajla As String = ""
        For brojacProvjera As Integer = 1 To 10
            Try
                sadrzajFajla = IO.File.ReadAllText(e.FullPath)
            Catch ex As Exception
                ErrorLog("clasaFiskalnihSlusanja", "fswIn_Changed", String.Format("{0}---{1}", brojacProvjera, ex.Message))
            End Try
            If sadrzajFajla <> "" Then Exit For
            System.Threading.Thread.Sleep(200)
        Next
        If sadrzajFajla = "" Then Exit Sub
        Dim BF As String = BFIzOdgovora(sadrzajFajla)
        Dim uZagID As Integer = System.Threading.Interlocked.Exchange(_uFAZID, 0)
        If uZagID <= 0 Then Exit Sub
        If BF = "" Then
            Me.BeginInvoke(New AccessFormMarshalDelegate(AddressOf PorukaBezBF), "Nema odgovora za odštampani BF! Račun se snimio bez BF-a.")
            Exit Sub
        End If
        If _SetBFCallback Is Nothing Then _SetBFCallback = AddressOf UbaciBFuFakturu
        Me.Invoke(_SetBFCallback, New Object() {uZagID, Integer.Parse(BF)})
    End Sub

    Private Sub PorukaBezBF(ByVal tekst As String)
        WarningMessage(tekst)
    End Sub

    ''' <summary>
    ''' The receipt number in a device's reply, as TouchPOSForm's fswIn_Changed finds it: NSC/Config (0) in the reply to
    ''' command 56 between the first and the last comma after its ";" ("56,1,...;0,1234,5;" gives 1234); ERP (1) after
    ''' "BF:" unless the reply is an ERROR:. Empty when there is none.
    ''' </summary>
    Private Function BFIzOdgovora(ByVal sadrzajFajla As String) As String
        If _SlusamKojiTipUredjaja = 1 Then
            Dim indexBf As Integer = sadrzajFajla.IndexOf("BF:")
            If sadrzajFajla.Contains("ERROR:") OrElse indexBf = -1 Then Return ""
            Return sadrzajFajla.Substring(indexBf + 3).Trim
        End If
        Dim index56 As Integer = sadrzajFajla.IndexOf("56,1,")
        If index56 = -1 Then Return ""
        Dim podstring As String = sadrzajFajla.Substring(index56)
        If podstring.IndexOf(";") = -1 Then Return ""
        Dim prviGrubi As String = podstring.Substring(podstring.IndexOf(";") + 1)
        Dim IndexPrvogZareza As Integer = prviGrubi.IndexOf(",")
        Dim IndexZadnjegZareza As Integer = prviGrubi.LastIndexOf(",")
        If IndexPrvogZareza = -1 OrElse IndexZadnjegZareza <= IndexPrvogZareza Then Return ""
        Return prviGrubi.Substring(IndexPrvogZareza + 1, IndexZadnjegZareza - IndexPrvogZareza - 1)
    End Function

    ''' <summary>Writes BF into the receipt uZagID, in the till's local or the central database (as TouchPOSForm's).</summary>
    Private Sub UbaciBFuFakturu(ByVal uZagID As Integer, ByVal BF As Integer)
        If POSKasaLokalniSQL Then
            classRMZag.Faktura_UbaciBF_LokalniSQL_POS(uZagID, BF)
        Else
            classRMZag.Faktura_UbaciBF(uZagID, BF)
        End If
    End Sub

#End Region

End Class
