Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The invoices' and reversals' checks, prints and actions that the stand-in cloud server now works out from what the
' screens saved (stubs/CloudServer/Fakture.vb): each job runs from MainForm's ribbon against the
' stand-in server (in-process on 127.0.0.1), on documents saved through the program's own screens.
Public Class JobsFaktureOdgovoriTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staro As Integer

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsDokumenti2Tests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsDokumenti2Tests.Sifre()
        staro = GL_PRO
        GL_PRO = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_PRO = staro
        server.Stop()
    End Sub

    ''' <summary>The VP page's invoice screen, loaded.</summary>
    Private Shared Function Fakture(ByVal f As MainForm) As FaktureForm
        Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
        Dim h = fak.Handle
        JobsDokumenti2Tests.Ucitana(fak)
        Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
        Return fak
    End Function

    ''' <summary>A new invoice header of K1 saved on the screen (its number as the screen proposes it, or the one given); gives the screen's warnings.</summary>
    Private Shared Function NovaFaktura(ByVal fak As FaktureForm, Optional ByVal broj As String = Nothing) As Integer
        Klik(fak.btnNovoZaglavlje)
        ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(fak.txtKupac, "K1"))
        JobsDokumenti2Tests.Unesi(fak.txtKontoPar, "2110")
        JobsDokumenti2Tests.Unesi(fak.txtObrJed, "1")
        If broj IsNot Nothing Then fak.txtBroj.Text = broj
        Return ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag))
    End Function

    ''' <summary>The lines typed into the focused invoice (code, quantity, price), each saved over the missing stock.</summary>
    Private Shared Sub Stavke(ByVal fak As FaktureForm, ByVal ParamArray stavke As Object()())
        Klik(fak.btnNovaStavka)
        For Each s In stavke
            ' (a code already on the invoice is asked about: yes)
            JobsDokumenti2Tests.Tekstovi(Sub() Assert.True(JobsDokumenti2Tests.Unesi(fak.txtSifra, CStr(s(0)))))
            Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
            fak.ceKolicina.EditValue = s(1)
            JobsDokumenti2Tests.Unesi(fak.ceKolicina, CStr(s(1)))
            fak.ceVPC.EditValue = s(2)
            JobsDokumenti2Tests.Unesi(fak.ceVPC, CStr(s(2)))
            JobsDokumenti2Tests.Tekstovi(Sub() Klik(fak.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() fak.GVSta.RowCount = stavke.Length AndAlso Enumerable.Range(0, stavke.Length).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
        Klik(fak.btnOtkaziSta)
        Sacekaj(10)
    End Sub

    ' VP invoices: a second invoice given the first one's number (000001) in the same warehouse and year is refused with
    ' a warning and not saved (CloudRM DaLiFakturaSaOvimBrojemVecPostoji); with the next number it saves.
    <Fact>
    Public Sub InvoiceWithANumberAlreadyUsedIsRefused()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Assert.Equal("000001", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
            Assert.Equal(1, NovaFaktura(fak, "000001"))
            Sacekaj(10)
            Assert.Equal(1, fak.GVZag.RowCount)
            fak.txtBroj.Text = "000002"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' VP invoices: an invoice of K1 with A1 x 2 and A2 x 3 printed from its print window as the issue slip
    ' (rgVrstaDokumenta 11, RMIzdatnica from CloudRM PrintIzdatnica): the slip shows the invoice's number, the buyer and
    ' both lines with their names and quantities.
    <Fact>
    Public Sub IssueSlipPrintsTheInvoicesBuyerAndLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D}, {"A2", 3D, 5D})
            ZatvoriPoruke(Sub() Klik(fak.btnPrint))
            Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
            p.rgVrstaDokumenta.EditValue = 11
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint))
            p.Close()
            ZatvoriPoruke(Sub() fak.Close())
            For Each dio In {"000001", "Kupac d.o.o.", "A1", "Mlijeko", "A2", "Hljeb", FormatNumber(2, 0), FormatNumber(3, 0)}
                Assert.Contains(dio, tekst)
            Next
        End Using
    End Sub

    ' VP invoices: two lines of A1 (2 at 10, 3 at 10) and one of A2; the lines' menu "merge the same codes"
    ' (CloudRMServisi3 Fakture_SpojiIsteSifre) leaves one line of A1 with 5 and its value 50, and A2's.
    <Fact>
    Public Sub MergingTheSameCodesLeavesOneLineWithTheSums()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D}, {"A2", 1D, 5D}, {"A1", 3D, 10D})
            ZatvoriPoruke(Sub() fak.cm_SpojiIstaSifra.PerformClick())
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
            Dim a1 = fak.GVSta.LocateByValue(0, fak.colRMS_SIFRA, "A1")
            Assert.Equal(5D, CDec(fak.GVSta.GetRowCellValue(a1, fak.colRMS_IZLAZ)))
            Assert.Equal(50D, CDec(fak.GVSta.GetRowCellValue(a1, fak.colRMS_IZLAZVPV)))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' VP invoices: after an invoice of A1 x 2 (a warehouse with no stock before), a new invoice's line of A1 shows the stock
    ' the kept documents leave (-2) and the price list's figures in the article's info (CloudRM5 Artikal_ZadnjaNabavka).
    <Fact>
    Public Sub InvoiceLineShowsTheStockTheSavedInvoicesLeave()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D})
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Klik(fak.btnNovaStavka)
            JobsDokumenti2Tests.Tekstovi(Sub() Assert.True(JobsDokumenti2Tests.Unesi(fak.txtSifra, "A1")))
            Assert.True(SacekajDok(Function() fak.lblSkladRaspolozivo.Text = FormatNumber(-2, gK)))
            Assert.Contains("VPC Cjen.: 10.00", fak.memoInfoArtikla.Text)
            Klik(fak.btnOtkaziSta)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' PRO reversals (ReversiForm): a reversal with A1 x 4 and A2 x 1 printed (btnPrint, ReversiRpt from CloudRMServisi7
    ' PrintRevers): the reversal list shows its number and both lines with their quantities.
    <Fact>
    Public Sub ReversalPrintShowsItsLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            JobsDokumenti2Tests.Ucitana(r)
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.txtBroj.Text = "R-17"
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
            For Each s In {({"A1", 4D}), ({"A2", 1D})}
                ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(r.txtSifra, CStr(s(0))))
                If r.txtSifraOpis.Text = "" Then r.txtSifraOpis.Text = CStr(s(0))
                r.ceIzlaz.EditValue = s(1)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, r.colRES_ID)) > 0)))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(r.btnPrint))
            ZatvoriPoruke(Sub() r.Close())
            For Each dio In {"R-17", "A1", "A2", FormatNumber(4, 2), FormatNumber(1, 2)}
                Assert.Contains(dio, tekst)
            Next
        End Using
    End Sub

    ' VP invoices: an invoice of A1 x 2 and A2 x 3 in a warehouse with no stock before; the lines' menu "availability check"
    ' (CloudRMServisi2 Predracuni_KontrolaRaspolozivostiArtikala) shows on each line what the kept documents leave (-2, -3).
    <Fact>
    Public Sub AvailabilityCheckShowsWhatTheSavedInvoicesLeave()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D}, {"A2", 3D, 5D})
            fak.cm_KontrolaRaspolozivosti.PerformClick()
            ' (the screen adds the column to the lines' table it shows)
            Dim raspolozivo = Function(sifra As String) fak.GVSta.GetDataRow(fak.GVSta.LocateByValue(0, fak.colRMS_SIFRA, sifra))("RaspolozivostStavke")
            Assert.True(SacekajDok(Function() fak.GVSta.GetDataRow(0).Table.Columns.Contains("RaspolozivostStavke") AndAlso Not IsDBNull(raspolozivo("A2"))))
            Assert.Equal(-2D, CDec(raspolozivo("A1")))
            Assert.Equal(-3D, CDec(raspolozivo("A2")))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' VP other documents (OstaliForm) with the company's expiry tracking by auxiliary records (FEFO 4): A1 given shelf-life
    ' days, a document of A1 x 5 and A2 x 6 is not printed; the print names A1's quantity against its expiry records
    ' (CloudRMServisi2 FEFO4_ProvjeraUnesenePomocneEvidencije), not A2, whose expiry is not tracked.
    <Fact>
    Public Sub Fefo4PrintAsksForTheExpiryRecordsOfTrackedArticles()
        Dim a1 = classArtikal.cacheArtikli.Rows.Find("A1")
        a1("ART_DANITRAJANJA") = 20
        Call New classArtikal().SnimiAsync(False, a1)
        Dim staro = GetFirma().PracenjeFEFO
        GetFirma().PracenjeFEFO = 4
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim o = DrugiDokument(f, {"A1", 5D}, {"A2", 6D})
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(o.btnPrint))
                ZatvoriPoruke(Sub() o.Close())
                Assert.Contains("Artikal A1 količina na stavci: 5.00, a ukupna količina po rokovima: 0.00", poruke.Single())
                Assert.DoesNotContain("A2", poruke.Single())
            End Using
        Finally
            GetFirma().PracenjeFEFO = staro
        End Try
    End Sub

    ' The FEFO 3 expiry book (tools page, btnALKnjigaRokova -> KnjigaRokovaFEFO3, the company tracking expiry in the code):
    ' an article whose 11-character code carries 30.06.2026 (MLIJE260630), priced in warehouse 1, came in by another
    ' document without an expiry;
    ' the book's "big codes" list its line with none, and "Sync Datume..." (CloudRMServisi3 FEFO3_Sync_Rokova) gives it the
    ' code's date.
    <Fact>
    Public Sub Fefo3BookTakesTheExpiryFromTheLotsCode()
        Dim a = classArtikal.cacheArtikli.NewRow()
        a("ART_SIFRA") = "MLIJE260630" : a("ART_NAZIV") = "Mlijeko lot" : a("ART_JM") = "l" : a("ART_GRUPA") = 1 : a("ART_TARIFA") = "E" : a("ART_VRSTA") = 0 : a("ART_AKTIVNO") = True
        Using ca As New classArtikal
            ca.Snimi(a)
        End Using
        Dim c = classCjenovnik.cacheSkladCijene.NewRow()
        c("SKC_SKLADISTE") = 1 : c("SKC_SIFRA") = "MLIJE260630" : c("SKC_NC") = 8 : c("SKC_CIJENABEZ") = 10 : c("SKC_CIJENASA") = 11.7 : c("SKC_AKTIVNO") = True
        classCjenovnik.cacheSkladCijene.Rows.Add(c)
        Assert.True(classCjenovnik.SnimiBezWriteXML(c))
        Assert.True(SacekajDok(Function()
                                   classArtikal.QueueArtikli(1)
                                   Return classArtikal.cacheArtikli.Rows.Find("MLIJE260630") IsNot Nothing
                               End Function))
        Dim staro = GetFirma().PracenjeFEFO
        Try
            Using f As New MainForm
                Dim h = f.Handle
                ZatvoriPoruke(Sub() DrugiDokument(f, {"MLIJE260630", 4D}).Close())
                GetFirma().PracenjeFEFO = 3
                Dim k = JobsAlatiTests.Pokreni(Of KnjigaRokovaFEFO3)(f, f.rpALATI, f.btnALKnjigaRokova)
                Dim rok = Function() k.GView.GetRowCellValue(k.GView.LocateByValue(0, k.colRMS_SIFRA, "MLIJE260630"), k.colRMS_ROK)
                Assert.True(SacekajDok(Function() k.GView.RowCount = 1))
                Assert.True(IsDBNull(rok()))
                Assert.Equal(0, ZatvoriPoruke(Sub() k.cboOpcije.EditValue = 2S))
                Assert.True(SacekajDok(Function() Not IsDBNull(rok())))
                Assert.Equal(New Date(2026, 6, 30), CDate(rok()))
                k.Close()
            End Using
        Finally
            GetFirma().PracenjeFEFO = staro
        End Try
    End Sub

    ' VP supplier orders (NarudzbeDobavForm): an order of A1 x 4 and A2 x 6 (ordered, "N.Količina"); "confirm all quantities"
    ' (CloudRM NarudzbeDob_PotvrdiSveKolicine) makes the confirmed quantities ("P.Količina") 4 and 6, and the order's Excel
    ' export (CloudRM Narudzba_Excel) lays its lines out as its own sheet import reads them: code, quantity.
    <Fact>
    Public Sub SupplierOrderConfirmsItsQuantitiesAndExportsItsLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
            Klik(nar.btnNovoZaglavlje)
            JobsDokumenti2Tests.Unesi(nar.txtDobavljac, "K1")
            nar.LookUpSkladista.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            For Each s In {({"A1", 4D}), ({"A2", 6D})}
                Klik(nar.btnNovaStavka)
                Assert.True(JobsDokumenti2Tests.Unesi(nar.txtSifra, CStr(s(0))))
                nar.ceKolicina.EditValue = s(1)
                JobsDokumenti2Tests.Unesi(nar.ceKolicina, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
            Dim potvrdjeno = Function() Enumerable.Range(0, 2).Select(Function(i) nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA) & "|" & CDec(If(nar.GVSta.GetRowCellValue(i, nar.colRMS_IZLAZ), 0D))).OrderBy(Function(t) t).ToArray()
            Dim klikni = Sub(b As DevExpress.XtraBars.BarItem) GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, New Object() {Nothing})
            Assert.Equal(0, ZatvoriPoruke(Sub() klikni(nar.btnPotvrdaKolicina)))
            Assert.True(SacekajDok(Function() potvrdjeno().SequenceEqual({"A1|4", "A2|6"})))
            Assert.Equal(0, ZatvoriPoruke(Sub() klikni(nar.btnExportXLSX)))
            Dim x = Application.OpenForms.OfType(Of ExportToExcelForm)().Single()
            Assert.Equal({"A1|4", "A2|6"}, x.inDT.Rows.Cast(Of DataRow)().Select(Function(r) r("SIFRA") & "|" & CDec(r("KOLICINA"))).OrderBy(Function(t) t).ToArray())
            x.Close()
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The invoice print window's NSC printer (watcher type 0) answers closing the receipt with a number that is no number
    ' ("56,1,______,_,__;0,A7,0;"): the reply's handler, on the watcher's thread, stores no fiscal number and ends
    ' instead of throwing there (which ends the program).
    <Fact>
    Public Sub PrintersReplyWithAReceiptNumberThatIsNoNumberStoresNone()
        Dim odgovor = Path.Combine(Path.GetTempPath(), "JobsFaktureOdgovor_" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllText(odgovor, "56,1,______,_,__;0,A7,0;" & vbCrLf)
        Try
            Using p As New FakturePrintForm, fsw As New FileSystemWatcher
                Dim t = GetType(FakturePrintForm)
                t.GetProperty("fswIn", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(p, fsw)
                Dim e As New FileSystemEventArgs(WatcherChangeTypes.Changed, Path.GetTempPath(), Path.GetFileName(odgovor))
                Dim citanje = System.Threading.Tasks.Task.Run(Sub() t.GetMethod("fswIn_Changed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, New Object() {fsw, e}))
                Assert.True(citanje.Wait(20000))
                Assert.Null(p.myBF)
            End Using
        Finally
            File.Delete(odgovor)
        End Try
    End Sub

    ''' <summary>A VP other document (OstaliForm) of today saved with the lines given (code, quantity in); the screen, open.</summary>
    Private Shared Function DrugiDokument(ByVal f As MainForm, ByVal ParamArray stavke As Object()()) As OstaliForm
        Dim o = Otvori(Of OstaliForm)(f, f.rpVP, f.btnVPOstaliDokumenti)
        Dim h = o.Handle
        JobsDokumenti2Tests.Ucitana(o)
        Assert.True(SacekajDok(Function() o.GCZag.DataSource IsNot Nothing AndAlso o.btnNovoZaglavlje.Enabled))
        Klik(o.btnNovoZaglavlje)
        o.txtBroj.Text = "1" : o.deDatum.EditValue = Today : o.txtTipDok.Text = "Zapisnik 1"
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnSnimiZag)))
        Assert.True(SacekajDok(Function() o.GVZag.RowCount = 1 AndAlso CInt(o.GVZag.GetFocusedRowCellValue(o.colRMZ_ID)) > 0))
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnNovaStavka)))
        For Each s In stavke
            ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(o.txtSifra, CStr(s(0))))
            o.ceUlaz.EditValue = s(1)
            ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(o.ceUlaz, CStr(s(1))))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnSnimiSta)))
        Next
        Assert.True(SacekajDok(Function() o.GVSta.RowCount = stavke.Length))
        ZatvoriPoruke(Sub() Klik(o.btnOtkaziSta))
        Sacekaj(10)
        Return o
    End Function

    ' A PRO reversal's DOA slip (the print menu's DOA, ReversiDOARpt from CloudRMServisi7 PrintRevers) in warehouse 3, which
    ' has no fax stored: the slip's preview opens with the reversal's line.
    <Fact>
    Public Sub ReversalDOASlipOpensForAWarehouseWithNoFax()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            JobsDokumenti2Tests.Ucitana(r)
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.txtBroj.Text = "R-18"
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
            ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(r.txtSifra, "A1"))
            If r.txtSifraOpis.Text = "" Then r.txtSifraOpis.Text = "A1"
            r.ceIzlaz.EditValue = 4D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 1 AndAlso CInt(r.GVSta.GetRowCellValue(0, r.colRES_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(r.btnPrintDOA, New Object() {Nothing}))
            ZatvoriPoruke(Sub() r.Close())
            Assert.Contains("A1", tekst)
        End Using
    End Sub

End Class
