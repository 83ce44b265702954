Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' The tills and the retail items of the MP page as the program runs them: the ribbon click of MainForm opens the screen,
' the screen takes more than one item and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reads give it back.
Public Class JobsKasaTests
    Implements IDisposable

    Private Const Kljuc As String = "Software\lorneTra\LineWin"
    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staroPRO As Short

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staroPRO = GL_PRO
        GL_PRO = 1
    End Sub

    ' What the tills start from and the program's other screens make: store 2 (retail) with its till row, the user's
    ' right on it, the walk-in buyer K0 and the firm that names it, cash as the retail payment, two articles with
    ' prices in the store, and till 1 of store 2 (a restaurant till: its kind SPOS_VRSTAPRINTERA is not the shop's 0);
    ' written as the server's seed (rows only).
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsKasa_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, Prijava.DemoFirma))
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, If(porodica = "MojaFirma", Path.Combine(Prijava.DemoFirma, porodica), porodica) & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO", "SKH_OBRJED", "SKH_NAZIV", "SKH_ADRESA", "SKH_JIB", "SKH_PDV"},
             {New Object() {2, "Prodavnica 1", 2, 1, "1", "Prodavnica 1", "Glavna 1", "4200000000001", "200000000001"},
              New Object() {1, "Veleprodaja", 1, 1, "1", "Veleprodaja", "Glavna 1", "4200000000001", "200000000001"}})
        pisi("SkladPOS", "tblSkladPOS", {"SKL_ID", "POS_VRSTA_SKLADISTA", "POS_ENABLEGUEST"}, {New Object() {2, 2, 0}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"}, {New Object() {1, GetUser.UserID, 2, 4}, New Object() {2, GetUser.UserID, 1, 4}})
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"K0", "Kupac gotovinski", "1", 1}})
        pisi("MojaFirma", "MojaFirma", {"GenerickiPartnerMaloprodaje", "KontoKupacBHFizicko"}, {New Object() {"K0", "2110"}})
        pisi("NaciniPlacanja", "tblNaciniPlacanja", {"NP_ID", "NP_NAZIV", "NP_TIP", "NP_AKTIVNO"}, {New Object() {1, "Gotovina", 0, 1}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", "17", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"},
             {New Object() {"A1", "Kafa", "kom", "1", "E", "346", 1}, New Object() {"A2", "Sok", "kom", "1", "E", "346", 1}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO"},
             {New Object() {2, "A1", "1.00", "1.71", "2.00", 1}, New Object() {2, "A2", "1.50", "2.56", "3.00", 1}})
        pisi("POS", "POSKasa", {"SPOS_KASA", "SPOS_SKLADISTE", "SPOS_UNOSPARTNERA", "SPOS_VRSTAKASE", "SPOS_KORISTESEKARTICE", "SPOS_ODABIRKOMERCIJALISTE",
                                "SPOS_PROMJENESTA", "SPOS_IZGLEDSMJENE", "SPOS_REZIMSIFRABARKOD", "SPOS_CJENOVNIKSKACE", "SPOS_DIREKTNOPRINTANJE",
                                "SPOS_UNOSPOPUSTADIREKTNO", "SPOS_NACINPRINTANJAOCISTI", "SPOS_NESASTAVLJAJSTAVKE", "SPOS_PRIMLJENIIZNOSNEMOZEBITINULA",
                                "SPOS_PORTZAKARTICE", "SPOS_PORTPRIMARNI", "SPOS_PORTSEKUNDARNI", "SPOS_DISPLAYPORT", "SPOS_PUMPEINPUT", "SPOS_PUMPEOUT",
                                "SPOS_PUMPETOTALI", "SPOS_PUMPESONDE", "SPOS_VRSTAPRINTERA", "SPOS_BROJKOPIJA"},
             {New Object() {1, 2, 2, 0, False, False, 0, 0, 0, True, False, True, False, False, False, "", "", "", "", "", "", "", "", 1, 0}})
        Return folder
    End Function

    ' The code lists the program's start loads, then the firm and this machine's till (the store and till numbers
    ' that the till's parameters keep in the registry).
    Private Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classSklad.QueueSkladPOS(1)
        classPartneri.QueuePartneri(1)
        classObrJed.QueueObrJed(1)
        classTarife.QueueTarife(1)
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        classArtikal.QueueArtikli(1)
        classArtikal.QueueArtikalBarkodovi(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        OsvjeziMojaFirma(gFirmaGUID)
        If Not classRMOffLine.cachoRM_Created Then classRMOffLine.CreateStructure()
        Using rk = Registry.CurrentUser.CreateSubKey(Kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        InicijalizacijaPosKase()
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
    End Sub

    ' A panel's own Visible flag (Mono keeps it in is_visible; the property also asks the parents, here never shown).
    Private Shared Function Vidljiv(ByVal c As Control) As Boolean
        Return CBool(GetType(Control).GetField("is_visible", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(c))
    End Function

    Private Shared Function Polje(Of T)(ByVal f As Object, ByVal ime As String) As T
        Return CType(f.GetType().GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    ''' <summary>
    ''' Runs the call; the first time a modal window of type T shows, radnja works it as a person would (then, if it
    ''' is still open, it is closed); every other modal window (a message) is closed. Gives the messages' texts.
    ''' </summary>
    Private Shared Function UDijalogu(Of T As Form)(ByVal radnja As Action(Of T), ByVal poziv As Action) As List(Of String)
        Dim poruke As New List(Of String)
        Dim uradjeni As New HashSet(Of Form)
        Dim skupi As Func(Of Control, String) = Function(c) c.Text & String.Concat(c.Controls.Cast(Of Control)().Select(Function(d) "/" & skupi(d)))
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    Dim modalni = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(fm) fm.Modal)
                                    If modalni Is Nothing Then Return
                                    If TypeOf modalni Is T AndAlso uradjeni.Add(modalni) Then
                                        ' After the tick, so that a message the action shows is closed by a later tick.
                                        modalni.BeginInvoke(Sub() radnja(CType(modalni, T)))
                                    Else
                                        If Not TypeOf modalni Is T Then poruke.Add(skupi(modalni))
                                        modalni.Close()
                                    End If
                                End Sub
            tm.Start()
            poziv()
            tm.Stop()
        End Using
        Return poruke
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_PRO = staroPRO
        Registry.CurrentUser.OpenSubKey(Kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
        Registry.CurrentUser.OpenSubKey(Kljuc, True)?.DeleteValue("ELPOSKasa", False)
        server.Stop()
    End Sub

    ' MP "POS kasa" of a restaurant (licence RESTORAN) -> TouchPOSForm: the fiscal device is the one the firm's fiscal
    ' settings name on this machine (FiskalnePostavke.xml as FiskalnePostavkeForm saves it: an NSC printer and its
    ' folder); a waiter with a wrong password is refused, with the right one he gets his button; two coffees and a
    ' juice from the article cards, the fiscal bill paid in cash saves the retail invoice and sends the receipt to the
    ' printer's file; the invoice's lines are read back from the server.
    <Fact>
    Public Sub TouchTillLogsOnAWaiterAndPrintsAFiscalBill()
        Dim staraVrsta = POSKasaVrsta
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsKasaNSC_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Dim postavke = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        Directory.CreateDirectory(Path.GetDirectoryName(postavke.Replace("\", Path.DirectorySeparatorChar)))
        Try
            Dim fisk As New DataTable("Fiskalni")
            fisk.Columns.Add("driver", GetType(Short))
            fisk.Columns.Add("model", GetType(String))
            fisk.Columns.Add("iosa", GetType(String))
            fisk.Columns.Add("outfolder", GetType(String))
            fisk.Columns.Add("infolder", GetType(String))
            fisk.Rows.Add(CShort(FiskalniPrinter.NSC), "F", "", folder, folder)
            fisk.WriteXml(postavke, XmlWriteMode.WriteSchema)
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              Ucitaj()
                                              InicijalizacijaFiskalnihUredjaja()
                                          End Sub))
            Assert.Equal(FiskalniPrinter.NSC, FiskVrstaG)
            POSKasaVrsta = POSKasaLicenca.RESTORAN
            Using f As New MainForm
                Dim kasa = Otvori(Of TouchPOSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.Equal(0, ZatvoriPoruke(Sub() Ucitana(kasa)))
                Assert.True(Vidljiv(kasa.pnlOsnovni))
                Assert.Equal(2, kasa.CView.RowCount)

                Dim prijava = Sub(lozinka As String) UDijalogu(Of POSFormAdminLogin)(Sub(d)
                                                                                          d.txtKorisnik.Text = "admin"
                                                                                          d.txtLozinka.Text = lozinka
                                                                                          Klik(d.btnPrijava)
                                                                                      End Sub, Sub() Klik(kasa.btnLogon))
                Dim konobari = Function() kasa.pnlKonobariLogovani.Controls.OfType(Of DevExpress.XtraEditors.SimpleButton)().Where(Function(b) b IsNot kasa.btnK1).ToList()
                Assert.Single(UDijalogu(Of POSFormAdminLogin)(Sub(d)
                                                                  d.txtKorisnik.Text = "admin"
                                                                  d.txtLozinka.Text = "pogresna"
                                                                  Klik(d.btnPrijava)
                                                              End Sub, Sub() Klik(kasa.btnLogon)))
                Assert.Empty(konobari())
                prijava("admin123")
                Assert.Equal({"Ana Admin"}, konobari().Select(Function(b) b.Text).ToArray())

                Klik(konobari()(0))
                Assert.True(Vidljiv(kasa.pnlRad))
                Assert.Equal("Ana Admin", kasa.lblUser.Text)
                Dim kartica = Sub(sifra As String)
                                  kasa.CView.FocusedRowHandle = Enumerable.Range(0, kasa.CView.RowCount).First(Function(i) CStr(kasa.CView.GetRowCellValue(i, kasa.colART_SIFRA)) = sifra)
                                  GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.GCArtikli, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
                              End Sub
                Assert.Equal(0, ZatvoriPoruke(Sub()
                                                  kartica("A1")
                                                  kartica("A1")
                                                  kartica("A2")
                                              End Sub))
                Assert.Equal(2, CType(kasa.GCRacun.DataSource, DataTable).Rows.Count)
                Assert.Equal(FormatNumber(7D, 2), kasa.lblTotalRacun.Text)

                Assert.Empty(UDijalogu(Of TouchPlacanjeForm)(Sub(d)
                                                                 d.ceUplaceno.EditValue = 10D
                                                                 Klik(d.btnPrintRacun)
                                                             End Sub, Sub() Klik(kasa.btnPrintFiskalni)))
                Dim zagID = Polje(Of Integer)(kasa, "_uFAZID")
                Assert.True(zagID > 0)
                Assert.Equal(0, CType(kasa.GCRacun.DataSource, DataTable).Rows.Count)
                Assert.True(Vidljiv(kasa.pnlOsnovni))
                Dim ispis = File.ReadAllText(folder & "Prodaja.txt")
                Assert.Contains("A1 Kafa;2.00;2.000", ispis)
                Assert.Contains("A2 Sok;3.00;1.000", ispis)
                Dim snimljene = classRMSta.PopulateGridStaFakt(zagID)
                Assert.Equal({"A1", "A2"}, snimljene.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA"))).OrderBy(Function(s) s).ToArray())
                Assert.Equal(7D, snimljene.Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("RMS_IZLAZMPV"))))
                kasa.Close()
            End Using
        Finally
            POSKasaVrsta = staraVrsta
            If File.Exists(postavke) Then File.Delete(postavke)
            InicijalizacijaFiskalnihUredjaja()
            Directory.Delete(folder, True)
        End Try
    End Sub

    ' MP items that open the wholesale/production screens with the retail kind (their jobs run on the PRO/VP pages'
    ' tests: JobsProizvodnjaTests, JobsVPProTests): each screen's tree of warehouses lists the retail store 2 only, not
    ' the wholesale store 1 the user also has a right on (a node -1 is the tree's own head, no store).
    <Fact>
    Public Sub RetailItemsOpenTheirScreensOnTheRetailStore()
        Assert.Equal(0, ZatvoriPoruke(AddressOf Ucitaj))
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.btnMPReversi), GetType(ReversiForm)), Tuple.Create(CObj(f.btnMPCjenovnik), GetType(CjenovnikForm)),
                             Tuple.Create(CObj(f.btnMPPeriodInventure), GetType(InventurePeriodicneForm))}
                KlikniMeni(f, f.rpMP, par.Item1)
                Dim forma = f.MdiChildren.Single()
                Assert.IsType(par.Item2, forma)
                ZatvoriPoruke(Sub()
                                  Ucitana(forma)
                                  Sacekaj(3)
                              End Sub)
                Dim stablo = CType(forma.GetType().GetProperty("TLV", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(forma), DevExpress.XtraTreeList.TreeList)
                Dim skladista = CType(stablo.DataSource, DataView).Cast(Of DataRowView)().Select(Function(r) Convert.ToString(r("SKL_ID"))).Where(Function(x) Val(x) > 0).Distinct().ToArray()
                Assert.Equal({"2"}, skladista)
                ZatvoriPoruke(Sub() forma.Close())
                forma.Dispose()
            Next
        End Using
    End Sub

    ' MP "cjenovnik" -> CjenovnikForm (retail): the store's price list has its two articles; a new retail price (with
    ' tax) of A2 is saved, and the program's reload of the prices has it, A1's unchanged.
    <Fact>
    Public Sub RetailPriceListChangesARetailPrice()
        Assert.Equal(0, ZatvoriPoruke(AddressOf Ucitaj))
        Using f As New MainForm
            Dim h = f.Handle
            Dim c = Otvori(Of CjenovnikForm)(f, f.rpMP, f.btnMPCjenovnik)
            ZatvoriPoruke(Sub() Ucitana(c))
            Assert.True(SacekajDok(Function() c.GView.RowCount = 2))
            c.GView.FocusedRowHandle = c.GView.LocateByValue(0, c.colSKC_SIFRA, "A2")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(c.btnIzmjeni)))
            Assert.Equal(3D, CDec(c.ceCijenaSa.EditValue))
            c.ceCijenaSa.EditValue = 3.5D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            ZatvoriPoruke(Sub() c.Close())
        End Using
        classCjenovnik.QueueSkladCijene_Stream(1)
        Assert.Equal(3.5D, CDec(classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {2, "A2"})("SKC_CIJENASA")))
        Assert.Equal(2D, CDec(classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {2, "A1"})("SKC_CIJENASA")))
    End Sub

    ' This till's settings load over a local copy that has the screen flags' column but no row: the till is known
    ' (POSKasaOK) and the service's row becomes the local copy.
    <Fact>
    Public Sub TillSettingsLoadOverALocalCopyWithoutRows()
        Dim prazna As New DataTable("POSKasa")
        prazna.Columns.Add("puniekran", GetType(Boolean))
        gDTPosKasa = prazna
        Assert.Equal(0, ZatvoriPoruke(AddressOf Ucitaj))
        Assert.True(POSKasaOK)
        Assert.Equal(1, gDTPosKasa.Rows.Count)
    End Sub

    ' The service's answer for this till has no row (a server that keeps no till): the till is not known (POSKasaOK False)
    ' and the local copy keeps the last answer's row for a later start without the service.
    <Fact>
    Public Sub TillSettingsAnswerWithoutRowsKeepsTheLocalCopy()
        Assert.Equal(0, ZatvoriPoruke(AddressOf Ucitaj))
        server.Stop()
        Dim prazan As New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        prazan.Start()
        Try
            InicijalizacijaPosKase()
        Finally
            prazan.Stop()
        End Try
        Assert.False(POSKasaOK)
        Assert.Equal(1, gDTPosKasa.Rows.Count)
    End Sub

    ' The till's kind is empty in the service's row, which the local copy keeps; then the service cannot be reached: the
    ' till starts from the local copy (POSKasaOK) with the kind 0, as the online start reads an empty kind.
    <Fact>
    Public Sub TillSettingsWithAnEmptyKindStartFromTheLocalCopyOffline()
        Assert.Equal(0, ZatvoriPoruke(AddressOf Ucitaj))
        gDTPosKasa.Rows(0)("SPOS_VRSTAKASE") = DBNull.Value
        server.Stop()
        InicijalizacijaPosKase()
        Assert.True(POSKasaOK)
        Assert.Equal(0S, GetKasa.LicencaKase_VrstaKase)
    End Sub

    ' The pumps' program writes a dispense file point_<pump>_<nozzle> into the till's input folder, here of pump 01 and
    ' nozzle 2: the till gets pump 1, nozzle 2, the fuel and the litres.
    <Fact>
    Public Sub PumpsDispenseFileGivesItsPumpAndNozzle()
        File.WriteAllText(Path.Combine(Path.GetTempPath(), "point_01_2.TXT"), "95;10.00;2.50;25.00")
        Dim e As New FileSystemEventArgs(WatcherChangeTypes.Created, Path.GetTempPath(), "point_01_2.TXT")
        Assert.Equal("1/2/95/10/WORKP" & e.FullPath, PorukaPumpi("fswIn_Created", e))
    End Sub

    ' The dispense file of pump 01 and nozzle 2 renamed in the till's input folder: the till hears that nozzle is free.
    <Fact>
    Public Sub PumpsRenamedDispenseFileFreesItsPumpAndNozzle()
        Dim e As New RenamedEventArgs(WatcherChangeTypes.Renamed, Path.GetTempPath(), "point_01_2.TXT", "point_01_2.tmp")
        Assert.Equal("1/2//0/FREEP", PorukaPumpi("fswIn_Renamed", e))
    End Sub

    ' The dispense file of pump 01 and nozzle 2 is gone when the watcher's event is handled: the till gives up after its
    ' fifteen reads, about eight seconds, instead of rereading the file for ever.
    <Fact>
    Public Sub PumpsStopReadingADispenseFileThatIsGone()
        Using p As New classPumpePOS(Nothing, "")
            Dim e As New FileSystemEventArgs(WatcherChangeTypes.Created, Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")), "point_01_2.TXT")
            Dim citanje = System.Threading.Tasks.Task.Run(Sub() GetType(classPumpePOS).GetMethod("fswIn_Created", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, New Object() {Nothing, e}))
            Assert.True(citanje.Wait(20000))
        End Using
    End Sub

    ' The dispense file of pump 01 and nozzle 2 stays empty through the till's fifteen reads: the till gets an error
    ' naming the file, and no sale.
    <Fact>
    Public Sub PumpsEmptyDispenseFileGivesAnErrorAndNoSale()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Path.Combine(folder, "point_01_2.TXT"), "")
        Dim e As New FileSystemEventArgs(WatcherChangeTypes.Created, folder, "point_01_2.TXT")
        Assert.Equal("0/0//0/ERROR:Nije pročitana datoteka točenja goriva " & e.FullPath, PorukaPumpi("fswIn_Created", e))
        Directory.Delete(folder, True)
    End Sub

    ' Runs the pumps' watcher event (classPumpePOS) for a till's form that takes the pumps' input: gives what the form
    ' was sent, pump/nozzle/fuel/litres/message.
    Private Shared Function PorukaPumpi(ByVal dogadjaj As String, ByVal e As EventArgs) As String
        Dim poruka As String = Nothing
        Using f As New Form, p As New classPumpePOS(Nothing, "")
            Dim rucka = f.Handle
            Dim t = GetType(classPumpePOS)
            t.GetField("_ClientForm", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(p, f)
            Dim ulaz = t.GetField("_clientInput", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim primi As Action(Of Short, Short, String, Decimal, Decimal, Decimal, String) = Sub(pumpa, pistolj, gorivo, litara, cijena, iznos, msg) poruka = String.Join("/", pumpa, pistolj, gorivo, litara, msg)
            ulaz.SetValue(p, [Delegate].CreateDelegate(ulaz.FieldType, primi.Target, primi.Method))
            t.GetMethod(dogadjaj, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, New Object() {Nothing, e})
        End Using
        Return poruka
    End Function

    ' A bill of 0.50 and the cash payment's button (type 0): paid is set to the bill, the change to 0.
    <Fact>
    Public Sub CashPaymentOfABillBelowOneSetsPaidToTheBill()
        Using d As New TouchPlacanjeForm
            d.ceIznosRacuna.EditValue = 0.5D
            Dim gotovina As New DevExpress.XtraEditors.CheckButton With {.Tag = 1, .AccessibleDescription = "0"}
            GetType(TouchPlacanjeForm).GetMethod("chkButtons_CheckedChanged", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, New Object() {gotovina, EventArgs.Empty})
            Assert.Equal(0.5D, CDec(d.ceUplaceno.EditValue))
            Assert.Equal(0D, CDec(d.ceKusur.EditValue))
        End Using
    End Sub

    ' The reply file of the till's ERP printer (type 1) is gone when the watcher's event is handled: the till gives up
    ' after its ten reads, about two seconds, and drops the watcher, instead of rereading the file for ever.
    <Fact>
    Public Sub TouchTillStopsReadingAReplyFileThatIsGone()
        Using kasa As New TouchPOSForm(False)
            Dim t = GetType(TouchPOSForm)
            Dim fsw As New FileSystemWatcher
            t.GetField("_SlusamKojiTipUredjaja", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(kasa, 1S)
            t.GetProperty("fswIn", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(kasa, fsw)
            Dim odgovor As New FileSystemEventArgs(WatcherChangeTypes.Changed, Path.GetTempPath(), "JobsKasaNema_" & Guid.NewGuid().ToString("N") & ".txt")
            Dim citanje = System.Threading.Tasks.Task.Run(Sub() t.GetMethod("fswIn_Changed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa, New Object() {fsw, odgovor}))
            Assert.True(citanje.Wait(20000))
        End Using
    End Sub

End Class
