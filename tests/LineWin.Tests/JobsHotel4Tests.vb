Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The hotel's and real estate's jobs left by the other Jobs classes (the front desk's check-out of a company and
' of a group; the real estate recapitulation; the individual consumption's readings): started as JobsHotelTests starts them (its
' seed, main window, property, rooms and stays), the ribbon click of MainForm opens the screen, and the stand-in cloud
' server (stubs/CloudServer: Hotel.vb, Servis.vb) keeps and computes the answers.
Public Class JobsHotel4Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Seed(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>JobsHotelTests' seed and one organisational unit (the business premises' unit).</summary>
    Private Shared Function Seed() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsHotel4Seed")
        Directory.CreateDirectory(folder)
        For Each d In Directory.GetFiles(JobsHotelTests.Skladista())
            File.Copy(d, Path.Combine(folder, Path.GetFileName(d)), True)
        Next
        File.WriteAllText(Path.Combine(folder, "ObrJed.xml"), "<ObrJed><tblObrJed><OJ_ID>1</OJ_ID><OJ_NAZIV>Centrala</OJ_NAZIV><OJ_Aktivno>1</OJ_Aktivno></tblObrJed></ObrJed>")
        Return folder
    End Function

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsHotel4Docs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0 : GL_REAL = 0 : GL_BUILD = 0 : GL_SERVISI = 0 : GL_HOTEL = 0
    End Sub

    ' The front desk's check-out of a company and of a group: Ana in 101 for the company G2, Marko in 102 in the group
    ' (event) "Sajam"; each stay's menu offers only its own of the two; the company's check-out leaves Marko checked in, the
    ' group's then checks him out.
    <Fact>
    Public Sub HotelFrontDeskChecksOutTheStaysOfACompanyAndOfAGroup()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ev = Otvori(Of EventsForm)(f, f.rpHOTEL, f.hotEvents)
            Klik(ev.btnNovi)
            ev.txtNaziv.Text = "Sajam"
            ev.txtDoDat.EditValue = Today.AddDays(3)
            Klik(ev.btnPrintaj)
            ev.Close()
            Dim ids As New List(Of Integer)
            For i = 0 To 1
                Dim w As PosjeteSingleWin = Nothing
                ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, f.hotCheckIn))
                w.myCallBack = Sub(id, novi) ids.Add(CInt(id))
                w.txtOsobaIme.Text = {"Ana Anic", "Marko Maric"}(i)
                w.gboGost.EditValue = {"G1", "G2"}(i)
                w.cboTip.EditValue = "DBL"
                w.cboKat.EditValue = "LUX"
                w.gboSoba.EditValue = CType(w.gboSoba.Properties.DataSource, DataTable).Rows(i)("VM")
                w.gboUsluga.EditValue = "N1"
                w.cboDrzava.EditValue = 1
                If i = 0 Then w.gboFirma.EditValue = "G2" Else w.gboDogadjaj.EditValue = CType(w.gboDogadjaj.Properties.DataSource, DataTable).Rows(0)("VM")
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnSave)))
            Next
            Dim fd As FrontDeskForm = Nothing
            ZatvoriPoruke(Sub() fd = JobsHotelTests.OtvoriStavku(Of FrontDeskForm)(f, f.rpHOTEL, f.hotFrontDesk))
            Dim firma = LR(1253, -1) & " Firma", grupa = LR(1253, -1) & " " & LR(341, -1)
            Dim ana = JobsHotel3Tests.StavkeMenija(fd.SC, JobsHotel3Tests.NaBoravku(fd, ids(0)))
            Dim marko = JobsHotel3Tests.StavkeMenija(fd.SC, JobsHotel3Tests.NaBoravku(fd, ids(1)))
            Assert.Equal({True, False, False, True}, {ana.Contains(firma), ana.Contains(grupa), marko.Contains(firma), marko.Contains(grupa)})
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsHotel3Tests.IzMenija(fd.SC, JobsHotel3Tests.NaBoravku(fd, ids(0)), firma)))
            Assert.Equal({"3", "2"}, ids.Select(Function(id) CStr(JobsHotel3Tests.Termin(fd, id)("MyStatusStavkeID"))))
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsHotel3Tests.IzMenija(fd.SC, JobsHotel3Tests.NaBoravku(fd, ids(1)), grupa)))
            Assert.Equal({"3", "3"}, ids.Select(Function(id) CStr(JobsHotel3Tests.Termin(fd, id)("MyStatusStavkeID"))))
            fd.Close()
        End Using
    End Sub

    ' The real estate recapitulation (btnRealIzvjestaji_Rekapitulacija, submenu "izvjestaji"): the screen lists the objects
    ' saved through their list; the period "1/1/2009 to today" sets its dates; Print shows the report of the focused object.
    <Fact>
    Public Sub RealRekapitulacijaListsTheObjectsAndPrintsTheChosenObjectsPeriod()
        Using f = JobsHotelTests.Glavna()
            Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
            For Each par In {({"1", "Poslovni centar"}), ({"2", "Stambena zgrada"})}
                Klik(o.btnNovi)
                o.txtID.Text = par(0)
                o.txtNaziv.Text = par(1)
                o.cboSkladiste.EditValue = 10
                Klik(o.btnPrintaj)
            Next
            o.Close()
            Dim u = Otvori(Of RealUpitnaForm)(f, f.rpREAL, f.btnRealIzvjestaji_Rekapitulacija)
            Assert.Equal({"Poslovni centar", "Stambena zgrada"}, JobsHotelTests.Redovi(u.GView).Select(Function(r) CStr(r("OB_NAZIV"))).OrderBy(Function(x) x))
            Assert.Equal({New Date(Today.Year, 1, 1), Today}, {CDate(u.deOdDatuma.EditValue), CDate(u.deDodatuma.EditValue)})
            ' Preset E (1/1/2009 to today); JobsDatumiTests.RealRekapitulacijaPresetsSetTheirPeriods picks each of A to H.
            u.cboPeriodi.SelectedIndex = 4
            Assert.Equal({New Date(2009, 1, 1), Today}, {CDate(u.deOdDatuma.EditValue), CDate(u.deDodatuma.EditValue)})
            u.GView.FocusedRowHandle = 1
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrint)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            u.Close()
        End Using
    End Sub

    ' The individual consumption of a kind (realIPStruja ... realIPHladjenje, one screen): premises 101 with a power and a
    ' water meter, 201 with a power meter; a new period of power makes a reading for each power meter; one reading's states
    ' saved, the other deleted (asked first: yes); the water's screen lists only the water meter; a yearly charge needs its
    ' service.
    <Fact>
    Public Sub RealIndividualnaPotrosnjaMakesAReadingForEachMeterOfItsKindAndSavesAndDeletesThem()
        Using f = JobsHotelTests.Glavna()
            Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
            Klik(o.btnNovi)
            o.txtID.Text = "1"
            o.txtNaziv.Text = "Poslovni centar"
            o.cboSkladiste.EditValue = 10
            Klik(o.btnPrintaj)
            o.Close()
            Dim p = Otvori(Of PoslovniProstoriForm)(f, f.rpREAL, f.realPoslovni)
            For Each par In {({"101", "E-101", "V-101"}), ({"201", "E-201", ""})}
                Klik(p.btnNovi)
                p.txtBroj.Text = par(0)
                p.txtNaziv.Text = "Ured " & par(0)
                p.cePovrsina.EditValue = 40D
                p.cboObrJed.EditValue = "1"
                p.txtBrojiloStruja.Text = par(1)
                p.txtBrojiloVoda.Text = par(2)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            Next
            p.Close()
            Dim ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPStruja)
            Assert.Equal({"-SVA-", "E-101", "E-201"}, JobsHotelTests.Redovi(ip.GVBrojilo).Select(Function(r) CStr(r("BROJILO"))).OrderBy(Function(x) x, StringComparer.Ordinal))
            Klik(ip.btnNovi)
            ip.seMjesec.EditValue = 11
            ip.seGodina.EditValue = Today.Year
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnNewSave)))
            ' The list follows the focused meter (the first); "-SVA-" (all meters) lists each.
            Assert.Equal({"E-101"}, JobsHotelTests.Redovi(ip.GVStavke).Select(Function(r) CStr(r("BROJILO"))))
            ip.GVBrojilo.FocusedRowHandle = 2
            Dim redovi = JobsHotelTests.Redovi(ip.GVStavke)
            Assert.Equal({"101:E-101", "201:E-201"}, redovi.Select(Function(r) CStr(r("PP_BROJ")) & ":" & CStr(r("BROJILO"))).OrderBy(Function(x) x))
            ip.GVStavke.FocusedRowHandle = redovi.FindIndex(Function(r) CStr(r("BROJILO")) = "E-201")
            Klik(ip.btnIzmjeni)
            ip.ceStanje.EditValue = 1520.5D
            ip.ceStanje2.EditValue = 300D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnPrintaj)))
            ip.GVStavke.FocusedRowHandle = JobsHotelTests.Redovi(ip.GVStavke).FindIndex(Function(r) CStr(r("BROJILO")) = "E-101")
            Assert.Equal(1, JobsHotelTests.Da(Sub() Klik(ip.btnBrisi)))
            ip.Close()
            ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPStruja)
            ip.GVBrojilo.FocusedRowHandle = 2
            Dim r1 = JobsHotelTests.Redovi(ip.GVStavke).Single()
            Assert.Equal({"E-201", "11", "1520.5", "300"}, {CStr(r1("BROJILO")), CStr(r1("IP_MJESEC")), CDec(r1("IP_STANJE")).ToString(Globalization.CultureInfo.InvariantCulture), CDec(r1("IP_STANJE2")).ToString("0.###", Globalization.CultureInfo.InvariantCulture)})
            ip.Close()
            ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPVoda)
            Assert.Equal({"-SVA-", "V-101"}, JobsHotelTests.Redovi(ip.GVBrojilo).Select(Function(r) CStr(r("BROJILO"))).OrderBy(Function(x) x, StringComparer.Ordinal))
            Assert.Equal(0, ip.GVStavke.RowCount)
            ip.Close()
            ' The yearly charges: a new year without its service is not made (the panel stays open).
            ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPGodisnji)
            Klik(ip.btnNovi)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnNewSave)))
            Assert.True(ip.GPNew.Visible)
            ip.Close()
        End Using
    End Sub

End Class
