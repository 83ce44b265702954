' Drives the hotel, real-estate, build and vehicle-service screens end to end and checks what each
' one saves and reads back. The constructor points the program's document folder at a per-run
' folder, signs in, and starts an in-process cloud server on the port of the program's own cloud
' address, seeded by Skladista. Dispose waits for the main window's background loads before
' stopping that server. Glavna builds a signed-in main window with the four page licences on. Each
' test opens its screen through the ribbon with Otvori, fills fields, clicks, and counts the
' message windows ZatvoriPoruke closes. Most tests close and reopen the screen, so the asserted
' rows come from the server's copy and not from the form's memory.
Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The jobs of the HOTEL, REAL (real estate), BUILD and SV (vehicle service) pages as the program runs them: the main
' window started as after sign-in, the page's licence flag given, the ribbon click of MainForm opens the screen, the
' screen takes two new items and once a mistake its code checks, and the stand-in cloud server (stubs/CloudServer,
' in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsOstaloTests
    Implements IDisposable

    ''' <summary>
    ''' Assigned once in the constructor and stopped in Dispose; xUnit builds one instance per test,
    ''' so each test runs against a server freshly seeded from Skladista.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    ''' <summary>
    ''' The document folder is set before anything loads code lists, and the server is started last,
    ''' after sign-in.
    ''' </summary>
    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own (the tests of other parts keep theirs).
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        ' The port is parsed from the program's own CloudBaseAddress, so the program's requests
        ' reach this server; the users file is read from the test assembly's folder.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>
    ''' A seed folder with the company's retail warehouses (the hotel's front desk and minibar take them; the program
    ''' has no save of a warehouse) and one organisational unit (the business premises' unit).
    ''' </summary>
    Friend Shared Function Skladista() As String
        ' The folder has a fixed name under the temp path, so every instance rewrites the same two
        ' files; WriteAllText overwrites them, and each server therefore starts from the same
        ' seed.
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsOstaloSeed")
        Directory.CreateDirectory(folder)
        ' Warehouse ids 10 and 11 are the values the hotel tests set in cboKonto and cboKontoMini,
        ' and 10 is what the real-estate tests set in cboSkladiste.
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), "<Sklad><tblSklad><SKL_ID>10</SKL_ID><SKL_NAZIV>Recepcija</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>11</SKL_ID><SKL_NAZIV>Minibar</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad></Sklad>")
        ' The unit's id 1 is the value the premises tests put in cboObrJed.
        File.WriteAllText(Path.Combine(folder, "ObrJed.xml"), "<ObrJed><tblObrJed><OJ_ID>1</OJ_ID><OJ_NAZIV>Centrala</OJ_NAZIV><OJ_Aktivno>1</OJ_Aktivno></tblObrJed></ObrJed>")
        Return folder
    End Function

    ''' <summary>The folder, emptied once per run (its files are read by the main window's loads on worker threads).</summary>
    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 ' Lazy runs this only on the first access in the
                                                                 ' process: a folder left by an earlier run is
                                                                 ' deleted with its contents, and later instances
                                                                 ' reuse the path without deleting, so files written
                                                                 ' by earlier tests of this run stay.
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsOstaloDocs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    ''' <summary>Lets the main window's code-list loads on worker threads (queued after its service checks) finish.</summary>
    Private Shared Sub SacekajUcitavanja()
        ' najvise receives the pool's maximum worker count; io only fills the second out parameter
        ' of both calls and is not used.
        Dim najvise, io, slobodno As Integer
        Threading.ThreadPool.GetMaxThreads(najvise, io)
        ' The fixed wait lets queued loads be picked up first; the busy-thread count below sees
        ' only running work, not work still in the queue.
        Sacekaj(5)
        SacekajDok(Function()
                       Threading.ThreadPool.GetAvailableThreads(slobodno, io)
                       ' Busy workers are maximum minus available. One busy worker is still
                       ' accepted, so the loop ends, for example, at 32767 − 32766 = 1.
                       Return najvise - slobodno <= 1
                   End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Loads still running on workers would otherwise call a server that has already stopped.
        SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>
    ''' The main window as the program starts it for the signed-in user (the company choice closed, which keeps the
    ''' company; the code lists load), then the licence flags of the four pages; a screen it opens loads once shown.
    ''' </summary>
    Friend Shared Function Glavna() As MainForm
        ' Set before MainForm is constructed, so the startup that Show runs uses this account.
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ' The count of closed messages is ignored here, so any number of startup messages leaves
        ' the window usable.
        ZatvoriPoruke(Sub() f.Show())
        ' The flags are globals that are not restored here. The explicit DefinicijaPravaPoLicenci
        ' call applies them to the already shown ribbon.
        GL_HOTEL = 1 : GL_REAL = 1 : GL_BUILD = 1 : GL_SERVISI = 1
        f.DefinicijaPravaPoLicenci()
        ' Tests open screens only after the code lists have arrived.
        SacekajUcitavanja()
        Return f
    End Function

    ''' <summary>A click on a row of the grid's list, as a person makes it.</summary>
    Private Shared Sub KlikniRed(ByVal g As DevExpress.XtraGrid.GridControl, ByVal red As Integer)
        ' The list is the GridControl's first DataGridView child; First throws if it has none.
        Dim lista = g.Controls.OfType(Of DataGridView)().First()
        ' Column 0 of the given row, with a single left click at offset 5,5 inside the cell.
        Dim e As New DataGridViewCellMouseEventArgs(0, red, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' OnCellMouseClick is protected, so reflection raises the grid's CellMouseClick handlers
        ' as a real click would, without needing screen coordinates.
        GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lista, New Object() {e})
    End Sub

    Private Shared Function Kolona(ByVal g As DevExpress.XtraGrid.Views.Grid.GridView, ByVal kol As DevExpress.XtraGrid.Columns.GridColumn) As List(Of String)
        ' Convert.ToString turns Nothing and DBNull into an empty string. The order is the view's
        ' row order, so callers sort before comparing.
        Return Enumerable.Range(0, g.RowCount).Select(Function(i) Convert.ToString(g.GetRowCellValue(i, kol))).ToList()
    End Function

    ''' <summary>
    ''' The language submenu of the application menu (built by the main window's Load): the start takes the language saved
    ''' for it (Bosanski when none is), a click on another language switches it and saves it in the program's registry key
    ''' (the installer's key, made here), and the next start begins in it.
    ''' </summary>
    <Fact>
    Public Sub LanguageMenuSwitchesTheLanguageForThisAndTheNextStart()
        ' DeleteValue with False does not throw when no value exists, so the test always starts
        ' with no saved language.
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(gRegistryName)
            k.DeleteValue("Language", False)
        End Using
        Try
            Using f = Glavna()
                ' With no saved value, the startup chooses Bosanski.
                Assert.Equal("Bosanski", gLanguage)
                Assert.True(CType(f.RibonAplikacije.Items.Item("BosanskiJezik"), DevExpress.XtraBars.BarCheckItem).Checked)
                ' The page is Nothing because the item lives in the application menu, not on a
                ' ribbon page.
                KlikniMeni(f, Nothing, f.RibonAplikacije.Items.Item("HrvatskiJezik"))
                Assert.Equal("Hrvatski", gLanguage)
            End Using
            ' Clearing the global forces the second start to take the language from the registry;
            ' otherwise the value left by the first window would pass the assertion.
            gLanguage = Nothing
            Using f = Glavna()
                Assert.Equal("Hrvatski", gLanguage)
                Assert.True(CType(f.RibonAplikacije.Items.Item("HrvatskiJezik"), DevExpress.XtraBars.BarCheckItem).Checked)
            End Using
        Finally
            ' Runs even when an assertion fails, so later starts begin in Bosanski again.
            Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(gRegistryName)
                k.DeleteValue("Language", False)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Two body shapes are saved and each save hides the edit panel PNL. A new item saved with no
    ''' name keeps PNL open. Karavan is then renamed to Hecbek, so the list still has two rows.
    ''' </summary>
    <Fact>
    Public Sub SVKaroserijaSavesTwoBodyShapesRenamesOneAndKeepsTheEditOpenForAnEmptyName()
        Using f = Glavna()
            Dim k = Otvori(Of SVKaroserija)(f, f.rpSERVISI, f.btnSV_Karoserija)
            For Each naziv In {"Limuzina", "Karavan"}
                Klik(k.btnNovi)
                k.txtNaziv.Text = naziv
                Klik(k.btnPrintaj)
                Assert.False(k.PNL.Visible)
            Next
            Klik(k.btnNovi)
            Klik(k.btnPrintaj)
            Assert.True(k.PNL.Visible)
            Klik(k.btnIzlaz)
            ' Sorting by length descending puts Limuzina (8 letters) before Karavan (7), whatever
            ' order the grid has.
            Assert.Equal({"Limuzina", "Karavan"}, Kolona(k.GView, k.colOB_NAZIV).OrderByDescending(Function(x) x.Length))
            k.GView.FocusedRowHandle = Kolona(k.GView, k.colOB_NAZIV).IndexOf("Karavan")
            ' Edit works on the focused row, so the save replaces that row's name instead of
            ' adding a third row.
            Klik(k.btnIzmjeni)
            k.txtNaziv.Text = "Hecbek"
            Klik(k.btnPrintaj)
            Assert.Equal({"Hecbek", "Limuzina"}, Kolona(k.GView, k.colOB_NAZIV).OrderBy(Function(x) x))
            k.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Two properties are saved. A third with an ID but no name gives one message and keeps the tab
    ''' control xTC open. After a reload, property 2 is made the front desk through cmdDefault.
    ''' </summary>
    <Fact>
    Public Sub HotelObjektiSavesTwoPropertiesWarnsOfAnEmptyNameAndMakesOneTheFrontDesk()
        ' With no property chosen, the events screen below must refuse to open.
        gHotel_ObjekatID = ""
        Using f = Glavna()
            ' Exactly one message, and no MDI child opened.
            Assert.Equal(1, ZatvoriPoruke(Sub() KlikniMeni(f, f.rpHOTEL, f.hotEvents)))
            Assert.Empty(f.MdiChildren)
            Dim o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
            For Each par In {({"1", "Hotel Jadran"}), ({"2", "Hotel Neretva"})}
                Klik(o.btnNovi)
                o.txtID.Text = par(0)
                o.txtNaziv.Text = par(1)
                o.cboKonto.EditValue = "10"
                o.cboKontoMini.EditValue = "11"
                Klik(o.btnPrintaj)
                Assert.False(o.xTC.Visible)
            Next
            Klik(o.btnNovi)
            o.txtID.Text = "3"
            ' Only the name is missing here, since the ID is filled; that is the one message
            ' counted.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnPrintaj)))
            Assert.True(o.xTC.Visible)
            Klik(o.btnIzlaz)
            o.Close()
            ' Reopening reloads the list from the server, so the two names prove the saves reached
            ' it.
            o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
            Assert.Equal({"Hotel Jadran", "Hotel Neretva"}, Kolona(o.GView, o.col_NAZIV).OrderBy(Function(x) x))
            o.GView.FocusedRowHandle = Kolona(o.GView, o.col_ID).IndexOf("2")
            Klik(o.btnIzmjeni)
            ' cmdDefault stores the property being edited as gHotel_ObjekatID and appends its ID
            ' to the form's caption.
            Klik(o.cmdDefault)
            Assert.Equal("2", gHotel_ObjekatID)
            Assert.EndsWith("(Front Desk:2)", o.Text)
            o.Close()
        End Using
    End Sub

    ' Deleting the only property (answered yes) empties the list and turns its delete button off, so pressing delete again
    ' does nothing.
    <Fact>
    Public Sub HotelObjektiDeletingTheLastPropertyTurnsDeleteOff()
        Using f = Glavna()
            Dim o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
            Klik(o.btnNovi)
            o.txtID.Text = "1"
            o.txtNaziv.Text = "Hotel Jadran"
            o.cboKonto.EditValue = "10"
            o.cboKontoMini.EditValue = "11"
            Klik(o.btnPrintaj)
            o.GView.FocusedRowHandle = 0
            ' One confirmation appears and is answered yes, and the only row goes away.
            Assert.Equal(1, JobsKnjizenjeTests.Odgovori(Sub() Klik(o.btnBrisi)))
            Assert.Equal(0, o.GView.RowCount)
            Assert.False(o.btnBrisi.Enabled)
            ' With delete disabled, the click raises no confirmation, so the count is 0.
            Assert.Equal(0, JobsKnjizenjeTests.Odgovori(Sub() Klik(o.btnBrisi)))
            o.Close()
        End Using
    End Sub

    ''' <summary>The hotel property the hotel screens work on, saved and chosen through the property list.</summary>
    Friend Shared Sub Hotel(ByVal f As MainForm)
        ' A property is created only when the list is empty, so a second call in the same test
        ' reuses the existing one.
        Dim o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
        If o.GView.RowCount = 0 Then
            Klik(o.btnNovi)
            o.txtID.Text = "1"
            o.txtNaziv.Text = "Hotel Jadran"
            o.cboKonto.EditValue = "10"
            o.cboKontoMini.EditValue = "11"
            Klik(o.btnPrintaj)
        End If
        ' Row 0 becomes the front desk, whichever property it is. Callers need Glavna's licence
        ' flags for the hotel page to open.
        o.GView.FocusedRowHandle = 0
        Klik(o.btnIzmjeni)
        Klik(o.cmdDefault)
        o.Close()
    End Sub

    <Fact>
    Public Sub HotelEventsSavesTwoEventsOfThePropertyAndWarnsOfAnEmptyName()
        ' Hotel runs first because the events screen refuses to open without a chosen property.
        Using f = Glavna()
            Hotel(f)
            Dim ev = Otvori(Of EventsForm)(f, f.rpHOTEL, f.hotEvents)
            For Each par In {({"Sajam turizma", "10"}), ({"Koncert", "3"})}
                Klik(ev.btnNovi)
                ev.txtNaziv.Text = par(0)
                ' End dates of today plus 10 and today plus 3 days; the reloaded list is checked
                ' for the first one.
                ev.txtDoDat.EditValue = Today.AddDays(CInt(par(1)))
                ev.txtNapomena.Text = "grupa " & par(0)
                Klik(ev.btnPrintaj)
            Next
            Klik(ev.btnNovi)
            ' A new event saved with no name gives one message.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(ev.btnPrintaj)))
            Klik(ev.btnIzlaz)
            ev.Close()
            ev = Otvori(Of EventsForm)(f, f.rpHOTEL, f.hotEvents)
            Assert.Equal({"Koncert", "Sajam turizma"}, Kolona(ev.GView, ev.col_NAZIV).OrderBy(Function(x) x))
            Dim i = Kolona(ev.GView, ev.col_NAZIV).IndexOf("Sajam turizma")
            ' Only the date part is compared, so a time stored with the value does not matter.
            Assert.Equal(Today.AddDays(10), CDate(ev.GView.GetRowCellValue(i, ev.col_DODAT)).Date)
            Assert.Equal("grupa Sajam turizma", ev.GView.GetRowCellValue(i, ev.col_NAPOMENA))
            ev.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Two objects with areas 1250.5 and 830 are saved. A third with an ID and name but no
    ''' warehouse gives one message and keeps xTC open.
    ''' </summary>
    <Fact>
    Public Sub RealObjektiSavesTwoObjectsWithTheirAreaAndWarnsOfAMissingWarehouse()
        Using f = Glavna()
            Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
            For Each par In {({"1", "Poslovni centar", "1250.5"}), ({"2", "Stambena zgrada", "830"})}
                Klik(o.btnNovi)
                o.txtID.Text = par(0)
                o.txtNaziv.Text = par(1)
                o.cboSkladiste.EditValue = 10
                o.cePovrsina.EditValue = CDec(par(2))
                Klik(o.btnPrintaj)
                Assert.False(o.xTC.Visible)
            Next
            Klik(o.btnNovi)
            o.txtID.Text = "3"
            o.txtNaziv.Text = "Garaza"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnPrintaj)))
            Assert.True(o.xTC.Visible)
            Klik(o.btnIzlaz)
            o.Close()
            o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
            Assert.Equal({"Poslovni centar", "Stambena zgrada"}, Kolona(o.GView, o.col_NAZIV).OrderBy(Function(x) x))
            Dim i = Kolona(o.GView, o.col_ID).IndexOf("1")
            Assert.Equal(1250.5D, CDec(o.GView.GetRowCellValue(i, o.col_Povrsina)))
            ' The grid's KONTO column shows the warehouse 10 chosen in cboSkladiste.
            Assert.Equal(10, CInt(o.GView.GetRowCellValue(i, o.col_KONTO)))
            o.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A third material with no unit of measure is refused with one message. The reload shows only
    ''' M01 and M02, and M02 keeps its unit t.
    ''' </summary>
    <Fact>
    Public Sub BuildMaterijaliSavesTwoMaterialsAndWarnsOfAMissingUnit()
        Using f = Glavna()
            Dim m = Otvori(Of BuildMaterijalSifrarnnik)(f, f.rpBuild, f.buildMaterijali)
            For Each par In {({"M01", "Cement PC 42.5", "kg"}), ({"M02", "Armatura fi 12", "t"})}
                Klik(m.btnNovi)
                m.txtMaterijalID.Text = par(0)
                m.txtNaziv.Text = par(1)
                m.txtJM.Text = par(2)
                Klik(m.btnPrintaj)
                Assert.False(m.xTC.Visible)
            Next
            Klik(m.btnNovi)
            m.txtMaterijalID.Text = "M03"
            m.txtNaziv.Text = "Pijesak"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(m.btnPrintaj)))
            Klik(m.btnIzlaz)
            m.Close()
            m = Otvori(Of BuildMaterijalSifrarnnik)(f, f.rpBuild, f.buildMaterijali)
            Assert.Equal({"M01", "M02"}, Kolona(m.GView, m.col_MaterijalID).OrderBy(Function(x) x))
            Assert.Equal("t", m.GView.GetRowCellValue(Kolona(m.GView, m.col_MaterijalID).IndexOf("M02"), m.col_JM))
            m.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A third machine with an ID and unit but no name gives one message. After the reload, K1
    ''' keeps its price of 120.
    ''' </summary>
    <Fact>
    Public Sub BuildMasineSavesTwoMachinesWithTheirPriceAndWarnsOfAMissingName()
        Using f = Glavna()
            Dim m = Otvori(Of BuildMasineSifrarnnik)(f, f.rpBuild, f.buildMasine)
            For Each par In {({"B1", "Bager", "h", "85"}), ({"K1", "Kran", "h", "120"})}
                Klik(m.btnNovi)
                m.txtMasinaID.Text = par(0)
                m.txtNaziv.Text = par(1)
                m.txtJM.Text = par(2)
                m.ceCijena.EditValue = CDec(par(3))
                Klik(m.btnPrintaj)
                Assert.False(m.xTC.Visible)
            Next
            Klik(m.btnNovi)
            m.txtMasinaID.Text = "V1"
            m.txtJM.Text = "h"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(m.btnPrintaj)))
            Klik(m.btnIzlaz)
            m.Close()
            m = Otvori(Of BuildMasineSifrarnnik)(f, f.rpBuild, f.buildMasine)
            Assert.Equal({"Bager", "Kran"}, Kolona(m.GView, m.col_Naziv).OrderBy(Function(x) x))
            Assert.Equal(120D, CDec(m.GView.GetRowCellValue(Kolona(m.GView, m.col_MasinaID).IndexOf("K1"), m.col_Cijena)))
            m.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Kinds are saved and refused the same way as body shapes: PNL closes after each good save and
    ''' stays open for an empty name.
    ''' </summary>
    <Fact>
    Public Sub SVVrsteVozilaSavesTwoVehicleKindsAndKeepsTheEditOpenForAnEmptyName()
        Using f = Glavna()
            Dim v = Otvori(Of SVVrsteVozila)(f, f.rpSERVISI, f.btnSV_Vrste)
            For Each naziv In {"Putnicko", "Teretno"}
                Klik(v.btnNovi)
                v.txtNaziv.Text = naziv
                Klik(v.btnPrintaj)
                Assert.False(v.PNL.Visible)
            Next
            Klik(v.btnNovi)
            Klik(v.btnPrintaj)
            Assert.True(v.PNL.Visible)
            Klik(v.btnIzlaz)
            v.Close()
            v = Otvori(Of SVVrsteVozila)(f, f.rpSERVISI, f.btnSV_Vrste)
            Assert.Equal({"Putnicko", "Teretno"}, Kolona(v.GView, v.colVV_NAZIV).OrderBy(Function(x) x))
            v.Close()
        End Using
    End Sub

    ''' <summary>A real-estate object saved through the program's object list.</summary>
    Private Shared Sub RealObjekat(ByVal f As MainForm, ByVal id As String, ByVal naziv As String)
        ' Sets no area; callers depend on the save only through later checks, such as the premises
        ' screen listing one object.
        Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
        Klik(o.btnNovi)
        o.txtID.Text = id
        o.txtNaziv.Text = naziv
        o.cboSkladiste.EditValue = 10
        Klik(o.btnPrintaj)
        o.Close()
    End Sub

    <Fact>
    Public Sub RealPoslovniProstoriSavesTwoPremisesOfAnObjectAndWarnsOfAMissingNumber()
        Using f = Glavna()
            RealObjekat(f, "1", "Poslovni centar")
            Dim p = Otvori(Of PoslovniProstoriForm)(f, f.rpREAL, f.realPoslovni)
            ' The premises screen lists the single object saved just above.
            Assert.Equal(1, p.GridView1.RowCount)
            For Each par In {({"101", "Ured prizemlje", "45.5"}), ({"201", "Ured sprat", "60"})}
                Klik(p.btnNovi)
                p.txtBroj.Text = par(0)
                p.txtNaziv.Text = par(1)
                p.cePovrsina.EditValue = CDec(par(2))
                ' Unit "1" is the one unit in the seed.
                p.cboObrJed.EditValue = "1"
                Klik(p.btnPrintaj)
            Next
            Klik(p.btnNovi)
            p.txtNaziv.Text = "Skladiste"
            p.cePovrsina.EditValue = 30D
            p.cboObrJed.EditValue = "1"
            ' Name, area and unit are filled but the number is not, which gives the one message.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            Klik(p.btnIzlaz)
            p.Close()
            p = Otvori(Of PoslovniProstoriForm)(f, f.rpREAL, f.realPoslovni)
            Assert.Equal({"Ured prizemlje", "Ured sprat"}, Kolona(p.GView, p.col_NAZIVPROSTORA).OrderBy(Function(x) x))
            Dim i = Kolona(p.GView, p.col_BROJ).IndexOf("101")
            Assert.Equal(45.5D, CDec(p.GView.GetRowCellValue(i, p.col_POVRSINA)))
            Assert.Equal("1", Convert.ToString(p.GView.GetRowCellValue(i, p.col_ObrJed)))
            p.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelTipoviIKategorijeSobaSaveEachTheirOwnListAndWarnOfAnEmptyName()
        Using f = Glavna()
            Hotel(f)
            ' One form class is opened by two ribbon commands, and each command keeps its own
            ' list: after a reopen, each shows only its own two names.
            For Each par In {({"hotTipoviSoba", "DBL", "Dvokrevetna", "SGL", "Jednokrevetna"}), ({"hotKategorijeSoba", "LUX", "Lux", "STD", "Standard"})}
                Dim komanda = If(par(0) = "hotTipoviSoba", f.hotTipoviSoba, f.hotKategorijeSoba)
                Dim s = Otvori(Of SobeTipoviForm)(f, f.rpHOTEL, komanda)
                ' i is 1, then 3, so par(i) and par(i + 1) are the ID and name of the first pair,
                ' then the second. No btnNovi click is needed before typing.
                For i = 1 To 3 Step 2
                    s.txtID.Text = par(i)
                    s.txtNaziv.Text = par(i + 1)
                    Klik(s.btnSnimi)
                Next
                ' An ID with the previous name typed over gives one message on save. The grid's
                ' data column 1 holds the names compared after the reload.
                s.txtID.Text = "X"
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                s.Close()
                s = Otvori(Of SobeTipoviForm)(f, f.rpHOTEL, komanda)
                Assert.Equal({par(2), par(4)}.OrderBy(Function(x) x), Enumerable.Range(0, s.GView.RowCount).Select(Function(r) CStr(s.GView.GetDataRow(r)(1))).OrderBy(Function(x) x))
                s.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RealVrsteDjelatnostiIIzvedbeSaveEachTheirOwnList()
        Using f = Glavna()
            For Each par In {({"realVrsteDjelatnosti", "Ugostiteljstvo", "Trgovina"}), ({"realVrsteIzvedbe", "Roh-bau", "Kljuc u ruke"})}
                Dim komanda = If(par(0) = "realVrsteDjelatnosti", f.realVrsteDjelatnosti, f.realVrsteIzvedbe)
                Dim v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, komanda)
                ' Snimi with nothing entered returns False, without any click.
                Assert.False(v.Snimi())
                For Each naziv In {par(1), par(2)}
                    Klik(v.btnNovi)
                    ' After btnNovi, the new entry is row 0 of the edit grid's table, and column 1
                    ' is its name.
                    CType(v.GCUredi.DataSource, DataTable).Rows(0)(1) = naziv
                    Klik(v.btnSnimi)
                Next
                v.Close()
                v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, komanda)
                Assert.Equal({par(1), par(2)}.OrderBy(Function(x) x), Enumerable.Range(0, v.GVLista.RowCount).Select(Function(r) CStr(v.GVLista.GetDataRow(r)(1))).OrderBy(Function(x) x))
                ' Two different values in column 0 mean the two saves got separate IDs.
                Assert.Equal(2, Enumerable.Range(0, v.GVLista.RowCount).Select(Function(r) CInt(v.GVLista.GetDataRow(r)(0))).Distinct().Count())
                v.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RealIndividualnaPotrosnjaOpensEachKindOfConsumptionWithItsOwnReadings()
        Using f = Glavna()
            RealObjekat(f, "1", "Poslovni centar")
            ' Each entry is a command, the kind it must open, and a caption fragment. The empty
            ' fragment of turnover and annual matches any caption.
            Dim stavke = {Tuple.Create(f.realIPStruja, IndividualnaPotrosnjaForm.TipPotrosnje.Struja, "VT1 "), Tuple.Create(f.realIPVoda, IndividualnaPotrosnjaForm.TipPotrosnje.Voda, " m3"),
                          Tuple.Create(f.realIPPlin, IndividualnaPotrosnjaForm.TipPotrosnje.Plin, " m3"), Tuple.Create(f.realIPToplaVoda, IndividualnaPotrosnjaForm.TipPotrosnje.ToplaVoda, " m3"),
                          Tuple.Create(f.realIPGrijanje, IndividualnaPotrosnjaForm.TipPotrosnje.Grijanje, " kW"), Tuple.Create(f.realIPHladjenje, IndividualnaPotrosnjaForm.TipPotrosnje.Hladjenje, " kW"),
                          Tuple.Create(f.realIPLozUlje, IndividualnaPotrosnjaForm.TipPotrosnje.LozUlje, " lit"), Tuple.Create(f.realIPPromet, IndividualnaPotrosnjaForm.TipPotrosnje.Promet, ""),
                          Tuple.Create(f.realIPGodisnji, IndividualnaPotrosnjaForm.TipPotrosnje.Godisnji, "")}
            For Each s In stavke
                Dim ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, s.Item1)
                Assert.Equal(s.Item2, ip.MyTipPotrosnje)
                Assert.Contains(s.Item3, ip.col_Stanje.Caption)
                ' The second reading column shows only for electricity and for the two kinds with
                ' an empty fragment.
                Assert.Equal(s.Item3 = "VT1 " OrElse s.Item3 = "", ip.col_Stanje2.Visible)
                ' The one object saved by RealObjekat is listed for every kind.
                Assert.Equal(1, ip.GVObjekti.RowCount)
                ip.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HotelSefTakesTwoDepositsGivesOneBackAndWarnsOfAMissingGuest()
        Using f = Glavna()
            Hotel(f)
            Dim s = Otvori(Of SafeForm)(f, f.rpHOTEL, f.hotSafe)
            For Each par In {({"Gost 101", "Pasos i sat"}), ({"Gost 205", "Novcanik"})}
                Klik(s.btnNovi)
                s.txtPartner.Text = par(0)
                s.txtOpisIn.Text = par(1)
                Klik(s.btnSnimi)
            Next
            Klik(s.btnNovi)
            s.txtOpisIn.Text = "Laptop"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
            Dim redovi = Function() Enumerable.Range(0, s.GView.RowCount).Select(Function(r) s.GView.GetDataRow(r)).ToList()
            Assert.Equal({"Gost 101", "Gost 205"}, redovi().Select(Function(r) CStr(r("PartnerID"))).OrderBy(Function(x) x))
            ' The row is clicked rather than focused, so the form's own cell-click handling loads
            ' that deposit before the save.
            KlikniRed(s.GControl, redovi().FindIndex(Function(r) CStr(r("PartnerID")) = "Gost 101"))
            s.txtOpisOut.Text = "vraceno gostu"
            Klik(s.btnSnimi)
            s.Close()
            s = Otvori(Of SafeForm)(f, f.rpHOTEL, f.hotSafe)
            ' redovi captures s, which now points to the reopened form, so these rows come from
            ' the reload.
            Dim vracen = redovi().Single(Function(r) CStr(r("PartnerID")) = "Gost 101")
            Assert.Equal("vraceno gostu", vracen("OpisOut"))
            Assert.Equal(Today, CDate(vracen("DatumOut")).Date)
            Assert.Equal("Pasos i sat", vracen("OpisIn"))
            Assert.Equal(2, s.GView.RowCount)
            s.Close()
        End Using
    End Sub

    ' Business premises (realPoslovni): the object's only premises deleted (answered yes) empties the list, and Edit
    ' then opens no premises; the list stays.
    <Fact>
    Public Sub RealPoslovniProstoriEditAfterDeletingTheLastPremisesOpensNothing()
        Using f = Glavna()
            RealObjekat(f, "1", "Poslovni centar")
            Dim p = Otvori(Of PoslovniProstoriForm)(f, f.rpREAL, f.realPoslovni)
            Klik(p.btnNovi)
            p.txtBroj.Text = "101"
            p.txtNaziv.Text = "Ured prizemlje"
            p.cePovrsina.EditValue = 40D
            p.cboObrJed.EditValue = "1"
            ' A complete premises record saves without any message.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            Assert.Equal(1, p.GView.RowCount)
            ' The deletion's question is answered yes once.
            Assert.Equal(1, JobsHotelTests.Da(Sub() Klik(p.btnBrisi)))
            Assert.Equal(0, p.GView.RowCount)
            ' With no row left, Edit opens no premises and the list panel GCPoslovni stays
            ' visible.
            Klik(p.btnIzmjeni)
            Assert.True(p.GCPoslovni.Visible)
            p.Close()
        End Using
    End Sub

End Class
