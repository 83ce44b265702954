' Runs the part C screens in-process against a CloudServer that the ScreensCServer fixture starts
' over a fresh temp folder of seeded DataSet XML files. xUnit builds that fixture once for
' ScreensCTests and disposes it after the last test, so every test shares one server and one set
' of globals. Each test creates a screen, drives its public members as a user would, and reads the
' outcome back from the DataTable bound to one of its grids. Some tests swap shared static caches
' or globals (article groups, warehouses, the till) before opening a screen, because the screens
' read those values rather than asking the server.
Imports System.IO
Imports LineWin

' The screens of part C (hotel, customer club, real estate, POS), each through its own code against the
' stand-in cloud server (stubs/CloudServer) on the address of app.config (127.0.0.1:8733). What a read gives back
' is seeded as DataSet XML per operation family, or worked out by the server from what the program saved; saves go through
' the screen (or the program's own classes) and are read back through it.
Public Class ScreensCServer
    Implements IDisposable

    ''' <summary>
    ''' The company key copied into gFirmaGUID in the constructor; the direct service calls in the
    ''' tests pass gFirmaGUID as their first argument.
    ''' </summary>
    Public Const Firma As String = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"
    ''' <summary>
    ''' Created and started in the constructor, stopped in Dispose; it answers from the files in
    ''' seed.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server
    ''' <summary>
    ''' A folder with a unique name per fixture instance, holding one XML file per seeded operation
    ''' family.
    ''' </summary>
    Private ReadOnly seed As String

    Public Sub New()
        ' The GUID suffix keeps two runs, or a folder left behind by an aborted run, from sharing
        ' seed files.
        seed = Path.Combine(Path.GetTempPath(), "scrC-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(seed)
        ' SOB_ID 5 with room number "105" and HCStatus 1 is the room the cleaning screen test
        ' loads by id 5. T types the columns from this row, so SOB_ID and HCStatus are Integer and
        ' ObjekatID and SOB_BROJ are String.
        Sjeme("Cleaning_Maintenance_Poruke_Nepotvrdjeno", T("Sobe", {"SOB_ID", "ObjekatID", "SOB_BROJ", "HCStatus"}, {5, "1", "105", 1}))
        ' PRODAVNICA is seeded empty, so the store name "Centar" that the promotions test expects
        ' can only come from the classSklad cache that test fills. MKD_PRODAVNICA is typed Short
        ' to match that cache's SKL_ID key.
        Sjeme("SpecijalneAkcije", T("Akcije", {"MKD_ID", "MKD_PRODAVNICA", "PRODAVNICA", "MKD_GRUPAARTIKALA", "GRUPAARTIKALA", "MKD_POPUST"}, {1, CShort(1), "", "10", "", 5D}))
        Sjeme("Eurostat", T("Ugovori", {"UG_ID", "UG_BROJ"}, {7, "U-7"}))
        ' The table is named "Dobavljaci", the value the pivot partner test puts into MyPosiljalc
        ' before it fills its grid.
        Sjeme("Statistika_Dob", T("Dobavljaci", {"Partner", "Iznos"}, {"Dobavljac d.o.o.", 1200D}))
        ' Two columns, matching the two header cells that the guests' book report test counts.
        Sjeme("Dnevnik_KnjigaGostijuReport", T("Gosti", {"Gost", "Drzava"}, {"Ana Anic", "BiH"}))
        ' The port is fixed here, unlike the part D fixture, and must match the address the
        ' program reads from app.config. users.xml beside the test assembly is the source the
        ' admin login test needs for its credentials.
        server = New CloudServer.Server(8733, seed, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        ' All seed files are written before Start, so they exist from the server's first request.
        server.Start()
        ' These globals are set after the server starts and before any test builds a screen; the
        ' screens and the direct service calls read them rather than taking them as arguments.
        modConstants.gFirmaGUID = Firma
        modConstants.gHotel_ObjekatID = "1"
        modConstants.gOnlineOffLine = 1
        ' The admin login test expects the first name of the user handed back to equal the name
        ' set here.
        modMain.GetUser.Ime = "Ana"
        modMain.GetUser.Prezime = "Anic"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server is stopped first, so it no longer reads from the folder when that folder and
        ' its files are deleted recursively.
        server.Stop()
        Directory.Delete(seed, True)
    End Sub

    ' A table whose column types follow the values of its first row.
    Public Shared Function T(ByVal ime As String, ByVal kolone As String(), ByVal ParamArray redovi As Object()()) As DataTable
        ' The first row sets every column's type through GetType, so a Nothing in it throws
        ' NullReferenceException, and calling with no rows throws on redovi(0). Each later row
        ' must convert to those types: {5, "1", "105", 1} gives Int32, String, String, Int32.
        Dim dt As New DataTable(ime)
        For i As Integer = 0 To kolone.Length - 1
            dt.Columns.Add(kolone(i), redovi(0)(i).GetType())
        Next
        ' Each Object() row is added whole as the new row's values, in the order of kolone.
        For Each r In redovi
            dt.Rows.Add(r)
        Next
        Return dt
    End Function

    Private Sub Sjeme(ByVal porodica As String, ByVal ParamArray tabele As DataTable())
        ' The DataSet takes the family name, and the file is "<family>.xml" in the seed folder.
        ' WriteSchema stores the column types next to the data, so they survive the server's
        ' read-back.
        Dim ds As New DataSet(porodica)
        For Each tabela In tabele
            ds.Tables.Add(tabela)
        Next
        ds.WriteXml(Path.Combine(seed, porodica & ".xml"), XmlWriteMode.WriteSchema)
    End Sub
End Class

''' <summary>
''' xUnit runs test classes of the same named collection one after another, never in parallel, which
''' matters here because the tests change process-wide globals and caches.
''' </summary>
<Collection("ScreensC")>
Public Class ScreensCTests
    Implements IClassFixture(Of ScreensCServer)

    ''' <summary>
    ''' The parameter exists only so xUnit creates and later disposes the fixture; nothing is kept
    ''' from it.
    ''' </summary>
    Public Sub New(ByVal server As ScreensCServer)
    End Sub

    Private Shared Function Tabela(ByVal grid As DevExpress.XtraGrid.GridControl) As DataTable
        ' CType throws InvalidCastException if a screen binds its grid to anything other than a
        ' DataTable.
        Return CType(grid.DataSource, DataTable)
    End Function

    <Fact>
    Public Sub SobeTipoviFormSavesATypeAndListsIt()
        Using f As New SobeTipoviForm
            f.txtID.Text = "DBL" : f.txtNaziv.Text = "Dvokrevetna" : f.chkAktivno.Checked = True
            Assert.True(f.Snimi())
            ' The check is by column position: the saved code in the first column and its name in
            ' the second.
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r(0)) = "DBL" AndAlso CStr(r(1)) = "Dvokrevetna")
        End Using
    End Sub

    <Fact>
    Public Sub SobeKategorijeFormSavesACategoryAndListsIt()
        Using f As New SobeKategorijeForm
            f.txtID.Text = "LUX" : f.txtNaziv.Text = "Lux"
            Assert.True(f.Snimi())
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r(0)) = "LUX")
        End Using
    End Sub

    <Fact>
    Public Sub SobeFormSavesARoomOfTheHotelAndListsIt()
        Using f As New SobeForm
            ' "DBL" and "LUX" are the codes that the type and category tests save.
            f.txtBroj.Text = "101" : f.cboTip.EditValue = "DBL" : f.cboKat.EditValue = "LUX"
            f.seKapacitet.EditValue = 2 : f.sePomocni.EditValue = 1 : f.seEtaza.EditValue = 1
            Assert.True(f.Snimi())
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("Broj")) = "101" AndAlso CStr(r("Tip")) = "DBL")
        End Using
    End Sub

    <Fact>
    Public Sub SafeFormTakesADepositAndListsIt()
        Using f As New SafeForm
            f.txtPartner.Text = "P-7" : f.deDatumIn.EditValue = New Date(2026, 12, 1) : f.txtOpisIn.Text = "Sat"
            Assert.True(f.Snimi())
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("PartnerID")) = "P-7" AndAlso CStr(r("OpisIn")) = "Sat")
        End Using
    End Sub

    <Fact>
    Public Sub CleaningMaintenenceFormLoadsTheStatusOfTheRoom()
        Using f As New CleaningMaintenenceForm
            ' Id 5 is the seeded room, so LoadFields must show its number "105" and its status 1.
            ' The status is compared as Decimal because the spin editor's EditValue is converted
            ' with CDec.
            f.MySobaID = 5
            f.LoadFields()
            Assert.Equal("105", f.lblSoba.Text)
            Assert.Equal(1D, CDec(f.seHCStatus.EditValue))
        End Using
    End Sub

    ' A new group with a store's card type and a cash discount on article group 10, saved twice: one group, its type and
    ' discount kept under its id, the discount's other amounts 0.
    <Fact>
    Public Sub MALGrupeKarticaSavesAGroupAndLoadsIt()
        ' The shared cache is kept here and put back in Finally, so any later test sees the
        ' original groups even if an assertion fails.
        Dim grupe = classArtikliKategorije.cacheGrupeArtikala
        ' One article group, "10", in category "1": the discount grid gets its row from this
        ' group.
        classArtikliKategorije.cacheGrupeArtikala = ScreensCServer.T("tblArtGrupe", {"AGP_ID", "AGP_NAZIV", "AGP_KATEGORIJA"}, {"10", "Pice", "1"})
        Try
            Using f As New MALGrupeKartica
                ' Show raises the form's Load event before any field is set.
                f.Show()
                f.txtNaziv.Text = "Zlatna"
                ' One card type row whose first value is 0. After the reload it reads "<id> 1 2",
                ' so the save puts the group's new id in place of that 0.
                Tabela(f.GCVrste).Rows.Add(0, 1, 2)
                ' The discount grid already holds a row for the cached group 10, so only its cash
                ' amount is set here.
                Tabela(f.GCPopusti).Rows(0)("MKA_CASH") = 5D
                Dim id = f.Snimi()
                Assert.True(id > 0)
                ' The second save returns the same id, and Assert.Single then shows that it
                ' updated the group instead of adding a second one.
                Assert.Equal(id, f.Snimi())
                Assert.Single(Tabela(f.GCGrupe).Rows.Cast(Of DataRow), Function(r) CStr(r("MKG_NAZIV")) = "Zlatna")
                ' The name is cleared first, so "Zlatna" after LoadGrupa can only come from the
                ' server. CShort requires the returned id to fit in a Short.
                f.txtNaziv.Text = ""
                f.LoadGrupa(CShort(id))
                Assert.Equal("Zlatna", f.txtNaziv.Text)
                Assert.Equal(id & " 1 2", String.Join(" ", Tabela(f.GCVrste).Rows(0).ItemArray))
                Dim popust = Tabela(f.GCPopusti).Rows.Cast(Of DataRow)().Single()
                ' Each column goes through CDec and format "0", so mixed numeric types compare as
                ' plain text. With id 3 the expected string is "3 10 5 0 0": group 3, article
                ' group 10, cash 5, and the card and upper limit amounts 0.
                Assert.Equal(id & " 10 5 0 0", String.Join(" ", {"MKG_ID", "MKA_GRUPAARTIKALA", "MKA_CASH", "MKA_KARTICA", "MKA_GORNJILIMIT"}.Select(Function(k) CDec(popust(k)).ToString("0"))))
            End Using
        Finally
            classArtikliKategorije.cacheGrupeArtikala = grupe
        End Try
    End Sub

    ' A period saved through the club's class for its periods (classEvsazaCardPeriodi): the periods' screen lists it.
    <Fact>
    Public Sub MALBonitetniPeriodiListsTheSavedPeriod()
        ' MBP_ID 0 marks a period that has no id yet.
        Dim period = ScreensCServer.T("Periodi", {"MBP_ID", "MBP_NAZIV"}, {0, "Prvi kvartal"})
        ' The period is saved through the class itself, not the screen; any result of 0 or more
        ' counts as saved.
        Assert.True(New classEvsazaCardPeriodi().SnimiPeriod(True, period.Rows(0)) >= 0)
        Using f As New MALBonitetniPeriodi
            ' PopulateGrid reads the periods back from the server, so the saved name must be among
            ' them.
            f.PopulateGrid()
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("MBP_NAZIV")) = "Prvi kvartal")
        End Using
    End Sub

    <Fact>
    Public Sub MALSpecijaleAkcijeSavesAChangedPromotion()
        ' These caches are replaced and never restored, so later tests in this class see a single
        ' store and a single group.
        classSklad.cacheSklad = ScreensCServer.T("tblSklad", {"SKL_ID", "SKL_NAZIV"}, {CShort(1), "Centar"})
        ' Each cache gets a primary key on its id column, so its rows can be found by key.
        classSklad.cacheSklad.PrimaryKey = {classSklad.cacheSklad.Columns(0)}
        classArtikliKategorije.cacheGrupeArtikala = ScreensCServer.T("tblArtGrupe", {"AGP_ID", "AGP_NAZIV"}, {"10", "Pice"})
        classArtikliKategorije.cacheGrupeArtikala.PrimaryKey = {classArtikliKategorije.cacheGrupeArtikala.Columns(0)}
        Using f As New MALSpecijaleAkcije
            f.PopulateGrid()
            Dim akcije As DataTable = Tabela(f.GControl)
            Assert.Equal("Centar", akcije.Rows(0)("PRODAVNICA"))
            ' Only the discount of the first promotion changes. After Snimi the grid must still
            ' show 7, the value that was saved.
            akcije.Rows(0)("MKD_POPUST") = 7D
            Assert.True(f.Snimi())
            Assert.Equal(7D, Tabela(f.GControl).Rows(0)("MKD_POPUST"))
        End Using
    End Sub

    ''' <summary>Points written to a member's card as the points' entry (MALUpisBodova) writes them: its row through SnimiBodove.</summary>
    Private Shared Sub UpisiBodove(ByVal kontaktID As Integer, ByVal kartica As String, ByVal bodovi As Decimal)
        ' The columns are typed by these values: contact id Integer, points Decimal, store and
        ' transaction type Short. The row is built as SnimiBodove expects it from the points'
        ' entry screen.
        Dim t = ScreensCServer.T("Bodovi", {"MAL_RMZ_ID", "MAL_KARTICA", "MAL_POTROSACID", "MAL_BROJBODOVA", "MAL_PRODAVNICA", "MAL_NAPOMENA", "MAL_VRSTATRANSAKCIJE"},
                                 {-3, kartica, kontaktID, bodovi, CShort(0), "Upis", CShort(3)})
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        ' Get_BL_Service_URI builds the service address, which is the fixture server's address, so
        ' the call reaches the seeded server.
        ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim poruka As String = ""
        ' poruka comes back ByRef with the service's message. It must stay empty for the points to
        ' count as written.
        ws.SnimiBodove(gFirmaGUID, t, True, poruka)
        ws.Close()
        Assert.Equal("", poruka)
    End Sub

    ' 3 points written to member 4's card 111: the members' screen shows them on the card.
    <Fact>
    Public Sub MALKorisniciKarticaShowsThePointsOfTheMember()
        ' The points are written before the screen opens, so its points read for the member finds
        ' them.
        UpisiBodove(4, "111", 3D)
        Using f As New MALKorisniciKartica
            Dim kontakti = ScreensCServer.T("Kontakti", {"KontaktID", "BrojKartice", "Ime", "Prezime"}, {4, "111", "Ana", "Anic"})
            ' A saved member, as the service's rows arrive (a row added on the screen has no points yet).
            kontakti.AcceptChanges()
            ' The member table is handed straight to the callback with an empty message, in the
            ' form a service answer arrives, instead of being requested from the server.
            f.PopulateGridCallback(kontakti, "")
            ' Bodovi reads the focused member, so row 0 is focused first.
            f.GView.FocusedRowHandle = 0
            f.Bodovi()
            Assert.Contains("111", f.lblBodovi.Text)
            ' The 3 points written above show up as the first row of the points grid.
            Assert.Equal(3D, Tabela(f.GCBodovi).Rows(0)("MAL_BROJBODOVA"))
        End Using
    End Sub

    <Fact>
    Public Sub RealEurostatFormListsTheContractsAndTheirIndexation()
        Using f As New RealEurostatForm
            ' Both grids are filled from the one seeded Eurostat family: the contract grid shows
            ' its one contract, and the other grid holds exactly one row.
            f.PopulateUgovori()
            Assert.Equal("U-7", Tabela(f.GCUgovori).Rows(0)("UG_BROJ"))
            Assert.Equal(1, Tabela(f.GControl).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RealPivotPartnerFormShowsTheSuppliers()
        Using f As New RealPivotPartnerForm
            f.MyPosiljalc = "Dobavljaci"
            f.PopulateGrid()
            Assert.Equal("Dobavljac d.o.o.", Tabela(f.GControl).Rows(0)("Partner"))
        End Using
    End Sub

    <Fact>
    Public Sub POSFormUpitnaSavesTheTillAndTellsItsCaller()
        ' The till table is a global read by the form, so it is set before the form is built: till
        ' 1 in warehouse 1.
        modConstants.gDTPosKasa = ScreensCServer.T("POSKasa", {"SPOS_KASA", "SPOS_SKLADISTE"}, {CShort(1), CShort(1)})
        Dim javljeno As String = Nothing
        Using f As New POSFormUpitna(POSFormUpitna.Pozivalac.POSForma, 1)
            ' Snimi reports to its caller through this delegate; "Parametri" is the text the test
            ' expects it to pass.
            f.SetCallBack = New SetNapomeneDelegat(Sub(s) javljeno = s)
            f.Snimi()
        End Using
        Assert.Equal("Parametri", javljeno)
    End Sub

    <Fact>
    Public Sub POSFormAdminLoginHandsTheSignedInManagerBack()
        Dim korisnik As classUser = Nothing
        Dim poruka As String = Nothing
        Using f As New POSFormAdminLogin
            ' The delegate receives the signed-in user and a message. An empty message means the
            ' sign-in succeeded.
            f.SetLogonCallback = New POSAdminLogonDelegat(Sub(u, s)
                                                               korisnik = u
                                                               poruka = s
                                                           End Sub)
            ' These credentials must exist in the users.xml the fixture gives the server, or
            ' Prijava returns False.
            f.txtKorisnik.Text = "admin" : f.txtLozinka.Text = "admin123"
            Assert.True(f.Prijava())
        End Using
        Assert.Equal("", poruka)
        Assert.Equal("Ana", korisnik.Ime)
    End Sub

    <Fact>
    Public Sub NemaArtiklaFrmClosesWithOK()
        Using f As New NemaArtiklaFrm
            ' The form is shown so the real accept button and dialog result are in place before
            ' they are checked.
            f.Show()
            Assert.Same(f.btnOK, f.AcceptButton)
            Assert.Equal(System.Windows.Forms.DialogResult.OK, f.btnOK.DialogResult)
            f.Close()
        End Using
    End Sub

    ' 3 points written to member 6's card 666: the till's card overview lists them and pays 2 of the bill with them.
    <Fact>
    Public Sub PotrosackaKarticaPregledPaysTheBillWithPoints()
        ' Card 666 of contact 6 gets 3 points first, so UcitajStanje finds exactly one row.
        UpisiBodove(6, "666", 3D)
        Dim placeno As Decimal = 0
        Dim k As New KontaktStruktura With {.kontaktID = 6, .brojKartice = "666"}
        Using f As New PotrosackaKarticaPregled
            f.myKont = k
            f.vrstaKartice = 1
            ' With 3 points on the card and a bill of 2, Iskoristi must hand 2 to the callback.
            ' That is the bill's total, not the card's balance.
            f.totalRacuna = 2D
            f.KoristenjeBodovaCallback = New SetDecimalDelegat(Sub(d) placeno = d)
            f.UcitajStanje()
            Assert.Equal(1, Tabela(f.GControl).Rows.Count)
            Assert.True(f.Iskoristi())
        End Using
        Assert.Equal(2D, placeno)
    End Sub

    <Fact>
    Public Sub TouchStoloviFormHandsThePickedTableBack()
        Dim sto As Integer = 0
        Using f As New TouchStoloviForm
            ' Odaberi passes the value of the table spin editor to this callback and closes the
            ' dialog with OK.
            f.SetStoCallback = Sub(s) sto = s
            f.seSto.EditValue = 12
            Assert.True(f.Odaberi())
            Assert.Equal(System.Windows.Forms.DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal(12, sto)
    End Sub

    ' A receipt of shift 1 sold by Ana Anic, saved as the goods documents are: the shift's overview lists its line with her
    ' name and its value.
    <Fact>
    Public Sub TouchPOSAdminFormShowsTheShiftWithItsWaiters()
        ' The receipt's user id is a new GUID registered in mColUsers under its string form, so
        ' the shift overview can turn that id into the waiter's name in KONOBAR.
        Dim konobar = Guid.NewGuid()
        modMain.mColUsers.Add(New classUser With {.Ime = "Ana", .Prezime = "Anic"}, konobar.ToString())
        ' Document kind 21, dated today, for the current till and its warehouse from GetKasa, in
        ' shift 1. One line sells 2 of A1 at 5, so its RMS_IZLAZMPV is 10.
        ScreensBTests.Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = GetKasa.Skladiste, .P28_RMZ_POS_KASA = GetKasa.Kasa, .P29_RMZ_POS_SMJENA = 1, .P09_RMZ_VD = 21,
                                                    .P03_RMZ_DOK = "1", .P04_RMZ_DATDOK = Today, .P41_RMZ_USERID = konobar},
                               "RMS_SIFRA,RMS_IZLAZ,RMS_MPC,RMS_IZLAZMPV", {"A1", 2D, 5D, 10D})
        Using f As New TouchPOSAdminForm
            f.trenutnaSmjena = 1
            ' PregledSmjene reads the shift set in trenutnaSmjena, so it finds only the one line
            ' of shift 1.
            f.PregledSmjene()
            Dim red = Tabela(f.GControl).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("Ana Anic", red("KONOBAR"))
            Assert.Equal(10D, CDec(red("RMS_IZLAZMPV")))
        End Using
    End Sub

    <Fact>
    Public Sub XKeyBoardFormSendsTheKeyToItsCaller()
        Dim tipka As String = Nothing
        Using f As New xKeyBoardForm
            f.SetTipkuCallBack = New SetNapomeneDelegat(Sub(s) tipka = s)
            ' Pritisni passes the pressed key's text straight to the caller's delegate.
            f.Pritisni("A")
        End Using
        Assert.Equal("A", tipka)
    End Sub

    <Fact>
    Public Sub KategorijeDrvoFormHangsTheGroupsUnderTheirCategories()
        ' Two active groups in the same category "Sank": the tree must get one root for that
        ' category, with the two groups beneath it.
        classArtikliKategorije.cacheGrupeArtikala = ScreensCServer.T("tblArtGrupe", {"AGP_ID", "AGP_NAZIV", "AGP_KATEGORIJA", "AGP_AKTIVNO"}, {"10", "Pice", "Sank", 1}, {"11", "Kafa", "Sank", 1})
        Using f As New KategorijeDrvoForm
            f.PopulateTree()
            Assert.Equal(1, f.tvKategorije.Nodes.Count)
            ' The node collection is indexed by key, so the category name finds its root node.
            Assert.Equal(2, f.tvKategorije.Nodes("Sank").Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub HKnjigaGostijuReportHasAColumnPerFieldOfTheAnswer()
        ' DataMember must name the seeded table "Gosti", and the header row gets one cell per
        ' field of that table, two in all.
        Using r As New H_KnjigaGostijuReport(New Date(2026, 1, 1), New Date(2026, 12, 31), 2)
            Assert.Equal("Gosti", r.DataMember)
            Assert.Equal(2, CType(r.tblHeader.Rows(0), DevExpress.XtraReports.UI.XRTableRow).Cells.Count)
        End Using
    End Sub

    ' Service NOC's package of breakfast (a voucher) and tourist tax (none), saved as the package screen saves its parts, and a
    ' stay of Ana Anic on NOC, as the stay's window saves it: the stay's vouchers are the breakfast.
    <Fact>
    Public Sub VauchersReportReadsTheVouchersOfTheStay()
        Dim h As New CloudHotel.CloudHotelClient
        h.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        ' Two parts of package NOC: the breakfast with its last flag True (a voucher) and the
        ' tourist tax with it False. Each save must return a positive id.
        For Each dio In {Tuple.Create("DORUCAK", True), Tuple.Create("TAKSA", False)}
            Assert.True(h.Complexi_Snimi(gFirmaGUID, True, -1, gHotel_ObjekatID, "", "NOC", dio.Item1, 10D, 1, True, 1D, True, dio.Item2) > 0)
        Next
        Dim dolazak = New Date(2026, 12, 1), odlazak = New Date(2026, 12, 3)
        ' POSS_ID 0 and room 0 describe a new stay with no room yet; the stay is booked on NOC and
        ' arrives and leaves on the same two days both times.
        Dim posjeta = ScreensCServer.T("tblPosjete", {"POSS_ID", "POSS_OBJEKATID", "POSS_ARTIKAL", "POSS_OSOBAIME", "POSS_SOB_ID", "POSS_ODREZ", "POSS_DOREZ", "POSS_ODBOR", "POSS_DOBOR"},
                                       {0, gHotel_ObjekatID, "NOC", "Ana Anic", 0, dolazak, odlazak, dolazak, odlazak})
        Dim ds As New DataSet("DS")
        ds.Tables.Add(posjeta)
        Dim poruka As String = ""
        ' Posjete_Snimi returns the new stay's id and reports problems through poruka, which must
        ' stay empty.
        Dim id = h.Posjete_Snimi(gFirmaGUID, True, 0, ds, poruka)
        h.Close()
        Assert.Equal("", poruka)
        Dim r As VauchersReport = Nothing
        ' The report is built inside ZatvoriPoruke, and its result must be 0.
        Assert.Equal(0, ZatvoriPoruke(Sub() r = New VauchersReport(id)))
        Using r
            ' Single proves that only the breakfast became a voucher and the tax part did not.
            Dim vaucer = CType(r.DataSource, DataSet).Tables("Vaucheri").Rows.Cast(Of DataRow)().Single()
            Assert.Equal("DORUCAK", vaucer("SIFRA"))
            Assert.Equal("Ana Anic", vaucer("GOST"))
        End Using
    End Sub


    ' A receipt of shift 2 sold by a waiter who is not among the firm's users (one since deleted): the shift's overview
    ' still lists its line, without a waiter's name and without a service error.
    <Fact>
    Public Sub TouchPOSAdminFormShowsTheShiftLineOfAWaiterWhoIsNoUser()
        ' The waiter GUID is never added to mColUsers. Shift 2 keeps this receipt apart from the
        ' shift 1 test's receipt.
        ScreensBTests.Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = GetKasa.Skladiste, .P28_RMZ_POS_KASA = GetKasa.Kasa, .P29_RMZ_POS_SMJENA = 2, .P09_RMZ_VD = 21,
                                                    .P03_RMZ_DOK = "2", .P04_RMZ_DATDOK = Today, .P41_RMZ_USERID = Guid.NewGuid()},
                               "RMS_SIFRA,RMS_IZLAZ,RMS_MPC,RMS_IZLAZMPV", {"A1", 1D, 5D, 5D})
        Using f As New TouchPOSAdminForm
            f.trenutnaSmjena = 2
            ' PregledSmjene runs inside ZatvoriPoruke, whose result must be 0, so no message
            ' appears for the unknown waiter.
            Assert.Equal(0, ZatvoriPoruke(Sub() f.PregledSmjene()))
            Dim red = Tabela(f.GControl).Rows.Cast(Of DataRow)().Single()
            ' An unknown waiter leaves KONOBAR as an empty string, while the line's value of 5 is
            ' still shown.
            Assert.Equal("", CStr(red("KONOBAR")))
            Assert.Equal(5D, CDec(red("RMS_IZLAZMPV")))
        End Using
    End Sub

End Class
