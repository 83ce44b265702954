Imports System.IO
Imports LineWin

' The screens of the general ledger, payroll, code lists and start-up, each through its own code: it loads
' what the stand-in cloud server (stubs/CloudServer, started in the test on the program's default address
' 127.0.0.1:8733) answers for data the test seeded or saved through the program, or hands a pick back to its caller.
Public Class ScreensATests
    Implements IDisposable

    ''' <summary>
    ''' A fresh GUID in "N" form gives each test instance its own empty folder, so one test's seeded
    ''' files never answer another's.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ScreensA_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Set only by Start; tests that never start a server leave it Nothing.
    ''' </summary>
    Private server As CloudServer.Server
    ''' <summary>
    ''' Same value as Prijava's DemoFirma, so re-setting the company after sign-in keeps the one
    ''' Prijavi chose.
    ''' </summary>
    Private Const Firma As String = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The screens read the signed-in user (name, rights), as after the program's sign-in.
        Prijavi()
        gFirmaGUID = Firma
        ' Matches the administrator that Prijavi signs in.
        gAutoLoginKorisnik = "admin"
        gOnlineOffLine = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The null check covers tests that use only caches; the recursive delete also removes
        ' exported PDFs such as budzet.pdf.
        If server IsNot Nothing Then server.Stop()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Seeds what the operation's family answers: the server keeps data per family (the name without its verb).</summary>
    Private Sub Seed(ByVal operacija As String, ByVal dt As DataTable)
        Dim porodica As String = Nothing
        ' Razlozi fills porodica through its ByRef argument; the DataSet and the file both take
        ' that family name.
        CloudServer.Store.Razlozi(operacija, porodica)
        Dim ds As New DataSet(porodica)
        ds.Tables.Add(dt)
        ' WriteSchema stores column types with the data, so typed columns, such as the budget
        ' test's Decimal amounts, come back typed instead of as text.
        ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.WriteSchema)
    End Sub

    Private Sub Start()
        ' Fixed port 8733, the program's default address; data comes from this test's folder and
        ' users from users.xml beside the test binaries.
        server = New CloudServer.Server(8733, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Private Shared Function Tabela(ByVal ime As String, ByVal kolone As String, ParamArray redovi As Object()()) As DataTable
        Dim dt As New DataTable(ime)
        For Each k In kolone.Split(","c)
            ' Columns added by name alone are String columns, so the cached code lists hold text,
            ' including "True" and numbers.
            dt.Columns.Add(k)
        Next
        For Each r In redovi
            ' Values fill columns in order; a shorter row leaves the rest DBNull, e.g. Partneri
            ' rows of 3 values leave P_UPOZORENJE empty.
            dt.Rows.Add(r)
        Next
        Return dt
    End Function

    ''' <summary>The partner cache as the program builds it: keyed by P_SIFRA.</summary>
    Private Shared Function Partneri(ParamArray redovi As Object()()) As DataTable
        Dim dt = Tabela("Partneri", "P_SIFRA,P_NAZIV,P_AKTIVNO,P_UPOZORENJE", redovi)
        ' The key lets rows be found by code, and adding a second row with the same P_SIFRA
        ' throws.
        dt.PrimaryKey = {dt.Columns("P_SIFRA")}
        Return dt
    End Function

    Private Shared Function Redovi(ByVal izvor As Object) As Integer
        ' Reports bind either a view or a table; any other source type makes the CType throw.
        If TypeOf izvor Is DataView Then Return CType(izvor, DataView).Count
        Return CType(izvor, DataTable).Rows.Count
    End Function

    ' --- start-up ---

    <Fact>
    Public Sub IzborFirmiFormSetsTheCompanyPickedFromTheSignInService()
        Start()
        ' Cleared so the assertions prove IzaberiFirmu itself sets the company.
        gFirmaGUID = ""
        Using f As New IzborFirmiForm
            f.UcitajFirme()
            Assert.True(f.IzaberiFirmu())
        End Using
        Assert.Equal(Firma, gFirmaGUID)
        Assert.Equal("Demo d.o.o.", gNaslovMainForme)
    End Sub

    <Fact>
    Public Sub ConnectFormMovesItsBarOneStepForEachCodeList()
        Using f As New ConnectForm(10)
            f.lblSifrarnici.Text = "Drzave..."
            f.lblSifrarnici.Text = "Kantoni..."
            ' Two label changes with 10 passed to the constructor leave the bar at 20.
            Assert.Equal(20, CInt(f.ProgressBarControl1.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub UcToDoShowsTheTasksSavedOnTheToDoList()
        Start()
        Using f As New ToDoForm
            ' Saved through the server into this test's folder; the control built afterwards must
            ' read it back.
            Assert.True(f.NoviZapis("Kursna lista", New Date(2026, 3, 2)))
        End Using
        Using uc As New ucToDo(Nothing)
            uc.PopulateToDo()
            Assert.Equal(1, uc.GView.RowCount)
            ' One task in, one row out, with the description unchanged.
            Assert.Equal("Kursna lista", uc.GView.GetRowCellValue(0, "Opis"))
        End Using
    End Sub

    ' --- pickers and code lists (cached lists) ---

    <Fact>
    Public Sub KontniPlanFormHandsTheAccountItFilteredBackToItsCaller()
        ' Filled straight into the shared cache; no server is started for this picker.
        classKonta.cacheKonta = Tabela("Konta", "K_KONTO,K_OPISKONTA,K_OPISKONTA2,K_TIPKONTA,K_Aktivno,K_PLUKase",
                                       {"2110", "Kupci u zemlji", "Customers", "152", "True", "1"}, {"4320", "Dobavljaci", "Suppliers", "153", "True", "2"})
        Dim dobio As String = Nothing
        Using f As New KontniPlanForm
            f.VrstaPoziva = VrstaPozivaEnum.Sifra
            f.PosiljalacVrijednost = "43"
            f.SetKontaCallBack = Sub(k, n, n2, t) dobio = k & "|" & n
            f.Show()
            ' With "43" as the code filter, 2110 drops out, so row 0 is 4320.
            f.GView.FocusedRowHandle = 0
            f.Prenesi()
            f.Close()
        End Using
        ' Only the account and its first name reach the result; the callback's other two values
        ' are ignored.
        Assert.Equal("4320|Dobavljaci", dobio)
    End Sub

    <Fact>
    Public Sub KursnaListaFormHandsTheRateBackForTheSideItWasOpenedFor()
        Dim dt As New DataTable("KursnaLista")
        ' Typed columns here, unlike Tabela, so KL_KURS is a Decimal when handed back.
        dt.Columns.Add("KL_ID", GetType(Integer)) : dt.Columns.Add("KL_VALUTA") : dt.Columns.Add("KL_DATUMOD", GetType(Date)) : dt.Columns.Add("KL_KURS", GetType(Decimal))
        dt.Rows.Add(1, "EUR", New Date(2026, 1, 1), 1.95583D)
        classKursnaLista.cacheKursnaLista = dt
        Dim dobio As String = Nothing
        Using f As New KursnaListaForm
            f.myPosiljalac = "DUG"
            ' The invariant culture keeps the dot in "1.95583" whatever the machine's decimal
            ' separator, e.g. the comma read in ModuleTests.
            f.SetKursCallBack = Sub(s, prazno, kurs) dobio = s & "|" & kurs.ToString(Globalization.CultureInfo.InvariantCulture)
            f.Show()
            f.GView.FocusedRowHandle = 0
            f.Prenesi()
            f.Close()
        End Using
        ' The sender "DUG" comes back unchanged ahead of the rate, telling the caller which side
        ' to fill.
        Assert.Equal("DUG|1.95583", dobio)
    End Sub

    <Fact>
    Public Sub SSSifrarnikFormHandsTheAssetBackByCode()
        classSSSifrarnik.cacheStalna = Tabela("Stalna", "SS_SIFRA,SS_NAZIV", {"S1", "Stroj"}, {"S2", "Vozilo"})
        Dim dobio As String = Nothing
        Using f As New SSSifrarnikForm
            f.Posiljalac = "Sifra"
            f.PosiljalacVrijednost = "S2"
            f.SetSSSifrarnikCallBack = Sub(s, n) dobio = s & "|" & n
            f.Show()
            ' With "S2" as the code filter, row 0 is Vozilo; S1 is filtered out.
            f.GVLista.FocusedRowHandle = 0
            f.Prenesi()
            f.Close()
        End Using
        Assert.Equal("S2|Vozilo", dobio)
    End Sub

    <Fact>
    Public Sub TroskoviFormHandsTheCostBackToItsCaller()
        classTroskovi.cacheTroskovi = Tabela("tblTroskovi", "TRO_ID,TRO_NAZIV,TRO_AKTIVNO", {"7", "Carina", "True"}, {"8", "Prevoz", "True"})
        Dim dobio As String = Nothing
        Using f As New TroskoviForm
            f.VrstaPoziva = VrstaPozivaEnum.Naziv
            f.PosiljalacVrijednost = "-Prev"
            f.SetGenericCallBack = Sub(a, b, c, d) dobio = a & "|" & b
            f.Show()
            ' Filtered by name from "-Prev", row 0 is Prevoz, so Carina was dropped.
            f.GVLista.FocusedRowHandle = 0
            f.Prenesi()
            f.Close()
        End Using
        Assert.Equal("8|Prevoz", dobio)
    End Sub

    <Fact>
    Public Sub TarifeFormListsTheCachedTariffs()
        classTarife.cacheTarife = Tabela("Tarife", "TAR_BROJ,TAR_NAZIV,TAR_POSTO", {"01", "PDV 17%", "17"}, {"02", "Oslobodjeno", "0"})
        Using f As New TarifeForm
            f.Show()
            ' No Start here: the two rows come from the cache alone.
            Assert.Equal(2, f.GVLista.RowCount)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub VrsteNalogaFormListsTheCachedOrderTypes()
        classVrsteNaloga.cacheVrsteNaloga = Tabela("VrsteNaloga", "VN,VN_NAZIV,VN_Aktivno", {"10", "Izvodi", "True"}, {"20", "Ulazne fakture", "True"}, {"30", "Izlazne fakture", "True"})
        Using f As New VrsteNalogaForm
            f.Show()
            ' All three cached order types are listed.
            Assert.Equal(3, f.GVLista.RowCount)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub VrstaIzvedbeFormLoadsTheServiceList()
        ' PopulateGrid must fetch the seeded family through the server; two rows seeded, two
        ' expected.
        Seed("VrstaIzvedbe_PopulateGrid", Tabela("VrstaIzvedbe", "ID,Naziv", {"1", "Rohbau"}, {"2", "Kljuc u ruke"}))
        Start()
        Using f As New VrstaIzvedbeForm
            f.PopulateGrid()
            Assert.Equal(2, f.GVLista.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub VrstaDjelatnostiFormLoadsTheServiceList()
        ' Same path with a single seeded row.
        Seed("VrstaDjelatnosti_PopulateGrid", Tabela("VrstaDjelatnosti", "ID,Naziv", {"1", "Trgovina"}))
        Start()
        Using f As New VrstaDjelatnostiForm
            f.PopulateGrid()
            Assert.Equal(1, f.GVLista.RowCount)
        End Using
    End Sub

    ' --- general ledger ---

    <Fact>
    Public Sub GKBrutoBilansFormOpensTheCustomerBalanceForSender101()
        Start()
        Using f As New GKBrutoBilansForm
            ' Sender 101 with sub-type 101 must make NapraviIzvjestaj build the customer balance
            ' report; nothing is seeded for its data.
            f.myPosiljalac = 101
            f.myPodVrsta = 101
            f.deOdDatum.EditValue = New Date(2026, 1, 1)
            f.deDoDatum.EditValue = New Date(2026, 6, 30)
            Assert.IsType(Of GKBilansKupaca)(f.NapraviIzvjestaj())
        End Using
    End Sub

    <Fact>
    Public Sub GKStatistikaFormLoadsTheLedgerStatistics()
        ' One row per seeded month: three months in, three grid rows out.
        Seed("GlavnaKnjiga_Statistika", Tabela("Statistika", "MJESEC,BROJ", {"1", "120"}, {"2", "98"}, {"3", "143"}))
        Start()
        Using f As New GKStatistikaForm
            f.deOdDatum.EditValue = New Date(2026, 1, 1)
            f.deDoDatum.EditValue = New Date(2026, 3, 31)
            f.PopulateGrid()
            Assert.Equal(3, f.GVStatistika.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub GKKreatorIzvjestajaFormListsTheReportDefinitions()
        ' Two definitions seeded, two listed.
        Seed("KI_Grid", Tabela("Izvjestaji", "Naziv", {"Troskovi"}, {"Prihodi"}))
        Start()
        Using f As New GKKreatorIzvjestajaForm
            f.PopulateGrid()
            Assert.Equal(2, f.GVIzvjestaji.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub GKIzvjestajReportPrintsAndExportsTheRowsOfTheDefinition()
        Seed("KI_Print", Tabela("Izvjestaj", "KONTO,IZNOS", {"6000", "10"}, {"7000", "20"}))
        Start()
        Dim izvoz As New DataTable
        ' izvoz is the caller's table; the constructor fills it as well as its own data source.
        Using r As New GKIzvjestajReport("Troskovi", New Date(2026, 1, 1), New Date(2026, 6, 30), 0, False, izvoz, False)
            Assert.Equal(2, Redovi(r.DataSource))
        End Using
        ' Checked after the report is disposed, so the exported rows stay with the caller's table.
        Assert.Equal(2, izvoz.Rows.Count)
    End Sub

    <Fact>
    Public Sub PridruziPartnereObrJedFormSendsTheSelectedPartners()
        ' Two partners, each with three values, so P_UPOZORENJE is DBNull.
        classPartneri.cachePartneri = Partneri({"P-1", "Alfa", "1"}, {"P-2", "Beta", "1"})
        Start()
        Using f As New PridruziPartnereObrJedForm
            f.myObrJed = "OJ-1"
            f.Show()
            ' Index 1 is the second partner, P-2.
            f.GVPartneri.SelectRow(1)
            ' The selection comes back as a DataSet whose first table holds only selected rows, so
            ' its row 0 is P-2 and not Alfa.
            Assert.Equal("P-2", f.IzabraniPartneri().Tables(0).Rows(0)("P_SIFRA"))
            ' Sends the selection for unit OJ-1 through the server and expects True.
            Assert.True(f.Pridruzi())
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AboutFormShowsTheSignedInCompany()
        ' The form reads the global title set at sign-in; set here directly.
        gNaslovMainForme = "Demo d.o.o."
        Using f As New AboutForm
            f.Show()
            Assert.Equal("Demo d.o.o.", f.lblFirma.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UcKontaMjeseciShowsTheMonthlyAccountBalances()
        Seed("Dashboard_KontaMjeseci", Tabela("Konta", "KONTO,MJESEC,SALDO", {"2000", "1", "5"}, {"2000", "2", "7"}))
        Start()
        Using uc As New ucKontaMjeseci(1)
            uc.txtKonta.Text = "2000"
            uc.seMjeseci.EditValue = 2
            ' Account 2000 over two months matches both seeded rows.
            uc.PopulateKonta()
            Assert.Equal(2, uc.GView.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub EKIFReportGroupsByTheDocumentType()
        Dim dt = Tabela("KIF", "TD,BROJ,IZNOS", {"01", "1", "10"}, {"02", "2", "20"}, {"01", "3", "30"})
        ' Handed its table directly with no server: all three rows are bound and grouped by TD
        ' rather than filtered.
        Using r As New eKIFReport(dt, 3)
            Assert.Equal(3, Redovi(r.DataSource))
            Assert.Contains(r.Bands.Cast(Of DevExpress.XtraReports.UI.Band)(), Function(b) TypeOf b Is DevExpress.XtraReports.UI.GroupHeaderBand)
        End Using
    End Sub

    <Fact>
    Public Sub EKUFReportPrintsWithoutSubtotals()
        Dim dt = Tabela("KUF", "VN,BROJ,IZNOS", {"20", "1", "10"})
        Using r As New eKUFReport(dt, 1)
            Assert.Equal(1, Redovi(r.DataSource))
            ' Same kind of report, but no group header band, hence no subtotals.
            Assert.DoesNotContain(r.Bands.Cast(Of DevExpress.XtraReports.UI.Band)(), Function(b) TypeOf b Is DevExpress.XtraReports.UI.GroupHeaderBand)
        End Using
    End Sub

    <Fact>
    Public Sub BudzetObrazacAReportPrintsTheFormOfThePeriod()
        Seed("Budzet_Report_ObrazacA", Tabela("ObrazacA", "RBR,OPIS,IZNOS", {"1", "Oprema", "100"}))
        Start()
        Using r As New BudzetObrazacAReport("A", New Date(2026, 1, 1), New Date(2026, 12, 31))
            ' The constructor itself fetches the seeded form through the server.
            Assert.Equal(1, Redovi(r.DataSource))
        End Using
    End Sub

    ' --- payment orders and payroll ---

    <Fact>
    Public Sub PLEvidencijaReportPrintsTheTimeSheet()
        Seed("TimeSheet", Tabela("TimeSheet", "RADNIK,SATI", {"R-1", "168"}))
        Start()
        Using r As New PLEvidencijaReport(3, 2026, 1, "09:00-17:30")
            ' One seeded worker row gives one report row.
            Assert.Equal(1, Redovi(r.DataSource))
        End Using
    End Sub

    <Fact>
    Public Sub PLEvidencijaRekapitulacijaReportPrintsTheSummary()
        Seed("TimeSheet_Rekap", Tabela("Rekap", "VRSTA,SATI", {"Redovni", "320"}))
        Start()
        ' The summary report loads its one seeded row in its constructor.
        Using r As New PLEvidencijaRekapitulacijaReport(2026, 3, 1, "Mart", True)
            Assert.Equal(1, Redovi(r.DataSource))
        End Using
    End Sub

    <Fact>
    Public Sub PlateUgovoriStatistikaFormLoadsTheContractStatistics()
        Seed("Statistika_UgovoriOD", Tabela("Ugovori", "RADNIK,IZNOS", {"R-1", "500"}, {"R-2", "700"}))
        Start()
        Using f As New PlateUgovoriStatistikaForm
            f.PopulateGrid()
            ' Two contracts seeded, two statistics rows.
            Assert.Equal(2, f.GVStatistika.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub PlateupitnaGodFormLoadsTheYearlyContractsView()
        Seed("UgovoriOD_GodisnjiFBH_Novi", Tabela("Godisnji", "RADNIK,IZNOS", {"R-1", "1200"}))
        Start()
        Using f As New PlateupitnaGodForm
            f.myPosiljalac = 1
            f.PopulateGrid()
            ' With sender 1, the grid shows the one seeded yearly row.
            Assert.Equal(1, f.GVPregled.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub PlateUpitnaExportiGivesBackTheExportOfTheService()
        Seed("Elektronski_EPP", Tabela("EPP", "RADNIK,IZNOS", {"R-1", "900"}))
        Start()
        Using f As New PlateUpitnaExporti
            f.seMjesec.EditValue = 3
            f.seGodina.EditValue = 2026
            f.deDatum.EditValue = New Date(2026, 4, 10)
            ' Izvoz returns raw bytes, which ProcitajDS turns back into a DataSet; one seeded row
            ' must survive the round trip.
            Dim bajti As Byte() = f.Izvoz(0)
            Assert.Equal(1, GKNaloziReport.ProcitajDS(bajti).Tables(0).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub BudgetIzvrsenjeReportHeadsEachGroupWithItsOwnSubtotal()
        Dim dt = Tabela("DTBudzet", "GRUPA,KONTO,NAZIV")
        For Each k In {"BUDZET_T", "BUDZET_K", "REZERVACIJA_T", "REZERVACIJA_K", "IZVRSENJE_T", "IZVRSENJE_K", "RASPOLOZIVO_T", "RASPOLOZIVO_K", "RAZLIKA_T", "RAZLIKA_K"}
            dt.Columns.Add(k, GetType(Decimal))
        Next
        ' Group A totals 100 + 200 = 300 and group B 400 + 500 = 900; the whole report comes to
        ' 1,200.
        dt.Rows.Add("A", "6111", "Plate", 100, 0, 0, 0, 0, 0, 0, 0, 0, 0)
        dt.Rows.Add("A", "6112", "Naknade", 200, 0, 0, 0, 0, 0, 0, 0, 0, 0)
        dt.Rows.Add("B", "6131", "Materijal", 400, 0, 0, 0, 0, 0, 0, 0, 0, 0)
        dt.Rows.Add("B", "6132", "Usluge", 500, 0, 0, 0, 0, 0, 0, 0, 0, 0)
        ' Seed writes the schema, so the ten amount columns come back as Decimal and sum as
        ' numbers.
        Seed("BudgetIzvrsenjeReport", dt)
        Start()
        Using r As New BudgetIzvrsenjeReport(New Date(2026, 1, 1), New Date(2026, 12, 31), False, "", "", False, False)
            ' Builds the pages before export.
            r.CreateDocument()
            Dim fajl = Path.Combine(folder, "budzet")
            r.PrintingSystem.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
            r.PrintingSystem.ExportOptions.PrintPreview.DefaultFileName = fajl
            ' Writes budzet.pdf into the test folder; Dispose deletes it with the folder.
            r.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
            Using pdf = UglyToad.PdfPig.PdfDocument.Open(fajl & ".pdf")
                ' group B's header: 400 + 500, not the 1,200 of the whole report so far
                Assert.Contains(FormatNumber(900, 2), String.Join(" ", pdf.GetPages().Select(Function(s) s.Text)))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub BudzetObrazac1ReportLeavesAnEmptyHeaderFieldBlank()
        Dim porodica As String = Nothing
        ' Built by hand instead of through Seed, since this family's file needs two tables in one
        ' DataSet.
        CloudServer.Store.Razlozi("Budzet_Report_Obrazac1", porodica)
        Dim ds As New DataSet(porodica)
        ds.Tables.Add(Tabela("Obrazac1", "RBR,POZICIJA,TEK,PRE,BUDZET,INDEKS1,INDEKS2,BOLDE", {"1", "Prihodi", "100", "90", "120", "111", "83", "1"}))
        ' a budget user that has no ministry entered
        ds.Tables.Add(Tabela("Definicija", "POM_VECINSKIVLASNIK,POM_DJELATNOST,POM_RACUNOVODJA,POM_RACUNOVODJAADRESA,POM_RACUNOVODJADOZVOLA", {DBNull.Value, "Obrazovanje", "R. Racunovodja", "Glavna 1", "D-12"}))
        ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.WriteSchema)
        Start()
        Using r As New BudzetObrazac1Report("1", New Date(2026, 1, 1), New Date(2026, 12, 31))
            ' The report keeps the data in a table named DTBudzetasi01, which Redovi counts as a
            ' DataTable.
            Assert.Equal(1, Redovi(r.DataSource.Tables("DTBudzetasi01")))
            ' The DBNull in POM_VECINSKIVLASNIK must reach the label as an empty string.
            Assert.Equal("", r.lblNadleznoMinistrastvo.Text)
            ' POM_DJELATNOST is copied to its label as is.
            Assert.Equal("Obrazovanje", r.lblDjelatnost.Text)
        End Using
    End Sub

End Class
