Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The payment orders' print and the orders made from a payroll (AL page, VirmaniForm), the ledger's order imported from a
' file and posted (GKDnevniForm), a partner sheet's import with a code change and the partners' debt limits (PartneriForm),
' and a VAT book line's document mailed to its partner (GKKUFKIFForm), against the stand-in cloud server
' (stubs/CloudServer, Virmani.vb, Posta.vb), which works the answers out from what the program saved.
Public Class JobsVirmaniTests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly glavne As New List(Of MainForm)

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In glavne
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server.Stop()
    End Sub

    Private Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        glavne.Add(f)
        ZatvoriPoruke(Sub() f.Show())
        Sacekaj(10)
        Return f
    End Function

    ''' <summary>The screen the ribbon command opens, as JobsSifTests finds the command (its page's groups).</summary>
    Private Shared Function Otvori(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Return CType(GetType(JobsSifTests).GetMethod("OtvoriSa", BindingFlags.NonPublic Or BindingFlags.Static).MakeGenericMethod(GetType(T)).Invoke(Nothing, {f, strana, komanda}), T)
    End Function

    Private Shared Function Oznake(ByVal v As VirmaniForm) As GridCheckMarkSelection
        Return CType(GetType(VirmaniForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(v), GridCheckMarkSelection)
    End Function

    Private Shared Function Redovi(ByVal v As VirmaniForm) As IEnumerable(Of DataRow)
        Return CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)()
    End Function

    ' As a person runs it: two orders saved, both ticked, printed; the page shows both with payer, purpose, recipient,
    ' accounts and amounts.
    <Fact>
    Public Sub PrintOfTwoTickedOrdersShowsBothWithTheirValues()
        Using f = Glavna()
            Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            For Each par In {({"Alfa d.o.o.", "1610000000000011", "125.50", "Racun 12/26"}), ({"Porezna uprava", "1020000000000022", "74.50", "Porez 03/26"})}
                Klik(v.btnNovi)
                v.txtVI_UPLATIO.Text = "Demo d.o.o."
                v.txtVI_SVRHA.Text = par(3)
                v.txtVI_PRIM.Text = par(0)
                v.txtVI_RAC1.Text = "1990000000000099"
                v.txtVI_RAC2.Text = par(1)
                v.ceVI_KM.EditValue = Decimal.Parse(par(2), Globalization.CultureInfo.InvariantCulture)
                Klik(v.btnIzmjeni)
            Next
            Assert.Equal(200D, Redovi(v).Sum(Function(r) CDec(r("VI_KM"))))
            Oznake(v).SelectRow(0, True) : Oznake(v).SelectRow(1, True)
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(v.btnPrintaj))
            For Each s In {"Demo d.o.o.", "Alfa d.o.o.", "Porezna uprava", "Racun 12/26", "Porez 03/26", "1610000000000011", "1020000000000022", "125.50", "74.50"}
                Assert.Contains(s, tekst)
            Next
            Assert.Equal(2, (tekst.Length - tekst.Replace("1990000000000099", "").Length) \ "1990000000000099".Length)
            Klik(v.btnIzlaz)
        End Using
    End Sub

    ''' <summary>A kept partner's bank account, saved again through the partner list's own service-client save.</summary>
    Private Shared Sub DajRacun(ByVal sifra As String, ByVal racun As String)
        DajPartneru(sifra, "P_BANKARACUN", racun)
    End Sub

    ''' <summary>A kept partner's values (column, value, ...), saved again through the partner list's own service-client save; the first one awaited.</summary>
    Private Shared Sub DajPartneru(ByVal sifra As String, ParamArray polja As Object())
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.Rows.Find(sifra)
        For i = 0 To polja.Length - 1 Step 2
            p(CStr(polja(i))) = polja(i + 1)
        Next
        Dim cp As New classPartneri()
        cp.SnimiAsync(False, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return Convert.ToString(classPartneri.cachePartneri.Rows.Find(sifra)(CStr(polja(0)))) = Convert.ToString(polja(1))
                               End Function))
    End Sub

    ''' <summary>The server started anew on JobsKnjizenjeTests' seed (K1, the accounts, the services) with its code lists read.</summary>
    Private Sub SaKnjizenjem()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsKnjizenjeTests.Sifre()
    End Sub

    ' The partners' debt limits (SIF partners' option "Limit", PartneriLimiti): K1 given a limit of 500.00 holding
    ' from the first of the year, its service invoice posted (gross 222.30 on its buyer's account): the list shows K1 with
    ' the limit, 222.30 used and 277.70 left.
    <Fact>
    Public Sub PartnersLimitsShowTheUsedBalanceAndTheRest()
        SaKnjizenjem()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaFaktura(f)
            DajPartneru("K1", "P_MAKSIMALNIDUG", 500D, "P_OTISAO", New Date(Today.Year, 1, 1))
            Dim p = JobsKnjizenjeTests.Pokreni(Of PartneriForm)(f, f.rpSIF, f.SIFPartneri)
            p.cboOpcije.EditValue = 12S
            Dim l = Application.OpenForms.OfType(Of PartneriLimiti)().Single()
            Dim t = CType(l.GControl.DataSource, DataTable)
            Assert.Equal({"K1|Kupac d.o.o.|500.00|222.30|277.70|" & New Date(Today.Year, 1, 1).ToString()},
                         t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r("PARTNER"), r("PARTNERNAZIV"), CDec(r("MAXDUG")).ToString("0.00", Globalization.CultureInfo.InvariantCulture),
                                                                                CDec(r("ISKORISTENO")).ToString("0.00", Globalization.CultureInfo.InvariantCulture), CDec(r("OSTALO")).ToString("0.00", Globalization.CultureInfo.InvariantCulture), r("MAXDUGDATUM"))))
            l.Close()
            p.Close()
        End Using
    End Sub

    ' The VAT books' line document mailed to its partner (GK KIF, GKKUFKIFForm): K1's posted service invoice F-1 listed, a
    ' PDF attached to its line (context menu "new document"), then "e-mail" (cm_email): with the company's sender (its SMTP
    ' settings) and K1's e-mail, one mail goes to K1, subject "KIF F-1.pdf", the document attached as F-1.pdf.
    <Fact>
    Public Sub VatBookLineDocumentIsMailedToItsPartner()
        SaKnjizenjem()
        Dim mapa = Path.Combine(Path.GetTempPath(), "JobsVirmaniMail_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(mapa)
        File.WriteAllText(Path.Combine(mapa, "faktura.pdf"), "%PDF-1.4 F-1")
        If Directory.Exists(CloudServer.Store.PostaFolder) Then Directory.Delete(CloudServer.Store.PostaFolder, True)
        Dim smtp As New classFirmaSettings With {.Naziv = "SMTPFrom", .Value1 = "racuni@firma.example", .Value2 = "", .uBazi = 0}
        If FirmaSettings.Contains(smtp.Naziv) Then FirmaSettings.Remove(smtp.Naziv)
        FirmaSettings.Add(smtp, smtp.Naziv)
        Try
            SnimiPromjeneFirmaSettings(0, smtp.Naziv)
            DajPartneru("K1", "P_EMAIL", "k1@kupac.example")
            Using f As New MainForm
                Dim h = f.Handle
                JobsKnjizenjeTests.ProknjizenaFaktura(f)
                Dim k = JobsKnjizenjeTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, f.gkKIF)
                Assert.Equal(1, k.GView.RowCount)
                k.GView.FocusedRowHandle = 0
                Assert.Empty(JobsAlatiTests.IzaberiDatoteku(Path.Combine(mapa, "faktura.pdf"), Sub() k.cm_new.PerformClick()))
                Assert.EndsWith(".pdf", CStr(k.GView.GetRowCellValue(0, "GKM_DDC")))
                Assert.Equal(0, ZatvoriPoruke(Sub() k.cm_email.PerformClick()))
                Dim posta = New DirectoryInfo(CloudServer.Store.PostaFolder).GetFiles("*.eml").Select(Function(x) File.ReadAllText(x.FullName)).ToList()
                Assert.Single(posta)
                For Each s In {"To: k1@kupac.example", "Subject: KIF F-1.pdf", "F-1.pdf", Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("%PDF-1.4 F-1"))}
                    Assert.Contains(s, posta(0))
                Next
                k.Close()
            End Using
        Finally
            FirmaSettings.Remove(smtp.Naziv)
            Directory.Delete(mapa, True)
        End Try
    End Sub

    ' The orders made from a payroll (AL page, the orders' option "from the payroll"): the March payroll of two
    ' workers (as JobsPlate2Tests makes it: R1 cash 621, R2 465.75) gives each worker's cash to his account.
    <Fact>
    Public Sub OrdersFromAPayrollPayEachWorkersCashToHisAccount()
        Using f As New MainForm
            GetType(JobsPlate2Tests).GetMethod("RadniciIOsnovica", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {f})
            DajRacun("R1", "1610000000000101") : DajRacun("R2", "1540000000000202")
            Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
            Klik(o.btnNovoZaglavlje)
            o.txtPLZ_GODINA.Text = "2026"
            o.lookupPLZ_MJESEC.EditValue = 803S
            o.cePLZ_OSNOV.EditValue = 500D
            o.cboVrstaIsplate.SelectedIndex = 0
            Klik(o.btnSnimiZaglavlje)
            o.LookUpOsnovice.EditValue = CType(o.LookUpOsnovice.Properties.DataSource, DataTable).Rows(0)("VM")
            o.ceIznosOsnovice.EditValue = 184D
            Klik(o.btnSnimiOsnovice)
            o.Close()
            Dim v = JobsFUPlaTests.Pokreni(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            v.comboOpcije.SelectedIndex = 3
            Dim ucitaj = Sub(x As Form) GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(x, New Object() {EventArgs.Empty})
            Dim d = f.MdiChildren.OfType(Of VirmaniPlateForm)().Single()
            ucitaj(d)
            Assert.Equal(New Date(2026, 3, 31), CDate(d.deDoDatuma.EditValue))
            d.txtPozivNaBroj.Text = "0326"
            Klik(d.btnKreiraj)
            Dim novi = f.MdiChildren.OfType(Of VirmaniForm)().Single(Function(x) Not x.IsDisposed)
            ucitaj(novi)
            Assert.True(SacekajDok(Function() novi.GView.RowCount = 2))
            Assert.Equal({"Ana Anic|1540000000000202|465.75|0326", "Marko Markovic|1610000000000101|621.00|0326"},
                         Redovi(novi).Select(Function(r) String.Join("|", Convert.ToString(r("VI_PRIM")), r("VI_RAC2"), CDec(r("VI_KM")).ToString("0.00", Globalization.CultureInfo.InvariantCulture), r("VI_PNB"))).OrderBy(Function(x) x))
            Assert.All(Redovi(novi), Sub(r) Assert.Equal("Plata 03/2026", Convert.ToString(r("VI_SVRHA"))))
            Klik(novi.btnIzlaz)
        End Using
    End Sub

    ' The payroll's SOX export (GK "Export" -> "Export Nokia Payroll", GKNokiaPayrollForm): the March payroll of
    ' two workers (made as above) fills the template's two sheets ("Template" and "All WT", as the template loaded has
    ' them): the head count and totals, each worker's base salary with his name split, the base's monthly gross and each
    ' worker's base, with the values the payroll screen lists.
    <Fact>
    Public Sub NokiaPayrollExportFillsTheTemplateFromTheMonthsPayroll()
        Using f As New MainForm
            GetType(JobsPlate2Tests).GetMethod("RadniciIOsnovica", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {f})
            Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
            Klik(o.btnNovoZaglavlje)
            o.txtPLZ_GODINA.Text = "2026"
            o.lookupPLZ_MJESEC.EditValue = 803S
            o.cePLZ_OSNOV.EditValue = 500D
            o.cboVrstaIsplate.SelectedIndex = 0
            Klik(o.btnSnimiZaglavlje)
            o.LookUpOsnovice.EditValue = CType(o.LookUpOsnovice.Properties.DataSource, DataTable).Rows(0)("VM")
            o.ceIznosOsnovice.EditValue = 184D
            Klik(o.btnSnimiOsnovice)
            Assert.True(SacekajDok(Function() o.GCSta.DataSource IsNot Nothing AndAlso CType(o.GCSta.DataSource, DataTable).Rows.Count = 2 AndAlso
                                              CType(o.GCSta.DataSource, DataTable).Rows.Cast(Of DataRow)().All(Function(r) CDec(r("PLS_BRUTO")) > 0)))
            Dim linije = CType(o.GCSta.DataSource, DataTable).Rows.Cast(Of DataRow)().OrderBy(Function(r) CStr(r("PLS_RADNIK"))).ToList()
            o.Close()
            Dim n = JobsFUPlaTests.Pokreni(Of GKNokiaPayrollForm)(f, f.rpGK, f.btnExportNokiaPayroll)
            Dim knjiga = n.ExcelKontrola.Document
            knjiga.Worksheets(0).Name = "Template"
            knjiga.Worksheets.Add("All WT")
            n.txtYear.Text = "2026" : n.txtMonth.Text = "3"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnFillInData)))
            Dim celija = Function(list As String, adresa As String) As String
                             Return knjiga.Worksheets(list).Cells(adresa).Value.ToString()
                         End Function
            Dim iznos = Function(r As DataRow, k As String) FormatNumber(CDec(r(k)), 2)
            Assert.Equal({"2", FormatNumber(linije.Sum(Function(r) CDec(r("PLS_BRUTO"))), 2), FormatNumber(linije.Sum(Function(r) CDec(r("PLS_NETO"))), 2)},
                         {"B10", "B12", "B13"}.Select(Function(a) celija("Template", a)))
            Assert.Equal({"Marko|Markovic|" & iznos(linije(0), "PLS_BRUTO") & "|" & iznos(linije(0), "PLS_NETO"), "Ana|Anic|" & iznos(linije(1), "PLS_BRUTO") & "|" & iznos(linije(1), "PLS_NETO")},
                         {5, 6}.Select(Function(i) String.Join("|", {"F", "G", "J", "K"}.Select(Function(c) celija("Template", c & i)))))
            Assert.Equal("Redovan rad|" & FormatNumber(linije.Sum(Function(r) CDec(r("PLS_BRUTO"))), 2), celija("Template", "AC5") & "|" & celija("Template", "AD5"))
            Assert.Equal({"Marko|Markovic|Redovan rad|" & iznos(linije(0), "PLS_BRUTO"), "Ana|Anic|Redovan rad|" & iznos(linije(1), "PLS_BRUTO")},
                         {3, 4}.Select(Function(i) String.Join("|", {"E", "F", "I", "J"}.Select(Function(c) celija("All WT", c & i)))))
            n.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Runs the call; the file dialog it opens gets the file's path and its Open button as a person picks the file, each other
    ''' modal window (a message, a question) is closed; gives how many were closed (as JobsAlatiTests.IzaberiDatoteku).
    ''' </summary>
    Private Shared Function IzaberiDatoteku(ByVal dijalog As FileDialog, ByVal putanja As String, ByVal poziv As Action) As Integer
        Dim zatvoreno = 0
        Dim polje = Function(ime As String) CType(GetType(FileDialog).GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dijalog), Control)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   If polje("fileNameComboBox") IsNot Nothing AndAlso polje("fileNameComboBox").FindForm() Is m Then
                                       polje("fileNameComboBox").Text = putanja
                                       CType(polje("openSaveButton"), Button).PerformClick()
                                   Else
                                       m.Close() : zatvoreno += 1
                                   End If
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return zatvoreno
    End Function

    ' An order's two lines imported from a CSV file (the journal's option Import CSV) are listed; the same order
    ' imported again is first asked about, since the check finds it kept (the question closed: nothing added); posted, its
    ' lines show as posted.
    <Fact>
    Public Sub OrderImportedFromAFileIsAskedAboutOnceKeptAndIsPosted()
        JobsGKTests.SifreZaNalog()
        Dim mapa = IO.Path.Combine(IO.Path.GetTempPath(), "JobsVirmaniNalog_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(mapa)
        Dim dan = New Date(Today.Year, 3, 15).ToShortDateString()
        IO.File.WriteAllText(IO.Path.Combine(mapa, "nalog.csv"), String.Join(vbCrLf, {"2020;;10;7;{0};IZV-7;{0};100;0;Izvod 7;{0};", "4320;;10;7;{0};IZV-7;{0};0;100;Izvod 7;{0};"}.Select(Function(l) String.Format(l, dan))))
        Dim pro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim d = JobsFUPlaTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                Assert.Equal(0, IzaberiDatoteku(d.OpenFD, IO.Path.Combine(mapa, "nalog.csv"), Sub() d.comboOpcije.SelectedIndex = 0))
                Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1 AndAlso d.GView.RowCount = 2))
                Assert.Equal(1, IzaberiDatoteku(d.OpenFD, IO.Path.Combine(mapa, "OBRADJENO", "nalog.csv"), Sub() d.comboOpcije.SelectedIndex = 0))
                Sacekaj(5)
                Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
                Assert.Equal({100D, 100D}, {d.colGKM_DUGUJE, d.colGKM_POTRAZUJE}.Select(Function(c) Enumerable.Range(0, 2).Sum(Function(i) CDec(d.GView.GetRowCellValue(i, c)))))
                Assert.False(True.Equals(d.GView.GetRowCellValue(0, d.colKnjizeno)))
                Klik(d.btnKnjizi)
                Assert.True(SacekajDok(Function() d.GView.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) True.Equals(d.GView.GetRowCellValue(i, d.colKnjizeno)))))
                d.Close()
            End Using
        Finally
            GL_PRO = pro
            IO.Directory.Delete(mapa, True)
        End Try
    End Sub


    ' The partners' sheet import (SIF page, partners' option Import Excel): the first sheet adds two partners ("Append"),
    ' the second gives one kept partner its e-mail ("Update") and passes over a code not kept.
    <Fact>
    Public Sub PartnersSheetAddsNewCodesAndUpdatesTheKeptOnes()
        Using f = Glavna()
            Dim p = Otvori(Of PartneriForm)(f, f.rpSIF, f.SIFPartneri)
            Dim uvezi = Sub(nacin As Short, kolone As String(), redovi As String()())
                            JobsStalna3Tests.Dijalog(Of RMUpitnaImportExcel)(Sub() p.cboOpcije.EditValue = 15S,
                                                                           Sub(u)
                                                                               Dim t As New DataTable("List")
                                                                               For Each k In kolone
                                                                                   t.Columns.Add(k)
                                                                               Next
                                                                               For Each r In redovi
                                                                                   t.Rows.Add(r)
                                                                               Next
                                                                               Dim sheet = u.RennovelExcel.Document.Worksheets.ActiveWorksheet
                                                                               sheet.Import(t, True, 0, 0)
                                                                               sheet.Selection = sheet.GetDataRange()
                                                                               u.rgVrsta.EditValue = nacin
                                                                               Klik(u.btnSnimi)
                                                                           End Sub)
                        End Sub
            uvezi(0S, {"P_SIFRA", "P_NAZIV", "P_JIB", "P_PIB_LK", "P_ULICA", "P_ZIP", "P_GRADID"},
                  {({"K-1", "Kupac Jedan", "4200000000011", "200000000011", "Titova 1", "71000", "1"}), ({"K-2", "Kupac Dva", "4200000000022", "200000000022", "Zmaja od Bosne 2", "71000", "1"})})
            uvezi(1S, {"P_SIFRA", "P_EMAIL"}, {({"K-2", "nabavka@kupac2.ba"}), ({"K-9", "nema@kupac9.ba"})})
            Dim partner = Function(sifra As String) classPartneri.cachePartneri.Rows.Find(sifra)
            Assert.True(SacekajDok(Function()
                                       classPartneri.QueuePartneri(1)
                                       Return partner("K-2") IsNot Nothing AndAlso Convert.ToString(partner("K-2")("P_EMAIL")) <> ""
                                   End Function))
            Assert.Equal({"Kupac Jedan|Titova 1|", "Kupac Dva|Zmaja od Bosne 2|nabavka@kupac2.ba"}, {"K-1", "K-2"}.Select(Function(s) String.Join("|", partner(s)("P_NAZIV"), partner(s)("P_ULICA"), Convert.ToString(partner(s)("P_EMAIL")))))
            Assert.Null(partner("K-9"))
            p.Close()
        End Using
    End Sub

    ' The payroll orders' period (VirmaniPlateForm): the March 2026 payroll's row gives 1 to 31 March 2026 also where the
    ' short date puts the month first (en-US).
    <Fact>
    Public Sub OrdersFromAPayrollTakeTheWholeMonthAlsoInAMonthFirstCulture()
        Using f As New MainForm
            GetType(JobsPlate2Tests).GetMethod("RadniciIOsnovica", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {f})
            Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
            Klik(o.btnNovoZaglavlje)
            o.txtPLZ_GODINA.Text = "2026"
            o.lookupPLZ_MJESEC.EditValue = 803S
            o.cePLZ_OSNOV.EditValue = 500D
            o.cboVrstaIsplate.SelectedIndex = 0
            Klik(o.btnSnimiZaglavlje)
            o.Close()
            Dim v = JobsFUPlaTests.Pokreni(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            v.comboOpcije.SelectedIndex = 3
            Dim d = f.MdiChildren.OfType(Of VirmaniPlateForm)().Single()
            Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
            Try
                GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, New Object() {EventArgs.Empty})
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = kultura
            End Try
            Assert.Equal({New Date(2026, 3, 1), New Date(2026, 3, 31)}, {CDate(d.deOdDatuma.EditValue), CDate(d.deDoDatuma.EditValue)})
            d.Close()
            v.Close()
        End Using
    End Sub

    ' The Epson print of a ticked order (VirmaniForm "Print (Epson Grafotisak)") to the port the settings name: each digit
    ' of the payer's account follows ESC "$" and its position as two bytes, low first (1/60 inch): 108 for the first
    ' digit, 136 for the fourth.
    <Fact>
    Public Sub EpsonPrintPlacesEachAccountDigitByTwoPositionBytes()
        Dim port = Path.Combine(Path.GetTempPath(), "epson_" & Guid.NewGuid().ToString("N") & ".prn")
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\lorneTra\BelneRio")
            k.SetValue("VirmaniDOS_Port", port)
        End Using
        Try
            Using f = Glavna()
                Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
                Klik(v.btnNovi)
                v.txtVI_UPLATIO.Text = "Demo d.o.o."
                v.txtVI_SVRHA.Text = "Racun 12/26"
                v.txtVI_PRIM.Text = "Alfa d.o.o."
                v.txtVI_RAC1.Text = "1990000000000099"
                v.txtVI_RAC2.Text = "1610000000000011"
                v.ceVI_KM.EditValue = 125.5D
                Klik(v.btnIzmjeni)
                Oznake(v).SelectRow(0, True)
                GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v.btnPrintajEpson, New Object() {Nothing})
                Dim tekst = Text.Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(port))
                Assert.Contains(ChrW(27) & "$" & ChrW(108) & ChrW(0) & "1" & ChrW(27) & "$" & ChrW(117) & ChrW(0) & "9", tekst)
                Assert.Contains(ChrW(27) & "$" & ChrW(136) & ChrW(0) & "0", tekst)
                Klik(v.btnIzlaz)
            End Using
        Finally
            File.Delete(port)
        End Try
    End Sub

End Class
