Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The real estate's turnover and yearly charges (realIPPromet, realIPGodisnji) and a lease contract's alerts, Eurostat
' amounts and documents in its edit (realUgovori): started as JobsServisTests starts the REAL page (its seed, main window,
' property), the ribbon click of MainForm opens the screen, and the stand-in cloud server
' (stubs/CloudServer: Servis.vb, RealPotrosnjaIUgovori.vb) keeps and computes the answers.
Public Class JobsReal2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Seed(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>JobsServisTests' seed with two services (articles of kind 347) for the yearly charges.</summary>
    Private Shared Function Seed() As String
        Dim folder = JobsServisTests.Podaci()
        File.WriteAllText(Path.Combine(folder, "Artikli.xml"), "<Artikli><tblArtikli><ART_SIFRA>S1</ART_SIFRA><ART_NAZIV>Odrzavanje</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA><ART_TARIFA>E</ART_TARIFA><ART_VRSTA>347</ART_VRSTA><ART_AKTIVNO>true</ART_AKTIVNO></tblArtikli>" &
                          "<tblArtikli><ART_SIFRA>S2</ART_SIFRA><ART_NAZIV>Parking</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA><ART_TARIFA>E</ART_TARIFA><ART_VRSTA>347</ART_VRSTA><ART_AKTIVNO>true</ART_AKTIVNO></tblArtikli></Artikli>")
        Return folder
    End Function

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsReal2Docs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0 : GL_REAL = 0 : GL_BUILD = 0 : GL_SERVISI = 0 : GL_HOTEL = 0
    End Sub

    ''' <summary>A property with the premises 101, 201 and 301 and the lease contract U-1 (tenant K1) that holds 101 and 201, all through their screens.</summary>
    Private Shared Sub Najam(ByVal f As MainForm)
        JobsServisTests.RealObjekat(f, "1", "Poslovni centar")
        Dim p = Otvori(Of PoslovniProstoriForm)(f, f.rpREAL, f.realPoslovni)
        For Each broj In {"101", "201", "301"}
            Klik(p.btnNovi)
            p.txtBroj.Text = broj
            p.txtNaziv.Text = "Ured " & broj
            p.cePovrsina.EditValue = 40D
            p.cboObrJed.EditValue = "1"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
        Next
        p.Close()
        For Each par In {Tuple.Create(f.realVrsteDjelatnosti, "Trgovina"), Tuple.Create(f.realVrsteIzvedbe, "Kljuc u ruke")}
            Dim v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, par.Item1)
            Klik(v.btnNovi)
            CType(v.GCUredi.DataSource, DataTable).Rows(0)(1) = par.Item2
            Klik(v.btnSnimi)
            v.Close()
        Next
        Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
        Klik(u.btnNovi)
        u.txtBroj.Text = "U-1"
        u.deDatum.EditValue = Today
        u.deDatumPocetka.EditValue = Today
        u.txtPartner.Text = "K1"
        u.cboVrstaDjelatnosti.EditValue = CType(u.cboVrstaDjelatnosti.Properties.DataSource, DataTable).Rows(0)("VD_ID")
        u.cboVrstaFakturisanja.EditValue = 0S
        u.cboStatus.EditValue = 1S
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnIzmjeni)))
        u.xTC.SelectedTabPage = u.xTPProstori
        For Each broj In {"101", "201"}
            Klik(u.btnNoviPos)
            u.cboPoslovni.EditValue = CType(u.cboPoslovni.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("PP_BROJ")) = broj)("PP_ID")
            u.ceFakturnaPovrsina.EditValue = 40D
            u.cboVrstaIzvedbe.EditValue = CType(u.cboVrstaIzvedbe.Properties.DataSource, DataTable).Rows(0)(0)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnNoviPos)))
        Next
        u.Close()
    End Sub

    ' The turnover (realIPPromet) and yearly charges (realIPGodisnji) of the property: a new month of turnover makes a row for
    ' each leased premises (101, 201 of U-1; not 301) with the contract and tenant; 101's turnover and percent saved are
    ' read back; a yearly charge without its service is not made, with the service S1 in the amount kind a row each.
    <Fact>
    Public Sub RealTurnoverAndYearlyChargesMakeARowForEachLeasedPremises()
        Using f = JobsServisTests.Glavna()
            Najam(f)
            Dim ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPPromet)
            Klik(ip.btnNovi)
            ip.seMjesec.EditValue = 11
            ip.seGodina.EditValue = Today.Year
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnNewSave)))
            Dim redovi = JobsHotelTests.Redovi(ip.GVStavke)
            Assert.Equal({"101 U-1 K1 11", "201 U-1 K1 11"}, redovi.Select(Function(r) String.Join(" ", r("PP_BROJ"), r("UG_BROJUGOVORA"), r("IP_PARTNER"), r("IP_MJESEC"))).OrderBy(Function(x) x))
            ip.GVStavke.FocusedRowHandle = redovi.FindIndex(Function(r) CStr(r("PP_BROJ")) = "101")
            Klik(ip.btnIzmjeni)
            ip.ceStanje.EditValue = 12000D
            ip.ceStanje2.EditValue = 5D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnPrintaj)))
            ip.Close()
            ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPPromet)
            Dim r101 = JobsHotelTests.Redovi(ip.GVStavke).Single(Function(r) CStr(r("PP_BROJ")) = "101")
            Assert.Equal({12000D, 5D}, {CDec(r101("IP_STANJE")), CDec(r101("IP_STANJE2"))})
            ip.Close()
            ip = Otvori(Of IndividualnaPotrosnjaForm)(f, f.rpREAL, f.realIPGodisnji)
            Klik(ip.btnNovi)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnNewSave)))
            Assert.True(ip.GPNew.Visible)
            ip.cboUsluga.EditValue = "S1"
            ip.cboVrstaUsluge.EditValue = 1S
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(ip.btnNewSave)))
            Assert.False(ip.GPNew.Visible)
            Assert.Equal({"101 S1 KM", "201 S1 KM"}, JobsHotelTests.Redovi(ip.GVStavke).Select(Function(r) String.Join(" ", r("PP_BROJ"), r("IP_UREDJAJ"), r("IP_STANJE2"))).OrderBy(Function(x) x))
            ip.Close()
        End Using
    End Sub

    ' A lease contract's documents (realUgovori, Izmjeni, its Dokumenti page's new document): two files given to U-1 (its name and
    ' the file's extension) and one of a type the program refuses (.exe: the warning); U-1 lists the two, U-2 none.
    <Fact>
    Public Sub RealContractDocumentsListTheFilesGivenToTheContract()
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsReal2Dok_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "ugovor.txt"), "Ugovor o zakupu")
        File.WriteAllText(Path.Combine(folder, "aneks.pdf"), "%PDF-1.4")
        File.WriteAllText(Path.Combine(folder, "alat.exe"), "MZ")
        Using f = JobsServisTests.Glavna()
            Najam(f)
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            DrugiUgovor(u)
            u.GView.FocusedRowHandle = JobsHotelTests.Redovi(u.GView).FindIndex(Function(r) CStr(r("UG_BROJUGOVORA")) = "U-1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnIzmjeni)))
            u.xTC.SelectedTabPage = u.xTPDokumenti
            For Each ime In {"ugovor.txt", "alat.exe", "aneks.pdf"}
                Assert.Equal(If(ime.EndsWith(".exe"), 1, 0), JobsAlatiTests.IzaberiDatoteku(Path.Combine(folder, ime), Sub() Klik(u.cmdNoviDok)).Count)
            Next
            Dim id = CStr(JobsHotelTests.Redovi(u.GView).Single(Function(r) CStr(r("UG_BROJUGOVORA")) = "U-1")("UG_ID"))
            Assert.Equal({id & ".pdf", id & ".txt"}, JobsHotelTests.Redovi(u.GVDokumenti).Select(Function(r) CStr(r("Naziv"))).OrderBy(Function(x) x))
            u.Close()
            u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            u.GView.FocusedRowHandle = JobsHotelTests.Redovi(u.GView).FindIndex(Function(r) CStr(r("UG_BROJUGOVORA")) = "U-2")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnIzmjeni)))
            Assert.Equal(0, u.GVDokumenti.RowCount)
            u.Close()
        End Using
    End Sub

    ''' <summary>A second lease contract, U-2 of the tenant K2, of the property, saved through its screen.</summary>
    Private Shared Sub DrugiUgovor(ByVal u As RealUgovoriForm)
        Klik(u.btnNovi)
        u.txtBroj.Text = "U-2"
        u.deDatum.EditValue = Today
        u.deDatumPocetka.EditValue = Today
        u.txtPartner.Text = "K2"
        u.cboVrstaDjelatnosti.EditValue = CType(u.cboVrstaDjelatnosti.Properties.DataSource, DataTable).Rows(0)("VD_ID")
        u.cboVrstaFakturisanja.EditValue = 0S
        u.cboStatus.EditValue = 1S
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
    End Sub

    ' A lease contract's edit (realUgovori, Izmjeni): two alerts (one without its text is refused: the warning) and two
    ' Eurostat amounts saved in U-1's lists come back when U-1 is opened again, and none of them under U-2.
    <Fact>
    Public Sub RealContractEditKeepsItsAlertsAndEurostatAmounts()
        Using f = JobsServisTests.Glavna()
            Najam(f)
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            DrugiUgovor(u)
            Dim ugovor = Sub(broj As String)
                             u.GView.FocusedRowHandle = JobsHotelTests.Redovi(u.GView).FindIndex(Function(r) CStr(r("UG_BROJUGOVORA")) = broj)
                             Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnIzmjeni)))
                         End Sub
            ugovor("U-1")
            u.xTC.SelectedTabPage = u.xTPAlerti
            For Each tekst In {"", "Istek garancije", "Obnova ugovora"}
                Klik(u.cmdNoviAlert)
                u.deAlertiDatum.EditValue = Today.AddDays(30)
                u.txtAlertTekst.Text = tekst
                Assert.Equal(If(tekst = "", 1, 0), ZatvoriPoruke(Sub() Klik(u.cmdNoviAlert)))
                If tekst = "" Then Klik(u.cmdIzmjeniAlert)
            Next
            u.xTC.SelectedTabPage = u.xTPEurostat
            For Each iznos In {2.5D, 3.1D}
                Klik(u.cmdNoviEurostat)
                u.ceEurostatIznos.EditValue = iznos
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.cmdNoviEurostat)))
            Next
            u.Close()
            u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            ugovor("U-1")
            Assert.Equal({"Istek garancije", "Obnova ugovora"}, JobsHotelTests.Redovi(u.GVAlerti).Select(Function(r) CStr(r("AL_TEKST"))).OrderBy(Function(x) x))
            Assert.Equal({2.5D, 3.1D}, JobsHotelTests.Redovi(u.GVEurostat).Select(Function(r) CDec(r("UGE_IZNOS"))).OrderBy(Function(x) x))
            Klik(u.btnIzlaz)
            ugovor("U-2")
            Assert.Equal({0, 0}, {u.GVAlerti.RowCount, u.GVEurostat.RowCount})
            u.Close()
        End Using
    End Sub

    ' A lease contract's premises deleted in its edit (realUgovori, Izmjeni, the premises' Delete key) on a row other than the
    ' contract's own row in the contracts' list, then the contract saved: the list still shows U-1 and U-2, each once.
    <Fact>
    Public Sub RealContractSavedAfterAPremisesDeleteKeepsTheOtherContractsRow()
        Using f = JobsServisTests.Glavna()
            Najam(f)
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            DrugiUgovor(u)
            Dim red = JobsHotelTests.Redovi(u.GView).FindIndex(Function(r) CStr(r("UG_BROJUGOVORA")) = "U-1")
            u.GView.FocusedRowHandle = red
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnIzmjeni)))
            u.xTC.SelectedTabPage = u.xTPProstori
            Assert.True(SacekajDok(Function() u.GWPoslovni.RowCount = 2))
            u.GWPoslovni.FocusedRowHandle = 1 - red
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsDokumenti2Tests.Tipka(u.GWPoslovni, Keys.Delete)))
            Assert.Equal(1, u.GWPoslovni.RowCount)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
            Assert.Equal({"U-1", "U-2"}, JobsHotelTests.Redovi(u.GView).Select(Function(r) CStr(r("UG_BROJUGOVORA"))).OrderBy(Function(x) x))
            u.Close()
        End Using
    End Sub

End Class
