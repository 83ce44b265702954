Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' What the reports print where they rest on the reporting library: a label's bracketed field names and
' barcodes, the report header's first row, a detail report of descriptions once per invoice line, a footer's margin
' worked out from its own totals, unbound row numbers, a pivot table. Each printed through the program's screen or
' report class and read from the printed page (its PDF or its laid-out texts).
Public Class JobsIspisTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
    End Sub

    ''' <summary>Starts the stand-in server on a seed folder (each test its own).</summary>
    Private Sub Pokreni(ByVal seed As String)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, seed, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        If server IsNot Nothing Then server.Stop()
    End Sub

    ''' <summary>The printed bands' texts, a line per band left to right (the page items of a row).</summary>
    Private Shared Function Redovi(ByVal strane As IEnumerable) As List(Of String())
        Dim svi = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim polje = Function(o As Object, ime As String) o.GetType().GetField(ime, svi).GetValue(o)
        Dim stavke = strane.Cast(Of Object)().SelectMany(Function(s) CType(polje(s, "Items"), IEnumerable).Cast(Of Object)()).ToList()
        Return stavke.Where(Function(i) CInt(polje(i, "RowKey")) >= 0 AndAlso polje(i, "Text") IsNot Nothing).GroupBy(Function(i) CInt(polje(i, "RowKey"))).
            Select(Function(g) g.OrderBy(Function(i) CType(polje(i, "Bounds"), Drawing.RectangleF).X).Select(Function(i) CStr(polje(i, "Text")).Trim()).ToArray()).ToList()
    End Function

    ''' <summary>The printed document as PDF: its text and how many pictures each page holds.</summary>
    Private Shared Function Pdf(ByVal ps As DevExpress.XtraPrinting.PrintingSystem, ByRef slike As Integer) As String
        Dim fajl = Path.Combine(Path.GetTempPath(), "ispis" & Guid.NewGuid().ToString("N"))
        ps.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        ps.ExportOptions.PrintPreview.DefaultFileName = fajl
        ps.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
        Using d = UglyToad.PdfPig.PdfDocument.Open(fajl & ".pdf")
            Pdf = String.Join(" ", d.GetPages().Select(Function(s) s.Text))
            slike = d.GetPages().Sum(Function(s) s.GetImages().Count())
        End Using
        File.Delete(fajl & ".pdf")
    End Function

    ''' <summary>A3 (no price kept on the server) added to the program's price cache of warehouse 1, wholesale 20 and retail
    ''' 23.40, once the cache holds the start's A1; the caller removes the row.</summary>
    Private Shared Function A3UCjenovniku() As DataRow
        Assert.True(SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {1, "A1"}) IsNot Nothing))
        Dim c = classCjenovnik.cacheSkladCijene.NewRow()
        c("SKC_SKLADISTE") = 1 : c("SKC_SIFRA") = "A3" : c("SKC_CIJENABEZ") = 20 : c("SKC_CIJENASA") = 23.4 : c("ART_NAZIV") = "Kutija" : c("ART_JM") = "kom"
        classCjenovnik.cacheSkladCijene.Rows.Add(c)
        Return c
    End Function

    ' The 3x8 barcode labels (RMLabeleUpitnaForm's layout 10, RMLabeleReport3x8Bar) of a price list's articles A1 and A2,
    ' each with the barcode the article keeps: "Ulaz: [RMZ_DOK]" prints the row's document field (blank for a price list's
    ' labels) instead of the bracketed name, and each label's barcode is drawn (a picture where the bars go).
    <Fact>
    Public Sub LabelsFillTheirBracketedFieldsAndDrawTheBarcodes()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim barkodovi = classArtikal.cacheArtikalBarkodovi
        Dim dodani As New List(Of DataRow)
        ' the articles' barcodes as the start's code list holds them
        For Each k In {"ART_SIFRA", "ART_BARKOD", "ART_MULTIPLIKATOR"}
            If Not barkodovi.Columns.Contains(k) Then barkodovi.Columns.Add(k, If(k = "ART_MULTIPLIKATOR", GetType(Integer), GetType(String)))
        Next
        For Each a In {({"A1", "3870000000012"}), ({"A2", "3870000000029"})}
            Dim r = barkodovi.NewRow()
            r("ART_SIFRA") = a(0) : r("ART_BARKOD") = a(1) : r("ART_MULTIPLIKATOR") = 1
            barkodovi.Rows.Add(r)
            dodani.Add(r)
        Next
        Try
            Dim dt As New DataTable
            dt.Columns.Add("SKC_SIFRA") : dt.Columns.Add("PLU", GetType(Integer)) : dt.Columns.Add("KOL", GetType(Integer))
            dt.Rows.Add("A1", 0, 1) : dt.Rows.Add("A2", 0, 1)
            Dim r2 As New RMLabeleReport3x8Bar(0, 1, "", False, False, dt, 1S)
            r2.CreateDocument()
            Dim slike As Integer
            Dim tekst = Pdf(r2.PrintingSystem, slike)
            Assert.Contains("Mlijeko", tekst)
            Assert.Contains("Hljeb", tekst)
            Assert.Contains("Ulaz:", tekst)
            Assert.DoesNotContain("[RMZ_DOK]", tekst)
            ' the EAN-13 of each of the two labels
            Assert.Equal(2, slike)
        Finally
            For Each r In dodani
                barkodovi.Rows.Remove(r)
            Next
        End Try
    End Sub

    ' The turnover of invoices (RMPrometFakturaReport, FU/VP "promet faktura"): the footer's margin % is worked out in its own
    ' BeforePrint from its totals' GetResult(): purchase value 800 and margin 200 over two invoices print 25.
    <Fact>
    Public Sub InvoiceTurnoverPrintsTheTotalMarginPercentOfItsTotals()
        Pokreni(JobsAlatiTests.Podaci())
        Dim r As RMPrometFakturaReport = Nothing
        ZatvoriPoruke(Sub() r = New RMPrometFakturaReport(RMPrometFakturaReport.ReportName.PrometFaktura, Today, Today, "", "1", "1", "1", True, 1, 0))
        Dim t As New DataTable("PrometFakturaDT")
        For Each k In {"RBR", "DOK", "NV", "MV", "VPV", "POREZV", "MPV", "POPUSTV", "MARZAPOS"}
            t.Columns.Add(k, If(k = "DOK", GetType(String), GetType(Decimal)))
        Next
        t.Rows.Add(1, "F-1", 500, 100, 600, 0, 600, 0, 20)
        t.Rows.Add(2, "F-2", 300, 100, 400, 0, 400, 0, 33)
        r.DataSource = t
        r.DataMember = "PrometFakturaDT"
        r.CreateDocument()
        Dim slike As Integer
        Dim tekst = Pdf(r.PrintingSystem, slike)
        Assert.Contains(FormatNumber(800, 2), tekst)
        Assert.Equal(FormatNumber(25, 0), r.lblMarzaPosT.Text)
    End Sub

    ' A tender's print (UgovoriTenderiForm print -> TenderReport, Tender_Report): contract T-7 with two items saved through
    ' the contracts' screen; the report header shows the contract's number and date from the first row, and the row-number
    ' column (a RecordNumber summary with no field) numbers the lines 1 and 2.
    <Fact>
    Public Sub TenderPrintShowsTheContractInItsHeaderAndNumbersItsLines()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim id As Integer
        Using f As New MainForm
            Dim h = f.Handle
            ' With its handle before it loads, as JobsAlatiTests' contract: Mono runs Invoke on the caller without one.
            Dim s = Otvori(Of UgovoriTenderiForm)(f, f.rpALATI, f.ALUgovoriKupci)
            Dim hs = s.Handle
            Dim u = JobsAlatiTests.Ucitaj(s)
            Assert.True(SacekajDok(Function() TypeOf u.GCZag.DataSource Is DataTable))
            Klik(u.btnNovoZaglavlje)
            u.txtBroj.Text = "T-7"
            u.deDatum.EditValue = New Date(gUserGodina, 3, 2)
            u.MRUNaslov.Text = "Tender"
            ZatvoriPoruke(Sub() JobsAlatiTests.Unesi(u.txtPartner, "K1"))
            Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(u.btnSnimiZag)))
            Assert.True(SacekajDok(Function() CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID)) > 0))
            id = CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID))
            Klik(u.btnNovaStavka)
            Dim unesene = 0
            For Each stavka In {({"A1", "10", "1"}), ({"A2", "5", "2"})}
                unesene += 1
                JobsAlatiTests.Unesi(u.txtSifra, stavka(0))
                u.ceKolicina.EditValue = CDec(stavka(1))
                u.ceVPC.EditValue = CDec(stavka(2))
                Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(u.btnSnimiSta)))
                ' Each item kept before the next is entered (the saves answer on threads of their own).
                Assert.True(SacekajDok(Function() u.GVSta.RowCount = unesene AndAlso Enumerable.Range(0, unesene).All(Function(i) CInt(u.GVSta.GetRowCellValue(i, u.colUGS_ID)) > 0)))
            Next
            Klik(u.btnOtkaziSta)
            Sacekaj(5)
            u.Close()
        End Using
        Dim r As TenderReport = Nothing
        ZatvoriPoruke(Sub() r = New TenderReport(id))
        r.CreateDocument()
        Dim ispis = Redovi(r.Pages)
        Dim tekst = String.Join("|", ispis.SelectMany(Function(x) x))
        Assert.Contains("T-7", tekst)
        Assert.Contains("02", tekst)
        Assert.Equal({"1 A1", "2 A2"}, ispis.Where(Function(x) x.Contains("Mlijeko") OrElse x.Contains("Hljeb")).Select(Function(x) x(0) & " " & x(1)).ToArray())
    End Sub

    ' The material specification of an invoice's components (UCD_FaktSpecKompProizv), its data as the service's
    ' EvidencijaMaterijala: the pivot table prints a line per material with its receipt per invoice and the totals.
    <Fact>
    Public Sub MaterialSpecificationPrintsItsPivotTable()
        Pokreni(JobsAlatiTests.Podaci())
        Dim r As UCD_FaktSpecKompProizv = Nothing
        ZatvoriPoruke(Sub() r = New UCD_FaktSpecKompProizv(1))
        r.RmIzvjestaji1.Tables.Clear()
        Dim t = r.RmIzvjestaji1.Tables.Add("EvidencijaMaterijala")
        For Each k In {"CT", "CTNAZIV", "JM", "FAKTURA"}
            t.Columns.Add(k)
        Next
        t.Columns.Add("ULAZ", GetType(Decimal))
        t.Rows.Add("M1", "Brasno", "kg", "F-1", 5)
        t.Rows.Add("M1", "Brasno", "kg", "F-2", 3)
        t.Rows.Add("M2", "Secer", "kg", "F-1", 2)
        r.CreateDocument()
        ' the pivot's cells, line by line as drawn
        Dim svi = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim tekst = String.Join("|", r.Pages.SelectMany(Function(s) CType(s.GetType().GetField("Items", svi).GetValue(s), IEnumerable).Cast(Of Object)()).
                                Select(Function(i) CStr(i.GetType().GetField("Text", svi).GetValue(i))))
        Assert.Contains("F-1|F-2|Grand Total", tekst)
        Assert.Contains(String.Join("|", "M1", "Brasno", "kg", FormatNumber(5, 2), FormatNumber(3, 2), FormatNumber(8, 2)), tekst)
        Assert.Contains(String.Join("|", "Grand Total", "", "", FormatNumber(7, 2), FormatNumber(3, 2), FormatNumber(10, 2)), tekst)
    End Sub

    ' VP invoices (FaktureForm): an invoice of K1 with two lines, each with its own description, printed from the invoice's
    ' print window with the descriptions asked for (chkDodatniTekst, RMFaktura's detail report of descriptions): each
    ' line's description prints once, under its own line, and the header its number.
    <Fact>
    Public Sub InvoicePrintShowsEachLinesDescriptionOnce()
        Pokreni(JobsDokumenti2Tests.Podaci())
        JobsDokumenti2Tests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                h = fak.Handle
                JobsDokumenti2Tests.Ucitana(fak)
                Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
                Klik(fak.btnNovoZaglavlje)
                ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(fak.txtKupac, "K1"))
                JobsDokumenti2Tests.Unesi(fak.txtKontoPar, "2110")
                JobsDokumenti2Tests.Unesi(fak.txtObrJed, "1")
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
                Dim broj = CStr(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
                Klik(fak.btnNovaStavka)
                For Each s In {({"A1", 2D, 10D}), ({"A2", 3D, 5D})}
                    Assert.True(JobsDokumenti2Tests.Unesi(fak.txtSifra, CStr(s(0))))
                    Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                    fak.ceKolicina.EditValue = s(1)
                    JobsDokumenti2Tests.Unesi(fak.ceKolicina, CStr(s(1)))
                    fak.ceVPC.EditValue = s(2)
                    JobsDokumenti2Tests.Unesi(fak.ceVPC, CStr(s(2)))
                    fak.txtDodatniOpis.Text = "Opis " & CStr(s(0))
                    JobsDokumenti2Tests.Tekstovi(Sub() Klik(fak.btnSnimiSta))
                Next
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
                Klik(fak.btnOtkaziSta)
                Sacekaj(10)
                ZatvoriPoruke(Sub() Klik(fak.btnPrint))
                Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                p.chkDodatniTekst.Checked = True
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint))
                p.Close()
                ZatvoriPoruke(Sub() fak.Close())
                Assert.Contains(broj, tekst)
                For Each opis In {"Opis A1", "Opis A2"}
                    Assert.Equal(1, (tekst.Length - tekst.Replace(opis, "").Length) \ opis.Length)
                Next
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' The 3x8BH labels of a list (RMLabeleUpitnaForm with a list, wholesale prices VS 1): A1 comes from the service,
    ' A3 (no price kept on the server) from the program's price cache; both print the wholesale price in fldMPC
    ' (RMS_MPC), A3 its 20 and not its retail 23.40.
    <Fact>
    Public Sub ListLabelsFromThePriceCachePrintTheWholesalePriceToo()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim c = A3UCjenovniku()
        Try
            Dim dt As New DataTable
            dt.Columns.Add("SKC_SIFRA") : dt.Columns.Add("PLU", GetType(Integer)) : dt.Columns.Add("KOL", GetType(Integer))
            dt.Rows.Add("A1", 1, 1) : dt.Rows.Add("A3", 3, 1)
            Dim r As New RMLabeleReport3x8BH(0, 1, "", False, False, dt, 1S)
            Dim t = r.RmIzvjestaji1.Tables("RobnoTablica")
            Assert.Equal(10D, CDec(t.Select("RMS_SIFRA = 'A1'").Single()("RMS_MPC")))
            Assert.Equal(20D, CDec(t.Select("RMS_SIFRA = 'A3'").Single()("RMS_MPC")))
        Finally
            classCjenovnik.cacheSkladCijene.Rows.Remove(c)
        End Try
    End Sub

    ' The 3x8P labels (RMLabeleUpitnaForm's layout 46) of 24 copies of A1 fill one A4 sheet of 3 x 8: eight rows of the
    ' detail band fit between the 20-unit top and bottom margins.
    <Fact>
    Public Sub TwentyFourLabelsOf3x8PFillOneSheet()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim dt As New DataTable
        dt.Columns.Add("SKC_SIFRA") : dt.Columns.Add("PLU", GetType(Integer)) : dt.Columns.Add("KOL", GetType(Integer))
        dt.Rows.Add("A1", 1, 24)
        Dim r As New RMLabeleReport3x8P(0, 1, "", True, False, dt, 1S)
        Assert.Equal(24, r.RmIzvjestaji1.Tables("RobnoTablica").Rows.Count)
        r.CreateDocument()
        Assert.Equal(1, r.Pages.Count)
    End Sub

    ' The same list's labels in the layouts RMLabeleReport, 12x5, 13x5DK, 3x13 and 4x9B (wholesale prices VS 1): A3, added
    ' from the program's price cache, prints its wholesale 20 in fldMPC (RMS_MPC) as A1 from the service does, not 23.40.
    <Fact>
    Public Sub ListLabelsFromThePriceCachePrintTheWholesalePriceInEachLayout()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim c = A3UCjenovniku()
        Try
            Dim dt = ScreensCServer.T("", {"SKC_SIFRA", "PLU", "KOL"}, {"A1", 1, 1}, {"A3", 3, 1})
            Dim tablice As New Dictionary(Of String, DataTable) From {
                {"RMLabeleReport", New RMLabeleReport(0, 1, "", False, False, dt, 1S).RmIzvjestaji1.Tables("RobnoTablica")},
                {"RMLabeleReport12x5", New RMLabeleReport12x5(0, 1, "", False, False, dt, 1S).RmIzvjestaji1.Tables("RobnoTablica")},
                {"RMLabeleReport13x5DK", New RMLabeleReport13x5DK(0, 1, "", False, False, dt, 1S).RmIzvjestaji1.Tables("RobnoTablica")},
                {"RMLabeleReport3x13", New RMLabeleReport3x13(0, 1, "", False, False, dt, 1S).RmIzvjestaji1.Tables("RobnoTablica")},
                {"RMLabeleReport4x9B", New RMLabeleReport4x9B(0, 1, "", False, False, dt, 1S).RmIzvjestaji1.Tables("RobnoTablica")}}
            For Each t In tablice
                Assert.True(10D = CDec(t.Value.Select("RMS_SIFRA = 'A1'").Single()("RMS_MPC")), t.Key & " A1")
                Assert.True(20D = CDec(t.Value.Select("RMS_SIFRA = 'A3'").Single()("RMS_MPC")), t.Key & " A3")
            Next
        Finally
            classCjenovnik.cacheSkladCijene.Rows.Remove(c)
        End Try
    End Sub

    ' The package labels (RMLabeleUpitnaForm's "paketi") of a list whose A3 comes from the program's price cache, which
    ' carries no quantities: the 3x13 labels are built, one of A1 and one of A3.
    <Fact>
    Public Sub PackageLabelsOfAListWithARowFromThePriceCacheAreBuilt()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim c = A3UCjenovniku()
        Try
            Dim dt = ScreensCServer.T("", {"SKC_SIFRA", "PLU", "KOL"}, {"A1", 1, 1}, {"A3", 3, 1})
            Dim r As New RMLabeleReport3x13(0, 1, "", False, True, dt, 1S)
            Dim t = r.RmIzvjestaji1.Tables("RobnoTablica")
            Assert.Equal({"A1", "A3"}, t.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("RMS_SIFRA"))).OrderBy(Function(x) x).ToArray())
        Finally
            classCjenovnik.cacheSkladCijene.Rows.Remove(c)
        End Try
    End Sub

    ' A full A4 sheet of copies of A1 fills one page in each layout: 24 labels of 3x8BM (RMLabeleUpitnaForm's first
    ' layout), 3x8A and 3x8P2 (3 x 8, 3x8P2 filled down then across), 40 of 4x10U (4 x 10); the rows of the detail band fit
    ' between the top and bottom margins.
    <Fact>
    Public Sub AFullSheetOfLabelsFillsOnePageInEachLayout()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim izgledi As New Dictionary(Of String, Tuple(Of Integer, Func(Of DataTable, Object))) From {
            {"3x8BM", Tuple.Create(24, CType(Function(d) New RMLabeleReport3x8BM(0, 1, "", True, False, d, 1S), Func(Of DataTable, Object)))},
            {"3x8A", Tuple.Create(24, CType(Function(d) New RMLabeleReport3x8A(0, 1, "", True, False, d, 1S), Func(Of DataTable, Object)))},
            {"3x8P2", Tuple.Create(24, CType(Function(d) New RMLabeleReport3x8P2(0, 1, "", True, False, d, 1S), Func(Of DataTable, Object)))},
            {"4x10U", Tuple.Create(40, CType(Function(d) New RMLabeleReport4x10U(0, 1, "", True, False, d, 1S), Func(Of DataTable, Object)))}}
        For Each izgled In izgledi
            Dim dt = ScreensCServer.T("", {"SKC_SIFRA", "PLU", "KOL"}, {"A1", 1, izgled.Value.Item1})
            Dim r = izgled.Value.Item2(dt)
            Assert.True(izgled.Value.Item1 = r.DataSource.Tables(r.DataMember).Rows.Count, izgled.Key & " labels")
            r.CreateDocument()
            Assert.True(1 = r.Pages.Count, izgled.Key & " pages")
        Next
    End Sub

    ' The 3x8EUR2 labels of a list (RMLabeleUpitnaForm with a list) of A1 and A3, neither with a till PLU: A1 comes from the
    ' service, A3 (no price kept on the server) from the program's price cache; each gets its own label, A3's not taken for
    ' A1's because both PLUs are empty.
    <Fact>
    Public Sub ListLabelsOfArticlesWithoutAPluEachGetTheirLabel()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim c = A3UCjenovniku()
        Try
            Dim dt = ScreensCServer.T("", {"SKC_SIFRA", "PLU", "KOL"}, {"A1", 0, 1}, {"A3", 0, 1})
            Dim r As New RMLabeleReport3x8EUR2(0, 1, "", False, False, dt, 1S)
            Dim t = r.RmIzvjestaji1.Tables("RobnoTablica")
            Assert.Single(t.Select("RMS_SIFRA = 'A1'"))
            Assert.Equal("Kutija", CStr(t.Select("RMS_SIFRA = 'A3'").Single()("ART_NAZIV")))
        Finally
            classCjenovnik.cacheSkladCijene.Rows.Remove(c)
        End Try
    End Sub

    ' The 3x13 labels of a receipt's line of 10 of A1, packed by 4 (RMLabeleUpitnaForm's "paketi"): a label a package, the
    ' part-filled third too, so 3; with the quantity labels asked as well the package labels alone print, still 3. A list
    ' (no document, so no quantities to pack) keeps its quantity labels with both asked: 2 of A1.
    <Fact>
    Public Sub PackageLabelsGiveOneLabelAPackage()
        Dim folder = JobsAlatiTests.Podaci()
        Dim robno As New DataSet("Robno")
        robno.Tables.Add(ScreensCServer.T("tblRMZag", {"RMZ_ID", "RMZ_VD", "RMZ_SKLADISTE", "RMZ_DOK", "RMZ_TKM"}, {1, 11, 1, "P-1", " "}))
        robno.Tables.Add(ScreensCServer.T("tblRMSta", {"RMS_ID", "RMZ_ID", "RMS_SIFRA", "RMS_UNESENIBARKOD", "RMS_ULAZ", "RMS_IZLAZ", "RMS_VPC", "RMS_MPC", "RMS_ZAVISNI_NIV"},
                                          {1, 1, "A1", "", 10D, 0D, 10D, 11.7D, 0D}))
        robno.WriteXml(Path.Combine(folder, "Robno.xml"), XmlWriteMode.WriteSchema)
        Dim artikli As New DataSet("Artikli")
        artikli.Tables.Add(ScreensCServer.T("tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_PAKOVANJE"}, {"A1", "Mlijeko", "l", 4D}))
        artikli.WriteXml(Path.Combine(folder, "Artikli.xml"), XmlWriteMode.WriteSchema)
        Pokreni(folder)
        Assert.Equal(3, New RMLabeleReport3x13(1, 1, "", False, True).RmIzvjestaji1.Tables("RobnoTablica").Rows.Count)
        Assert.Equal(3, New RMLabeleReport3x13(1, 1, "", True, True).RmIzvjestaji1.Tables("RobnoTablica").Rows.Count)
        Dim dt = ScreensCServer.T("", {"SKC_SIFRA", "PLU", "KOL"}, {"A1", 1, 2})
        Assert.Equal(2, New RMLabeleReport3x13(0, 1, "", True, True, dt, 1S).RmIzvjestaji1.Tables("RobnoTablica").Rows.Count)
    End Sub

    ''' <summary>A seed of one document (RMZ_ID 1, warehouse 1) of 120 lines of A1 (JobsAlatiTests.Sifre's Mlijeko), one each.</summary>
    Private Shared Function DokumentOd120Stavki() As String
        Dim folder = JobsAlatiTests.Podaci()
        Dim robno As New DataSet("Robno")
        robno.Tables.Add(ScreensCServer.T("tblRMZag", {"RMZ_ID", "RMZ_VD", "RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "RMZ_DATDOKPRATECI"}, {1, 11, 1, "D-1", Today, Today}))
        robno.Tables.Add(ScreensCServer.T("tblRMSta", {"RMS_ID", "RMZ_ID", "RMS_SIFRA", "RMS_UNESENIBARKOD", "RMS_ULAZ", "RMS_IZLAZ", "RMS_NC"},
                                          Enumerable.Range(1, 120).Select(Function(i) New Object() {i, 1, "A1", "", 1D, 1D, 1D}).ToArray()))
        robno.WriteXml(Path.Combine(folder, "Robno.xml"), XmlWriteMode.WriteSchema)
        Return folder
    End Function

    ' A transfer of 120 lines printed as its list (RMPrijenosniceReport) and as its calculation (RMPrijenosnicaKalkReport)
    ' runs over pages: the column captions print once on each page, the report header's on the first and the page
    ' header's on each of the others, the last one too.
    <Fact>
    Public Sub TransfersColumnCaptionsPrintOnceOnEachPage()
        Pokreni(DokumentOd120Stavki())
        JobsAlatiTests.Sifre()
        Dim svi = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim provjeri = Sub(r As DevExpress.XtraReports.UI.XtraReport, naslovi As String())
                           r.CreateDocument()
                           Assert.True(r.Pages.Count > 1)
                           For Each s In r.Pages
                               Dim tekstovi = CType(s.GetType().GetField("Items", svi).GetValue(s), IEnumerable).Cast(Of Object)().Select(Function(i) CStr(i.GetType().GetField("Text", svi).GetValue(i)))
                               Assert.Equal(1, tekstovi.Count(Function(t) naslovi.Contains(t)))
                           Next
                       End Sub
        Dim lista As New RMPrijenosniceReport(1, 0, "dbo.tblRMSta.RMS_ID ASC", 0S)
        provjeri(lista, {lista.lblSifra.Text, lista.lblSifraP.Text})
        Dim kalkulacija As New RMPrijenosnicaKalkReport(1, 0, "dbo.tblRMSta.RMS_ID ASC", 0, 0, False, 0)
        provjeri(kalkulacija, {kalkulacija.lblSifra.Text, kalkulacija.lblSifraP.Text})
    End Sub

    ' A receipt list (RMPrijemniListReport) of 120 lines runs over pages: its lines are numbered 1 to 120, on from one
    ' page to the next.
    <Fact>
    Public Sub ReceiptListNumbersItsLinesAcrossPages()
        Pokreni(DokumentOd120Stavki())
        JobsAlatiTests.Sifre()
        Dim r As New RMPrijemniListReport(1, "Prijemni list", 0S, "dbo.tblRMSta.RMS_ID ASC", VrsteDokumenata.VeleprodajneKalkulacije)
        r.CreateDocument()
        Assert.True(r.Pages.Count > 1)
        Assert.Equal(Enumerable.Range(1, 120).Select(Function(i) CStr(i)).ToArray(), Redovi(r.Pages).Where(Function(x) x.Any(Function(c) c.StartsWith("Mlijeko"))).Select(Function(x) x(0)).ToArray())
    End Sub

    ' A transfer's waybill (PrijenosniceForm's waybill item, RMTovarniList) of A1 (gross 2, net 1.5 a unit) 3 times and A2
    ' (no weight) once: its weights are A1's times its quantity, gross 6 and net 4.5.
    <Fact>
    Public Sub WaybillWeighsEveryUnitOfItsLines()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        Dim a1 = classArtikal.cacheArtikli.Rows.Find("A1")
        Dim staro = {a1("ART_MASABRUTO"), a1("ART_MASA")}
        a1("ART_MASABRUTO") = 2D : a1("ART_MASA") = 1.5D
        Try
            Dim dt As New DataTable("DT")
            dt.Columns.Add("SIFRA") : dt.Columns.Add("NAZIV") : dt.Columns.Add("JM") : dt.Columns.Add("KOL", GetType(Decimal))
            dt.Rows.Add("A1", "Mlijeko", "l", 3D) : dt.Rows.Add("A2", "Hljeb", "kom", 1D)
            Dim r As New RMTovarniList("", "1", CStr(Today), "", "", "", "", dt)
            Assert.Equal({CStr(6D), CStr(4.5D)}, {r.txtMasaBruto.Text, r.txtMasaNeto.Text})
        Finally
            a1("ART_MASABRUTO") = staro(0) : a1("ART_MASA") = staro(1)
        End Try
    End Sub

    ' The RS specification DL1 (PLSpecifikacijaRSGlavnaReport, the payroll reports' DL1), a form a municipality (its OPCINA
    ' group) of three paid persons, two in municipality 1 and one in 2: each form's count of persons and of employees is its own.
    <Fact>
    Public Sub RsSpecificationCountsThePersonsOfEachMunicipality()
        Pokreni(JobsAlatiTests.Podaci())
        Dim r As PLSpecifikacijaRSGlavnaReport = Nothing
        ZatvoriPoruke(Sub() r = New PLSpecifikacijaRSGlavnaReport("DL1", 1, 803S, 2026S, 0S, ""))
        r.PlateDataSet1.Tables.Clear()
        r.PlateDataSet1.Tables.Add(ScreensCServer.T("RS_DL1", {"RBR", "OPCINA", "IME", "JIB"}, {1, "1", "Ana", "1"}, {2, "1", "Ivo", "2"}, {3, "2", "Eva", "3"}))
        Dim lica As New List(Of String), zaposleni As New List(Of String)
        AddHandler r.txtBrojLica.BeforePrint, Sub(x, e) lica.Add(r.txtBrojLica.Text)
        AddHandler r.txtBrojZaposlenih.BeforePrint, Sub(x, e) zaposleni.Add(r.txtBrojZaposlenih.Text)
        r.CreateDocument()
        Assert.Equal({"2", "1"}, lica)
        Assert.Equal({"2", "1"}, zaposleni)
    End Sub

End Class
