' Exercises the hotel, vehicle-service, real-estate and construction screens of the main window
' end to end, each test entering data, saving it and reading it back. Each test instance points
' the document folder to its own temp folder, signs in, and starts a server seeded with XML code
' lists. Prerequisite data goes in a fixed order: the property (Hotel), then the room types and
' categories (TipoviKategorije), then rooms (SobeHotela or the room test itself). Screens are
' opened through ribbon commands (Otvori, OtvoriStavku), driven with Klik, and message boxes are
' counted by ZatvoriPoruke. Results are checked after closing and reopening a screen, so the rows
' come from the program's reload.
Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The jobs of the HOTEL, SV (vehicle service), REAL (real estate) and BUILD pages not run before: the main window
' started as after sign-in, the page's licence flag given, the ribbon click of MainForm opens the screen, the screen
' takes two new items and once a mistake its code checks, and the stand-in cloud server (stubs/CloudServer, in-process
' on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsHotelSVTests
    Implements IDisposable

    ''' <summary>
    ''' Owned by this instance: started in the constructor and stopped in Dispose. xUnit makes a new
    ''' instance for each test, so each test runs against a freshly started server.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    ''' <summary>
    ''' The document folder is set before sign-in and before the server starts, so every local copy
    ''' the program writes from here on lands in this class's folder.
    ''' </summary>
    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own (the tests of other parts keep theirs).
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        ' The port comes from the program's own cloud base address, so the program's client
        ' reaches this server unchanged; users.xml is read from the test output folder.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>A seed folder with the company's retail and wholesale warehouses (the program has no save of a warehouse).</summary>
    Private Shared Function Skladista() As String
        ' The folder name is fixed. CreateDirectory does nothing when the folder exists, and
        ' WriteAllText overwrites each seed file, so every run starts from the same contents.
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsHotelSVSeed")
        Directory.CreateDirectory(folder)
        ' Four warehouses: 10 and 11 share one kind, 20 and 21 the other. The property uses 10 and
        ' 11, and the service settings pair 20 with 10 and 21 with 11.
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), "<Sklad><tblSklad><SKL_ID>10</SKL_ID><SKL_NAZIV>Recepcija</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>11</SKL_ID><SKL_NAZIV>Minibar</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>20</SKL_ID><SKL_NAZIV>Dijelovi VP</SKL_NAZIV><SKL_VRSTA_SKLADISTA>1</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>21</SKL_ID><SKL_NAZIV>Ulje VP</SKL_NAZIV><SKL_VRSTA_SKLADISTA>1</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad></Sklad>")
        ' The hotel's services: articles priced in its front-desk warehouse (10), and a country for the guests.
        File.WriteAllText(Path.Combine(folder, "Artikli.xml"), "<Artikli><tblArtikli><ART_SIFRA>N1</ART_SIFRA><ART_NAZIV>Nocenje</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA></tblArtikli>" &
                          "<tblArtikli><ART_SIFRA>P1</ART_SIFRA><ART_NAZIV>Polupansion</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA></tblArtikli></Artikli>")
        ' Only warehouse 10 has prices: N1 at 80 and P1 at 110. The walk-in and check-in tests
        ' choose N1 as the stay's service.
        File.WriteAllText(Path.Combine(folder, "SkladCijene_Stream.xml"), "<SkladCijene_Stream><tblSkladCijene><SKC_SKLADISTE>10</SKC_SKLADISTE><SKC_SIFRA>N1</SKC_SIFRA><SKC_CIJENASA>80</SKC_CIJENASA><SKC_AKTIVNO>1</SKC_AKTIVNO></tblSkladCijene>" &
                          "<tblSkladCijene><SKC_SKLADISTE>10</SKC_SKLADISTE><SKC_SIFRA>P1</SKC_SIFRA><SKC_CIJENASA>110</SKC_CIJENASA><SKC_AKTIVNO>1</SKC_AKTIVNO></tblSkladCijene></SkladCijene_Stream>")
        ' The construction work types (the program reads them, it has no save of them).
        File.WriteAllText(Path.Combine(folder, "NormeVrsteRadova.xml"), "<NormeVrsteRadova><tblVrsteRadova><VR_ID>03</VR_ID><VR_NAZIV>Zemljani radovi</VR_NAZIV></tblVrsteRadova>" &
                          "<tblVrsteRadova><VR_ID>04</VR_ID><VR_NAZIV>Betonski radovi</VR_NAZIV></tblVrsteRadova></NormeVrsteRadova>")
        ' One active country with id 1. The visit windows set cboDrzava.EditValue to 1, which must
        ' match this row.
        File.WriteAllText(Path.Combine(folder, "Drzave.xml"), "<Drzave><tblDrzave><DRZAVA_ID>1</DRZAVA_ID><DR_IME>Bosna i Hercegovina</DR_IME><DR_AKTIVNO>1</DR_AKTIVNO></tblDrzave></Drzave>")
        Return folder
    End Function

    ''' <summary>
    ''' The initializer only removes leftovers and returns the path; the folder itself is not
    ''' created here.
    ''' </summary>
    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsHotelSVDocs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    ''' <summary>Lets the main window's code-list loads on worker threads finish.</summary>
    Private Shared Sub SacekajUcitavanja()
        ' io serves only as the unused out argument of both pool calls.
        Dim najvise, io, slobodno As Integer
        Threading.ThreadPool.GetMaxThreads(najvise, io)
        ' The poll below computes busy threads as maximum minus available. It ends once at most
        ' one pool thread is busy. For example, with a maximum of 32767 and 32766 available, one
        ' thread is busy and the wait ends.
        Sacekaj(5)
        SacekajDok(Function()
                       Threading.ThreadPool.GetAvailableThreads(slobodno, io)
                       Return najvise - slobodno <= 1
                   End Function)
    End Sub

    ''' <summary>
    ''' The wait comes before Stop, so background loads still running are not cut off from the
    ''' server mid-request.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>The main window as the program starts it for the signed-in user, then the licence flags of the pages.</summary>
    Private Shared Function Glavna() As MainForm
        ' The auto-login globals are set before the window is made and shown, so its start signs
        ' in without a dialog.
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ' Show runs inside ZatvoriPoruke, so message boxes raised during start are closed instead
        ' of blocking the test.
        ZatvoriPoruke(Sub() f.Show())
        ' The licence flags are set after the window starts, and DefinicijaPravaPoLicenci is then
        ' called to apply them to the ribbon pages; setting the flags alone does not reach it.
        GL_HOTEL = 1 : GL_REAL = 1 : GL_BUILD = 1 : GL_SERVISI = 1
        f.DefinicijaPravaPoLicenci()
        ' Waits for the code lists loaded at start, so screens opened next see complete lookups.
        SacekajUcitavanja()
        Return f
    End Function

    ''' <summary>
    ''' Opens an MDI screen from a ribbon command whose caption its group shares (SV "postavke", BUILD "normativi"): the page's menu holds
    ''' the group as a submenu of that text, and the command is the item of that text with no submenu of its own.
    ''' </summary>
    Private Shared Function OtvoriStavku(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        ' Reading Handle makes sure the window's handle exists before a menu item is clicked.
        Dim h = f.Handle
        Dim svi = Function(items As ToolStripItemCollection) items.OfType(Of ToolStripMenuItem)()
        ' strana and komanda are Object, so .Text and .Caption are late-bound. Single throws when
        ' no top menu item, or more than one, has the page's text.
        Dim stranica = svi(CType(f.RibonAplikacije, MenuStrip).Items).Single(Function(x) x.Text = strana.Text)
        Dim stavke As New List(Of ToolStripMenuItem)
        Dim obidji As Action(Of ToolStripItemCollection) = Sub(items)
                                                               For Each mi In svi(items)
                                                                   ' Only leaves are collected, but recursion continues
                                                                   ' into every submenu. For "postavke", the group
                                                                   ' submenu of that text has children and is skipped,
                                                                   ' while the command inside it has none and is kept.
                                                                   If mi.Text = komanda.Caption AndAlso mi.DropDownItems.Count = 0 Then stavke.Add(mi)
                                                                   obidji(mi.DropDownItems)
                                                               Next
                                                           End Sub
        obidji(stranica.DropDownItems)
        ' Single throws unless exactly one leaf anywhere under the page has the caption.
        stavke.Single().PerformClick()
        ' Fails if the click opened no screen of type T, or if one is already open. This is why
        ' the tests close a screen before opening it again.
        Return f.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Walks row handles 0 to RowCount - 1, so the list follows the view's current sort and filter.
    ''' The tests sort values before comparing rather than rely on that order.
    ''' </summary>
    Private Shared Function Redovi(ByVal g As DevExpress.XtraGrid.Views.Grid.GridView) As List(Of DataRow)
        Return Enumerable.Range(0, g.RowCount).Select(Function(r) g.GetDataRow(r)).ToList()
    End Function

    ''' <summary>The hotel property the hotel screens work on, saved and made the front desk through the property list.</summary>
    Private Shared Sub Hotel(ByVal f As MainForm)
        ' Saves property id 1 with warehouses 10 and 11 from the seed. The hotel screens used
        ' later need this property to be the default.
        Dim o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
        Klik(o.btnNovi)
        o.txtID.Text = "1"
        o.txtNaziv.Text = "Hotel Jadran"
        o.cboKonto.EditValue = "10"
        o.cboKontoMini.EditValue = "11"
        Klik(o.btnPrintaj)
        ' Row 0 is the property just saved while the list holds only it. Editing it and clicking
        ' cmdDefault makes it the property the other hotel screens work on.
        o.GView.FocusedRowHandle = 0
        Klik(o.btnIzmjeni)
        Klik(o.cmdDefault)
        o.Close()
    End Sub

    ''' <summary>The room types and categories of the property, saved through their own screen.</summary>
    Private Shared Sub TipoviKategorije(ByVal f As MainForm)
        ' One screen type serves both lists, chosen by the command: DBL is saved as a room type
        ' and LUX as a category. Rooms and stays refer to both codes.
        For Each par In {({"DBL", "Dvokrevetna"}), ({"LUX", "Lux"})}
            Dim s = Otvori(Of SobeTipoviForm)(f, f.rpHOTEL, If(par(0) = "DBL", f.hotTipoviSoba, f.hotKategorijeSoba))
            s.txtID.Text = par(0)
            s.txtNaziv.Text = par(1)
            Klik(s.btnSnimi)
            s.Close()
        Next
    End Sub

    <Fact>
    Public Sub HotelSobeSavesTwoRoomsOfThePropertyAndWarnsOfAMissingType()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            Dim s = Otvori(Of SobeForm)(f, f.rpHOTEL, f.hotSobe)
            ' Two rooms with capacities 2 and 3, read back below to check that each kept its own
            ' value.
            For Each par In {({"101", "2"}), ({"102", "3"})}
                Klik(s.btnNovi)
                s.txtBroj.Text = par(0)
                s.cboTip.EditValue = "DBL"
                s.cboKat.EditValue = "LUX"
                s.seKapacitet.EditValue = CInt(par(1))
                s.seEtaza.EditValue = 1
                Klik(s.btnSnimi)
            Next
            ' Room 103 gets a category but no type; exactly one warning is expected and the room
            ' is not saved.
            Klik(s.btnNovi)
            s.txtBroj.Text = "103"
            s.cboKat.EditValue = "LUX"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
            ' The screen is left and reopened so the grid shows what the server kept, not the rows
            ' still on screen.
            Klik(s.btnIzlaz)
            s = Otvori(Of SobeForm)(f, f.rpHOTEL, f.hotSobe)
            Dim sobe = Redovi(s.GView)
            Assert.Equal({"101", "102"}, sobe.Select(Function(r) CStr(r("Broj"))).OrderBy(Function(x) x))
            Assert.Equal(3, CInt(sobe.Single(Function(r) CStr(r("Broj")) = "102")("Kapacitet")))
            ' The two rooms must have been saved under different IDs.
            Assert.Equal(2, sobe.Select(Function(r) CInt(r("ID"))).Distinct().Count())
            s.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SVMarkeVozilaSavesMakesTypesOfAMakeAndModelsOfATypeAndWarnsOfAnEmptyName()
        Using f = Glavna()
            Dim m = Otvori(Of SVMarkeVozila)(f, f.rpSERVISI, f.btnSV_Marke)
            ' btnNoviModel saves the entry at every level: the calls below use it after the make
            ' and type buttons as well as for models.
            Dim unesi = Sub(novi As Control, naziv As String)
                            Klik(novi)
                            m.txtNaziv.Text = naziv
                            Klik(m.btnNoviModel)
                        End Sub
            unesi(m.btnNoviMarka, "Volkswagen")
            unesi(m.btnNoviMarka, "Skoda")
            ' A new make with no name: saving raises one warning, and the entry panel stays open.
            Klik(m.btnNoviMarka)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(m.btnNoviModel)))
            Assert.True(m.PNL.Visible)
            Klik(m.btnIzmjeniModel)
            ' FindIndex gives the visible row index, which is used as the row handle; focusing a
            ' make selects the parent of the types entered next.
            m.GVMarke.FocusedRowHandle = Redovi(m.GVMarke).FindIndex(Function(r) CStr(r("MV_NAZIV")) = "Volkswagen")
            unesi(m.btnNoviTip, "Golf")
            unesi(m.btnNoviTip, "Passat")
            ' The focused type is the parent of the two models saved next.
            m.GVTipovi.FocusedRowHandle = Redovi(m.GVTipovi).FindIndex(Function(r) CStr(r("TV_NAZIV")) = "Golf")
            unesi(m.btnNoviModel, "Golf 8")
            unesi(m.btnNoviModel, "Golf GTI")
            m.Close()
            m = Otvori(Of SVMarkeVozila)(f, f.rpSERVISI, f.btnSV_Marke)
            Assert.Equal({"Skoda", "Volkswagen"}, Redovi(m.GVMarke).Select(Function(r) CStr(r("MV_NAZIV"))).OrderBy(Function(x) x))
            m.GVMarke.FocusedRowHandle = Redovi(m.GVMarke).FindIndex(Function(r) CStr(r("MV_NAZIV")) = "Skoda")
            ' A make with no types shows an empty type grid, so types are filtered by the focused
            ' make.
            Assert.Equal(0, m.GVTipovi.RowCount)
            m.GVMarke.FocusedRowHandle = Redovi(m.GVMarke).FindIndex(Function(r) CStr(r("MV_NAZIV")) = "Volkswagen")
            Assert.Equal({"Golf", "Passat"}, Redovi(m.GVTipovi).Select(Function(r) CStr(r("TV_NAZIV"))).OrderBy(Function(x) x))
            m.GVTipovi.FocusedRowHandle = Redovi(m.GVTipovi).FindIndex(Function(r) CStr(r("TV_NAZIV")) = "Golf")
            Assert.Equal({"Golf 8", "Golf GTI"}, Redovi(m.GVModeli).Select(Function(r) CStr(r("MO_NAZIV"))).OrderBy(Function(x) x))
            m.GVTipovi.FocusedRowHandle = Redovi(m.GVTipovi).FindIndex(Function(r) CStr(r("TV_NAZIV")) = "Passat")
            ' The second type got no models, so the model grid is filtered by the focused type.
            Assert.Equal(0, m.GVModeli.RowCount)
            m.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SVPostavkeSavesTheWarehousesOfTwoServicesAndMakesOneTheDefault()
        Using f = Glavna()
            Dim p = OtvoriStavku(Of SVPostavkeForm)(f, f.rpSERVISI, f.btnSV_Postavke)
            ' Short literals (wholesale, retail): 20 with 10 and 21 with 11. The warehouse lookups
            ' take these values directly.
            For Each par In {({20S, 10S}), ({21S, 11S})}
                Klik(p.btnNovi)
                p.cboKontoVeleprodaje.EditValue = par(0)
                p.cboKontoMaloprodaje.EditValue = par(1)
                ' btnPrint saves the entry; the grid is visible again after each save.
                Klik(p.btnPrint)
                Assert.True(p.GControl.Visible)
            Next
            p.Close()
            p = OtvoriStavku(Of SVPostavkeForm)(f, f.rpSERVISI, f.btnSV_Postavke)
            Dim servisi = Redovi(p.GView)
            Assert.Equal({10, 11}, servisi.Select(Function(r) CInt(r("SKLADISTEMAL"))).OrderBy(Function(x) x))
            Dim i = servisi.FindIndex(Function(r) CInt(r("SKLADISTEVEL")) = 21)
            Assert.Equal(11, CInt(servisi(i)("SKLADISTEMAL")))
            ' The old-parts warehouse was never set, so it is kept as 0.
            Assert.Equal(0, CInt(servisi(i)("SKLADISTESTARIDIJELOVI")))
            p.GView.FocusedRowHandle = i
            Klik(p.btnIzmjeni)
            Assert.Equal(21, CInt(p.cboKontoVeleprodaje.EditValue))
            Klik(p.cmdDefault)
            ' cmdDefault puts the edited row's ID into the global gServisiVozilaObjekatID.
            Assert.Equal(CInt(servisi(i)("ID")), gServisiVozilaObjekatID)
            Klik(p.btnIzlaz)
            p.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RealCijeneSavesThePricesOfAnObjectEachUnderItsKind()
        Using f = Glavna()
            ' Two objects, both on warehouse 10. The object screen is reopened for each new
            ' object.
            For Each par In {({"1", "Poslovni centar"}), ({"2", "Stambena zgrada"})}
                Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
                Klik(o.btnNovi)
                o.txtID.Text = par(0)
                o.txtNaziv.Text = par(1)
                o.cboSkladiste.EditValue = 10
                Klik(o.btnPrintaj)
                o.Close()
            Next
            Dim c = Otvori(Of RealCijeneForm)(f, f.rpREAL, f.realCijene)
            ' Focuses the object row whose OB_ID matches; prices entered next belong to that
            ' object.
            Dim naObjekat = Sub(id As String) c.GVObjekti.FocusedRowHandle = Redovi(c.GVObjekti).FindIndex(Function(r) CStr(r("OB_ID")) = id)
            Dim unesi = Sub(naziv As String, cijena As Decimal)
                            Klik(c.btnNovi)
                            ' A new row is filled by field name through the focused row, as typing
                            ' into the grid would.
                            c.GView.SetFocusedRowCellValue("Naziv", naziv)
                            c.GView.SetFocusedRowCellValue("Cijena", cijena)
                        End Sub
            naObjekat("1")
            c.cboTip.EditValue = CInt(IndividualnaPotrosnjaForm.TipPotrosnje.Voda)
            unesi("Voda m3", 1.25D)
            unesi("Kanalizacija m3", 0.8D)
            ' A new empty row is deleted before saving. Snimi returns 2 for the two water prices,
            ' so the blank row is not counted.
            Klik(c.btnNovi)
            Klik(c.btnBrisi)
            Assert.Equal(2, c.Snimi())
            ' Changing the kind switches to a separate list. The gas price of object 1 and that of
            ' object 2 are saved apart.
            c.cboTip.EditValue = CInt(IndividualnaPotrosnjaForm.TipPotrosnje.Plin)
            unesi("Plin m3", 0.95D)
            Klik(c.btnSnimi)
            naObjekat("2")
            unesi("Plin m3", 1.05D)
            Klik(c.btnSnimi)
            c.Close()
            c = Otvori(Of RealCijeneForm)(f, f.rpREAL, f.realCijene)
            ' ToDictionary throws on a duplicate name; within one object and kind the names are
            ' unique here.
            Dim cijene = Function() Redovi(c.GView).ToDictionary(Function(r) CStr(r("Naziv")), Function(r) CDec(r("Cijena")))
            naObjekat("1")
            c.cboTip.EditValue = CInt(IndividualnaPotrosnjaForm.TipPotrosnje.Voda)
            Assert.Equal({"Kanalizacija m3", "Voda m3"}, cijene().Keys.OrderBy(Function(x) x))
            Assert.Equal(1.25D, cijene()("Voda m3"))
            c.cboTip.EditValue = CInt(IndividualnaPotrosnjaForm.TipPotrosnje.Plin)
            Assert.Equal(0.95D, cijene().Single().Value)
            naObjekat("2")
            Assert.Equal(1.05D, cijene().Single().Value)
            c.Close()
        End Using
    End Sub

    ''' <summary>Rooms 101 and 102 of the property, saved through the room list.</summary>
    Private Shared Sub SobeHotela(ByVal f As MainForm)
        ' The same rooms as the room test, without capacity or floor.
        Dim s = Otvori(Of SobeForm)(f, f.rpHOTEL, f.hotSobe)
        For Each broj In {"101", "102"}
            Klik(s.btnNovi)
            s.txtBroj.Text = broj
            s.cboTip.EditValue = "DBL"
            s.cboKat.EditValue = "LUX"
            Klik(s.btnSnimi)
        Next
        s.Close()
    End Sub

    <Fact>
    Public Sub HotelCheckInAndReservationSaveTheirStaysAndWarnOfAMissingField()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim snimljeni As New List(Of String)
            ' Opens a visit window with no message expected and hooks myCallBack, so each saved
            ' stay adds its id to snimljeni; the callback's second argument is not used.
            Dim prozor = Function(komanda As Object) As PosjeteSingleWin
                             Dim w As PosjeteSingleWin = Nothing
                             Assert.Equal(0, ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, komanda)))
                             w.myCallBack = Sub(id, novi) snimljeni.Add(id)
                             Return w
                         End Function
            ' Check-in: a walk-in stay from today, with guest, room, service and country; no reservation part.
            Dim p = prozor(f.hotCheckIn)
            Assert.False(p.GCRez.Visible)
            ' Maps each room's shown number (DM) to its value (VM), so a room is chosen by its
            ' number.
            Dim sobe = CType(p.gboSoba.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("DM")), Function(r) CInt(r("VM")))
            ' The third entry has no guest name: one warning and no save, so only two ids are
            ' recorded.
            For Each par In {({"Ana Anic", "101", "N1"}), ({"Marko Maric", "102", "P1"}), ({"", "101", "N1"})}
                ' "Save/New" keeps the last guest's name: a person clears it.
                p.txtOsobaIme.Text = par(0)
                p.cboTip.EditValue = "DBL"
                p.cboKat.EditValue = "LUX"
                p.gboSoba.EditValue = sobe(par(1))
                p.gboUsluga.EditValue = par(2)
                p.cboDrzava.EditValue = 1
                ' btnNew saves and starts a new entry, which is why the name is set afresh on each
                ' pass.
                Assert.Equal(If(par(0) = "", 1, 0), ZatvoriPoruke(Sub() Klik(p.btnNew)))
            Next
            Assert.Equal(2, snimljeni.Count)
            p.Close()
            ' Reservation: a stay to come (today to tomorrow), type and category only; one without a category.
            Dim rez = prozor(f.hotRezervacija)
            Assert.True(rez.GCRez.Visible)
            rez.cboTip.EditValue = "DBL"
            rez.cboKat.EditValue = "LUX"
            rez.txtNapomenaRez.Text = "Grupa Sajam"
            ' A reservation needs no guest, room or service: it saves with type and category only.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(rez.btnNew)))
            rez.cboTip.EditValue = "DBL"
            ' The second reservation lacks a category: one warning and no save, leaving three
            ' saved stays.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(rez.btnNew)))
            Assert.Equal(3, snimljeni.Count)
            rez.Close()
            ' Each stay as the front desk opens it (View of its id): the program's own load of the saved stay.
            For Each par In {({snimljeni(0), "Ana Anic", "101", "N1", "True"}), ({snimljeni(1), "Marko Maric", "102", "P1", "True"}), ({snimljeni(2), "", "", "", "False"})}
                ' View mode with MyID loads the saved stay through the program's own load.
                Dim v As New PosjeteSingleWin With {.MdiParent = f, .MyVrstaPoziva = PosjetaVrstaPoziva.View, .MyID = CInt(par(0))}
                Assert.Equal(0, ZatvoriPoruke(Sub() v.Show()))
                Assert.Equal(par(1), v.txtOsobaIme.Text)
                If par(2) <> "" Then Assert.Equal(sobe(par(2)), CInt(v.gboSoba.EditValue))
                ' Convert.ToString turns an empty service into "", the value expected for the
                ' reservation.
                Assert.Equal(par(3), Convert.ToString(v.gboUsluga.EditValue))
                Assert.Equal(CBool(par(4)), CBool(v.ceCheckIn.EditValue))
                Assert.Equal("DBL", CStr(v.cboTip.EditValue))
                If par(4) = "False" Then Assert.Equal("Grupa Sajam", v.txtNapomenaRez.Text)
                v.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HotelListeGostijuShowArrivalsDeparturesAndStaysInHouseOfThePeriod()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            ' Two walk-ins (today to tomorrow, checked in) and a reservation for the same days, made in the visit window.
            For Each par In {({"hotCheckIn", "Ana Anic"}), ({"hotCheckIn", "Marko Maric"}), ({"hotRezervacija", ""})}
                Dim w As PosjeteSingleWin = Nothing
                ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, If(par(0) = "hotCheckIn", f.hotCheckIn, f.hotRezervacija)))
                w.txtOsobaIme.Text = par(1)
                w.cboTip.EditValue = "DBL"
                w.cboKat.EditValue = "LUX"
                If par(1) <> "" Then
                    ' Both walk-ins take the first room of the lookup.
                    w.gboSoba.EditValue = CType(w.gboSoba.Properties.DataSource, DataTable).Rows(0)("VM")
                    w.gboUsluga.EditValue = "N1"
                    w.cboDrzava.EditValue = 1
                End If
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnSave)))
            Next
            ' Each tuple holds the command, the screen's expected MyPosiljalac, the row count on
            ' opening, and the count for a tomorrow-only period. All three stays run from today to
            ' tomorrow: arrivals show 3 today and 0 tomorrow, departures 0 and 3, and the journal
            ' 2 and 2.
            Dim liste = {Tuple.Create(f.hotListaDolazaka, "Arrival", 3, 0), Tuple.Create(f.hotListaOdlazaka, "Departure", 0, 3), Tuple.Create(f.hotDnevnik, "Dnevnik", 2, 2)}
            For Each l In liste
                Dim a = Otvori(Of ArrivalForm)(f, f.rpHOTEL, l.Item1)
                Assert.Equal(l.Item2, a.MyPosiljalac)
                Assert.Equal(l.Item3, a.GView.RowCount)
                ' Narrows the period to tomorrow at both ends before btnPrikazi reloads the list.
                a.cboODDatum.EditValue = Today.AddDays(1)
                a.cboDODatum.EditValue = Today.AddDays(1)
                Klik(a.btnPrikazi)
                Assert.Equal(l.Item4, a.GView.RowCount)
                a.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BuildNormeSavesNormsUnderTheWorkTypeOfTheirCodeAndWarnsOfAMissingUnit()
        Using f = Glavna()
            Dim n As BuildNormeForm = Nothing
            ' The command shares its caption with its group, so it is opened through OtvoriStavku;
            ' no message is expected.
            Assert.Equal(0, ZatvoriPoruke(Sub() n = OtvoriStavku(Of BuildNormeForm)(f, f.rpBuild, f.buildNormativi)))
            Dim naVrstu = Sub(id As String) n.GVVrste.FocusedRowHandle = Redovi(n.GVVrste).FindIndex(Function(r) CStr(r("VR_ID")) = id)
            ' The two work types come from the seed.
            Assert.Equal(2, n.GVVrste.RowCount)
            naVrstu("03")
            ' Type 03 stays focused for all three norms. The third norm's code starts with 04, and
            ' its missing unit gives one warning.
            For Each par In {({"0301", "Iskop zemlje", "m3"}), ({"0302", "Nasipanje sljunka", "m3"}), ({"0401", "Beton MB30", ""})}
                Klik(n.btnNewNorma)
                n.txtNormaSifra.Text = par(0)
                n.txtNormaOpis.Text = par(1)
                n.txtNormaJM.Text = par(2)
                Assert.Equal(If(par(2) = "", 1, 0), ZatvoriPoruke(Sub() Klik(n.btnSaveNorma)))
            Next
            ' Retries the failed norm with its unit. The reload shows it under type 04, so the
            ' code, not the focused type, picks its work type.
            n.txtNormaJM.Text = "m3"
            Klik(n.btnSaveNorma)
            n.Close()
            Assert.Equal(0, ZatvoriPoruke(Sub() n = OtvoriStavku(Of BuildNormeForm)(f, f.rpBuild, f.buildNormativi)))
            naVrstu("03")
            Assert.Equal({"0301", "0302"}, Redovi(n.GVNorme).Select(Function(r) CStr(r("NOR_ID"))).OrderBy(Function(x) x))
            naVrstu("04")
            Dim beton = Redovi(n.GVNorme).Single()
            Assert.Equal({"0401", "Beton MB30", "m3"}, {CStr(beton("NOR_ID")), CStr(beton("NOR_OPIS")), CStr(beton("NOR_JM"))})
            n.Close()
        End Using
    End Sub

    ' A make renamed so that it sorts after another stays the focused make after the save, so the type made next is kept
    ' under it (not under the make that took its place in the list).
    <Fact>
    Public Sub SVMarkeVozilaKeepsTheEditedMakeFocusedForItsNewType()
        Using f = Glavna()
            Dim m = Otvori(Of SVMarkeVozila)(f, f.rpSERVISI, f.btnSV_Marke)
            ' Two makes saved through the shared save button.
            For Each naziv In {"Audi", "Fiat"}
                Klik(m.btnNoviMarka)
                m.txtNaziv.Text = naziv
                Klik(m.btnNoviModel)
            Next
            m.GVMarke.FocusedRowHandle = Redovi(m.GVMarke).FindIndex(Function(r) CStr(r("MV_NAZIV")) = "Audi")
            ' Renames the first make so that it now sorts after the other one.
            Klik(m.btnIzmjeniMarka)
            m.txtNaziv.Text = "Zastava"
            Klik(m.btnNoviModel)
            ' After the save, the focused row must still be the renamed make.
            Assert.Equal("Zastava", CStr(m.GVMarke.GetFocusedRowCellValue(m.colMV_NAZIV)))
            Klik(m.btnNoviTip)
            m.txtNaziv.Text = "Yugo"
            Klik(m.btnNoviModel)
            m.Close()
            m = Otvori(Of SVMarkeVozila)(f, f.rpSERVISI, f.btnSV_Marke)
            m.GVMarke.FocusedRowHandle = Redovi(m.GVMarke).FindIndex(Function(r) CStr(r("MV_NAZIV")) = "Zastava")
            ' After reopening, the new type appears only under the renamed make, and the other
            ' make has none.
            Assert.Equal({"Yugo"}, Redovi(m.GVTipovi).Select(Function(r) CStr(r("TV_NAZIV"))).ToArray())
            m.GVMarke.FocusedRowHandle = Redovi(m.GVMarke).FindIndex(Function(r) CStr(r("MV_NAZIV")) = "Fiat")
            Assert.Equal(0, m.GVTipovi.RowCount)
            m.Close()
        End Using
    End Sub

End Class
