Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The inquiries' period presets, whose dates the code writes day first ("1/" & month & "/" & year, "31/12/" & year) and
' reads with the current culture: the program is made for day-first users, and its runs set such a culture (LANG
' en_GB.UTF-8 in start.sh and tests/run.sh). The screens are opened from the ribbon (or the bar of the journal that opens
' them) against the stand-in server started with JobsUpitiTests' seed (warehouses, partners, articles); the goods
' documents are made as JobsUpitiTests makes them, the fixed assets as JobsStalnaTests makes them.
Public Class JobsDatumiTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own (those of the other classes' runs hold other rows).
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function() Path.Combine(Path.GetTempPath(), "JobsDatumiDocs_" & Guid.NewGuid().ToString("N")))

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0
        GL_HOTEL = 0 : GL_REAL = 0 : GL_BUILD = 0 : GL_SERVISI = 0
    End Sub

    ' The periods A to H as the presets name them: this month, 1 January to today, last month, last year, 1/1/2009 to
    ' today, 1/1/2009 to the end of last year, this quarter, last quarter.
    Private Shared Function Periodi() As Date()()
        Dim mj = New Date(Today.Year, Today.Month, 1)
        Dim kv = New Date(Today.Year, ((Today.Month - 1) \ 3) * 3 + 1, 1)
        Dim kraj = New Date(Today.Year - 1, 12, 31)
        Return {({mj, mj.AddMonths(1).AddDays(-1)}), ({New Date(Today.Year, 1, 1), Today}), ({mj.AddMonths(-1), mj.AddDays(-1)}), ({New Date(Today.Year - 1, 1, 1), kraj}),
                ({New Date(2009, 1, 1), Today}), ({New Date(2009, 1, 1), kraj}), ({kv, kv.AddMonths(3).AddDays(-1)}), ({kv.AddMonths(-3), kv.AddDays(-1)})}
    End Function

    ''' <summary>Picks each of the presets A to H as a person does; each sets its period (Periodi) in the two dates.</summary>
    Private Shared Sub Predlozi(ByVal izbor As DevExpress.XtraEditors.ComboBoxEdit, ByVal od As DevExpress.XtraEditors.DateEdit, ByVal [do] As DevExpress.XtraEditors.DateEdit)
        Dim p = Periodi()
        For i = 0 To 7
            Assert.Equal(0, ZatvoriPoruke(Sub() izbor.SelectedIndex = i))
            Assert.Equal(p(i), Period(od, [do]))
        Next
    End Sub

    Private Shared Function Period(ByVal od As DevExpress.XtraEditors.DateEdit, ByVal [do] As DevExpress.XtraEditors.DateEdit) As Date()
        Return {CDate(od.EditValue), CDate([do].EditValue)}
    End Function

    ' The real estate recapitulation (btnRealIzvjestaji_Rekapitulacija): each of the presets A to H sets its period in the
    ' two dates; Print of the focused object (of two saved through their list) for last year's period opens its report.
    <Fact>
    Public Sub RealRekapitulacijaPresetsSetTheirPeriods()
        Using f = JobsHotelTests.Glavna()
            Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
            For Each par In {({"1", "Poslovni centar"}), ({"2", "Stambena zgrada"})}
                Klik(o.btnNovi)
                o.txtID.Text = par(0)
                o.txtNaziv.Text = par(1)
                o.cboSkladiste.EditValue = 2
                Klik(o.btnPrintaj)
            Next
            o.Close()
            Dim u = Otvori(Of RealUpitnaForm)(f, f.rpREAL, f.btnRealIzvjestaji_Rekapitulacija)
            Predlozi(u.cboPeriodi, u.deOdDatuma, u.deDodatuma)
            u.cboPeriodi.SelectedIndex = 3
            u.GView.FocusedRowHandle = 1
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrint)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            u.Close()
        End Using
    End Sub

    ' The sales by buyer (btnVPProdajaPoKupcima): the screen starts from the first of this month ("1-m-yyyy", read day
    ' first); with no buyer ticked it warns; the presets set their periods; for K1 last year's period (D) prints none of
    ' today's invoice lines, this year's (B) prints both (A1 4 at 8.00, A2 10 at 10.00).
    <Fact>
    Public Sub SalesByBuyerPresetsFilterThePrintedPeriod()
        JobsUpitiTests.Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of RMProdajaNabavkaUpitnaForm)(f, f.rpVP, f.btnVPProdajaPoKupcima)
            JobsInventureTests.Ucitana(p)
            Assert.Equal(New Date(Today.Year, Today.Month, 1), CDate(p.deOdDatuma.EditValue))
            Dim partneri = CType(GetType(RMProdajaNabavkaUpitnaForm).GetField("selektKupDob", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p), GridCheckMarkSelection)
            partneri.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            partneri.SelectRow(0, True)
            p.rgSintAnalitika.SelectedIndex = 1
            p.rgCijene.SelectedIndex = 1
            Dim rok = Periodi()
            Dim k1 = Function() JobsUpitiTests.Ispisano(p.btnPrintaj).Where(Function(r) r.Length > 4 AndAlso r(0) = "K1").Select(Function(r) String.Join("|", r(r.Length - 4), r(r.Length - 2), r(r.Length - 1))).ToArray()
            For Each par In {Tuple.Create(3, New String() {}), Tuple.Create(1, {"A1|" & FormatNumber(4, 2) & "|" & FormatNumber(8, 2), "A2|" & FormatNumber(10, 2) & "|" & FormatNumber(10, 2)})}
                p.cboPeriodi.SelectedIndex = par.Item1
                Assert.Equal(rok(par.Item1), {CDate(p.deOdDatuma.EditValue), CDate(p.deDodatuma.EditValue)})
                Assert.Equal(par.Item2, k1())
            Next
            ZatvoriPoruke(Sub() p.Close())
            p.Dispose()
        End Using
    End Sub

    ' The GK page's Obrti (btnGKObrti) and KUF (gkKUF) start from 1 January to today and their presets set their periods;
    ' the KUF printed for this quarter (G) names that period in its report's heading.
    <Fact>
    Public Sub GKObrtiAndKufPresetsSetTheirPeriods()
        Dim godina = {New Date(Today.Year, 1, 1), Today}
        Using f As New MainForm
            Dim o = JobsGKUpitTests.Prikazi(Of ObrtiForm)(f, f.btnGKObrti)
            Assert.Equal(godina, Period(o.deOdDatuma, o.deDodatuma))
            Predlozi(o.cboPeriodi, o.deOdDatuma, o.deDodatuma)
            o.Close()
            Dim k = JobsGKUpitTests.Prikazi(Of GKKUFKIFForm)(f, f.gkKUF)
            Assert.Equal(godina, Period(k.deOdDatuma, k.deDoDatuma))
            Klik(k.btnPrintaj)
            Predlozi(k.cboPeriodi, k.deOdDatuma, k.deDoDatuma)
            k.cboPeriodi.SelectedIndex = 6
            Dim tekst = ""
            JobsFU2Tests.UJeziku(Sub() tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(k.btnPrintPrint)))
            Assert.True(Periodi()(6).All(Function(d) tekst.Contains(CStr(d))), tekst)
            k.Close()
        End Using
    End Sub

    ' The stock loss (btnPROKalo) starts from the first of this month to today; its presets set their periods; printed
    ' for last year (D), its report names that period under its title.
    <Fact>
    Public Sub StockLossPresetsSetThePrintedPeriod()
        Using f As New MainForm
            Dim h = f.Handle
            Dim u = Otvori(Of RMKaloUpitna)(f, f.rpPRO, f.btnPROKalo)
            JobsInventureTests.Ucitana(u)
            Assert.Equal({New Date(Today.Year, Today.Month, 1), Today}, Period(u.deOdDatuma, u.deDodatuma))
            Predlozi(u.cboPeriodi, u.deOdDatuma, u.deDodatuma)
            u.cboPeriodi.SelectedIndex = 3
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(u.btnPrintaj))
            Assert.True(Periodi()(3).All(Function(d) tekst.Contains(FormatDateTime(d, DateFormat.ShortDate))), tekst)
            ZatvoriPoruke(Sub() u.Close())
        End Using
    End Sub

    ' The fixed assets' depreciation (SS journal's btnAmortizacija) starts from 1 January to today, the write-off
    ' (btnRashod) at today; the depreciation accepted with those dates takes this year's months of 20 % of 1200 and of 600.
    <Fact>
    Public Sub FixedAssetServicesStartFromThisYearsPeriod()
        Using f As New MainForm
            Dim d = JobsStalnaTests.Nabavka(f)
            JobsStalnaTests.KlikStavke(d.btnRashod)
            Dim s = JobsStalnaTests.Ucitaj(f.MdiChildren.OfType(Of StalnaServisiForm)().Single())
            Assert.Equal(Today, CDate(s.deDoDat.EditValue))
            s.Close()
            JobsStalnaTests.KlikStavke(d.btnAmortizacija)
            s = JobsStalnaTests.Ucitaj(f.MdiChildren.OfType(Of StalnaServisiForm)().Single())
            Assert.Equal({New Date(Today.Year, 1, 1), Today}, Period(s.deOdDat, s.deDoDat))
            Dim izbor = CType(GetType(StalnaServisiForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(s), GridCheckMarkSelection)
            izbor.SelectRow(0, True) : izbor.SelectRow(1, True)
            Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(s.btnPrihvati)))
            Dim amortizacija = JobsStalnaTests.Nalog(d, "AMOR", d.colSSM_POTRAZUJE)
            Assert.Equal({20D * Today.Month, 10D * Today.Month}, {amortizacija("100"), amortizacija("101")})
            d.Close()
        End Using
    End Sub

    ' The e-SLOG KUF import (GK journal's btnImportSyvozaKUF) dates its order today; with last year as the working year,
    ' the order type chosen dates it 31 December of that year.
    <Fact>
    Public Sub ImportSyvozaDatesTheOrderInTheWorkingYear()
        Dim godina = gUserGodina
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            JobsStalnaTests.KlikStavke(d.btnImportSyvozaKUF)
            Dim i = Application.OpenForms.OfType(Of GKImportSyvoza)().Single()
            Try
                Assert.Equal(Today, CDate(i.deDatumNaloga.EditValue))
                gUserGodina = CShort(Today.Year - 1)
                i.LookUpVN.EditValue = "10"
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsGKExportTests.Potvrdi(i.LookUpVN)))
                Assert.Equal(New Date(Today.Year - 1, 12, 31), CDate(i.deDatumNaloga.EditValue))
            Finally
                gUserGodina = godina
                i.Close()
                d.Close()
            End Try
        End Using
    End Sub
End Class
