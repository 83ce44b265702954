Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The inquiries' period presets, whose dates the code writes day first ("1/" & month & "/" & year, "31/12/" & year) and
' reads with the current culture: the program is made for day-first users, and its runs set such a culture (LANG
' en_GB.UTF-8 in start.sh and tests/run.sh). The screens are opened from the ribbon against the stand-in server started
' with JobsUpitiTests' seed (warehouses, partners, articles); the goods documents are made as JobsUpitiTests makes them.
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
            Dim p = Periodi()
            For i = 0 To 7
                Assert.Equal(0, ZatvoriPoruke(Sub() u.cboPeriodi.SelectedIndex = i))
                Assert.Equal(p(i), {CDate(u.deOdDatuma.EditValue), CDate(u.deDodatuma.EditValue)})
            Next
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
End Class
