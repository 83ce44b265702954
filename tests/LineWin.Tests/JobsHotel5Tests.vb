Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The prints and checks that the stand-in server now works out from what was kept (the hotel's,
' travel orders', production's and service's part: stubs/CloudServer/IspisiHotelaIUgovora.vb, Proizvodnja.vb): each job run through
' its screen as a person runs it, its data saved through the program, the print read from its preview (its PDF) or the
' screen's own grid.
Public Class JobsHotel5Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Path.Combine(Path.GetTempPath(), "JobsHotel5Docs_" & Guid.NewGuid().ToString("N")) & "\"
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
        GL_ROBNO = 0
        GL_PRO = 0
        GL_REAL = 0
        GL_BUILD = 0
        GL_SERVISI = 0
    End Sub

    ' The truck travel orders (AL page): two saved, the print of the focused one (ALPutniVozilaTeretniReport,
    ' PutniTeretni_Print) shows its number, driver, route and vehicle, not the other's.
    <Fact>
    Public Sub TruckTravelOrderPrintShowsItsNumberDriverRouteAndVehicle()
        Pokreni(JobsAlatiTests.Podaci())
        Using f As New MainForm
            Dim t = JobsFUPlaTests.Pokreni(Of PutniVozilaTeretniForm)(f, f.rpALATI, f.ALPutniTeretni)
            Dim brojevi As New List(Of String)
            For Each par In {({"Mujo Mujic", "Sarajevo - Split", "MAN TGX", "TG-123"}), ({"Suljo Suljic", "Mostar - Zagreb", "Volvo FH", "VO-456"})}
                Klik(t.btnNovi)
                brojevi.Add(t.txtPV_BROJ.Text)
                t.txtPV_VOZAC.Text = par(0) : t.txtPV_RELACIJA.Text = par(1) : t.txtPV_VOZILO.Text = par(2) : t.txtPV_REGISTRACIJA.Text = par(3)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(t.btnIzmjeni)))
            Next
            t.GView.FocusedRowHandle = t.GView.LocateByValue(0, t.colPV_BROJ, brojevi(0))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(t.btnPrintaj))
            For Each vrijednost In {brojevi(0), "Mujo Mujic", "Sarajevo - Split", "MAN TGX", "TG-123"}
                Assert.Contains(vrijednost, tekst)
            Next
            Assert.DoesNotContain("Suljo", tekst)
            t.Close()
        End Using
    End Sub

    ' The hotel journal's print (HotelZurnalForm's print menu, Zurnal_Print): the day's minibar drinks of two stays print
    ' with their guests, room and service in the whole journal and among the extras, none among the cash desk's lines.
    <Fact>
    Public Sub HotelJournalPrintShowsTheDaysLinesOfTheChosenSource()
        Pokreni(JobsHotelTests.Skladista())
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            JobsHotelTests.Pica(f, JobsHotelTests.Boravci(f, {"G1", "G2"}), {2, 1})
            Dim z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            For Each stavka In {z.print_Zurnal, z.print_Extra}
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(stavka))
                ' (a cell's words wrap: each word on its own)
                For Each vrijednost In {"Ana", "Anic", "Marko", "Maric", "Mineralna", "101", "102"}
                    Assert.Contains(vrijednost, tekst)
                Next
            Next
            Assert.DoesNotContain("Anic", JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(z.print_Blagajna)))
            z.Close()
        End Using
    End Sub

    ' The hotel's resources with overbooking (ResourcesForm, ceOverBooking): two stays in room 101 today leave its
    ' type and category no free room today (two rooms, two stays) and room 101 overbooked by one; tomorrow both are free.
    <Fact>
    Public Sub HotelResourcesOverbookingCountsTheStaysAgainstTheRooms()
        Pokreni(JobsHotelTests.Skladista())
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            ' Each walk-in takes the first room of the list: both in 101.
            JobsHotelTests.Boravci(f, {"G1"})
            JobsHotelTests.Boravci(f, {"G2"})
            Dim r = Otvori(Of ResourcesForm)(f, f.rpHOTEL, f.hotResources)
            Dim zbir = Function(uslov As Func(Of DataRow, Boolean)) CType(r.PG.DataSource, DataTable).Rows.Cast(Of DataRow)().Where(uslov).Sum(Function(x) CInt(x("Brojac")))
            r.ceOverBooking.Checked = True
            Assert.Equal(0, zbir(Function(x) CDate(x("Datum")).Date = Today))
            Assert.Equal(2, zbir(Function(x) CDate(x("Datum")).Date = Today.AddDays(1)))
            r.ceSobe.Checked = True
            Assert.Equal(-1, zbir(Function(x) CDate(x("Datum")).Date = Today AndAlso CStr(x("Broj")) = "101"))
            Assert.Equal(1, zbir(Function(x) CDate(x("Datum")).Date = Today AndAlso CStr(x("Broj")) = "102"))
            r.Close()
        End Using
    End Sub

    ' A norm's print (PRO page NormativiForm, btnPrint -> RMNormativReport, Report_Normativ): the norm of A1 saved with its
    ' two materials prints the product and both materials.
    <Fact>
    Public Sub NormPrintShowsTheProductAndItsMaterials()
        Pokreni(JobsAlatiTests.Podaci())
        JobsAlatiTests.Sifre()
        GL_PRO = 1
        Using f As New MainForm
            Dim h = f.Handle
            ' With its handle before it loads (as JobsAlatiTests' splits): Mono runs Invoke on the caller without one.
            Dim s = Otvori(Of NormativiForm)(f, f.rpPRO, f.btnPRONormativi)
            Dim hs = s.Handle
            Dim n = JobsAlatiTests.Ucitaj(s)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Klik(n.btnNovoZaglavlje)
            Assert.True(JobsAlatiTests.Unesi(n.txtSifra2, "A1"))
            Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(n.btnSnimiZag)))
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso CInt(n.GVZag.GetFocusedRowCellValue(n.colNOZ_ID)) > 0))
            Klik(n.btnNovaStavka)
            For Each st In {({"A2", 0.6D}), ({"A3", 0.4D})}
                Assert.True(JobsAlatiTests.Unesi(n.txtSifra, st(0)))
                n.ceKolicina.EditValue = st(1)
                Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(n.btnSnimiSta)))
                Assert.True(SacekajDok(Function() Enumerable.Range(0, n.GVSta.RowCount).All(Function(i) CInt(n.GVSta.GetRowCellValue(i, n.colNOS_ID)) > 0)))
            Next
            Klik(n.btnOtkaziSta)
            Sacekaj(10)
            n.Close()
            ' Reopened, as a person comes back to print: the norm and its two lines.
            s = Otvori(Of NormativiForm)(f, f.rpPRO, f.btnPRONormativi)
            hs = s.Handle
            n = JobsAlatiTests.Ucitaj(s)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso n.GVSta.RowCount = 2 AndAlso n.btnPrint.Enabled))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(n.btnPrint))
            For Each vrijednost In {"A1", "Mlijeko", "A2", "Hljeb", "A3", "Kutija"}
                Assert.Contains(vrijednost, tekst)
            Next
            n.Close()
        End Using
    End Sub

    ''' <summary>A production warehouse (3) beside the wholesale one, the user's right on it, and the articles' prices there.</summary>
    Private Shared Function Proizvodnja() As String
        Dim folder = JobsAlatiTests.Podaci()
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), "<Sklad><tblSklad><SKL_ID>1</SKL_ID><SKL_NAZIV>Veleprodaja centar</SKL_NAZIV><SKL_VRSTA_SKLADISTA>1</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>1</SKL_AKTIVNO><SKH_OBRJED>1</SKH_OBRJED></tblSklad>" &
                          "<tblSklad><SKL_ID>3</SKL_ID><SKL_NAZIV>Pogon proizvodnje</SKL_NAZIV><SKL_VRSTA_SKLADISTA>3</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>1</SKL_AKTIVNO><SKH_OBRJED>1</SKH_OBRJED></tblSklad></Sklad>")
        File.WriteAllText(Path.Combine(folder, "SkladUserRights.xml"), "<SkladUserRights><tblSkladUserRights><SUR_ID>1</SUR_ID><SUR_USERID>" & GetUser.UserID & "</SUR_USERID><SUR_SKLADISTE>1</SUR_SKLADISTE><SUR_VRSTAPRAVA>4</SUR_VRSTAPRAVA></tblSkladUserRights>" &
                          "<tblSkladUserRights><SUR_ID>2</SUR_ID><SUR_USERID>" & GetUser.UserID & "</SUR_USERID><SUR_SKLADISTE>3</SUR_SKLADISTE><SUR_VRSTAPRAVA>4</SUR_VRSTAPRAVA></tblSkladUserRights></SkladUserRights>")
        File.WriteAllText(Path.Combine(folder, "SkladCijene_Stream.xml"), "<SkladCijene_Stream>" & String.Concat(From s In {1, 3} From a In {({"A1", "8", "10", "11.70"}), ({"A2", "4", "5", "5.85"})}
                                                                                                       Select String.Format("<tblSkladCijene><SKC_SKLADISTE>{0}</SKC_SKLADISTE><SKC_SIFRA>{1}</SKC_SIFRA><SKC_NC>{2}</SKC_NC><SKC_CIJENABEZ>{3}</SKC_CIJENABEZ><SKC_CIJENASA>{4}</SKC_CIJENASA><SKC_AKTIVNO>true</SKC_AKTIVNO></tblSkladCijene>", s, a(0), a(1), a(2), a(3))) & "</SkladCijene_Stream>")
        Return folder
    End Function

    ' A work order's number (PRO page RadniNalogForm, DaLiRadniNalogSaOvimBrojemVecPostoji, a check that never
    ' fired): order 1 of production warehouse 3 saved, a second order under the same number is refused with a warning and
    ' not saved; under number 2 it saves.
    <Fact>
    Public Sub WorkOrderUnderAnotherOrdersNumberIsRefused()
        Pokreni(Proizvodnja())
        JobsAlatiTests.Sifre()
        classTarife.QueueTarife(1)
        GL_ROBNO = 1
        GL_PRO = 1
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = JobsAlatiTests.Pokreni(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Sacekaj(5)
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            For Each par In {({"1", "0", "1"}), ({"1", "1", "1"}), ({"2", "0", "2"})}
                ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
                r.LookUpSkladistaNa.EditValue = 3S
                Assert.Equal(1, JobsProizvodnjaTests.Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
                r.txtBroj.Text = par(0)
                Assert.True(JobsProizvodnjaTests.Ucitan(r))
                Assert.Equal(CInt(par(1)), ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
                If par(1) = "1" Then ZatvoriPoruke(Sub() Klik(r.btnOtkaziZag))
                ' Each saved order with its server id (the save's answer handled before the screen closes).
                Assert.True(SacekajDok(Function() r.GVZag.RowCount = CInt(par(2)) AndAlso Enumerable.Range(0, r.GVZag.RowCount).All(Function(i) CInt(r.GVZag.GetRowCellValue(i, r.colRMZ_ID)) > 0)))
            Next
            JobsHotelTests.SacekajUcitavanja()
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' The produced articles (PRO page btnPROPrizvedeniArtikli -> RMPrometArtikalaUpitna, print RMProizvedeniArtikliReport,
    ' Report_ProizvedeniArtikli): a work order of production warehouse 3 saved with product A1 10 prints A1 under its
    ' warehouse with its retail value there (10 x 11.70).
    <Fact>
    Public Sub ProducedArticlesPrintShowsTheWorkOrdersProduct()
        Pokreni(Proizvodnja())
        JobsAlatiTests.Sifre()
        classTarife.QueueTarife(1)
        GL_ROBNO = 1
        GL_PRO = 1
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = JobsAlatiTests.Pokreni(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Sacekaj(5)
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.LookUpSkladistaNa.EditValue = 3S
            Assert.Equal(1, JobsProizvodnjaTests.Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
            r.txtBroj.Text = "7"
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetRowCellValue(0, r.colRMZ_ID)) > 0))
            JobsHotelTests.SacekajUcitavanja()
            ZatvoriPoruke(Sub() r.Close())
            Dim p = Otvori(Of RMPrometArtikalaUpitna)(f, f.rpPRO, f.btnPROPrizvedeniArtikli)
            JobsDokumenti2Tests.Ucitana(p)
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrintaj))
            For Each vrijednost In {"Pogon proizvodnje", "A1", "Mlijeko", FormatNumber(117, 2)}
                Assert.Contains(vrijednost, tekst)
            Next
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ''' <summary>Runs the call; the file dialog it opens gets the path and its Open button, any other modal window is closed.</summary>
    Private Shared Sub IzaberiDatoteku(ByVal dijalog As FileDialog, ByVal putanja As String, ByVal poziv As Action)
        Dim polje = Function(ime As String) CType(GetType(FileDialog).GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dijalog), Control)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   If polje("fileNameComboBox") IsNot Nothing AndAlso polje("fileNameComboBox").FindForm() Is m Then
                                       polje("fileNameComboBox").Text = putanja
                                       CType(polje("openSaveButton"), Button).PerformClick()
                                   Else
                                       m.Close()
                                   End If
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
    End Sub

    ' An invoices' file imported (VP page FaktureForm, import menu "Import faktura", Fakture_ImportServis) in the program's
    ' own format (headers "Zaglavlja" and lines "Stavke" by zagid, as xxForma writes its sample file): beside an invoice
    ' made from an order, the file's invoice 77/26 of buyer K1 is listed with its two lines and their values.
    <Fact>
    Public Sub InvoiceImportedFromAFileIsListedWithItsLines()
        Pokreni(JobsDokumenti2Tests.Podaci())
        JobsDokumenti2Tests.Sifre()
        JobsDokumenti2Tests.Narudzba()
        Dim ds As New DataSet("Fakture")
        Dim z = ds.Tables.Add("Zaglavlja")
        For Each k In {"zagid", "skladiste", "vrstadokumenta"}
            z.Columns.Add(k, GetType(Integer))
        Next
        z.Columns.Add("datumdokumenta", GetType(Date))
        For Each k In {"brojdokumenta", "obracunskajedinica", "kupac", "napomena"}
            z.Columns.Add(k)
        Next
        z.Rows.Add(1, 1, 21, Today, "77/26", "1", "K1", "Iz fajla")
        Dim st = ds.Tables.Add("Stavke")
        st.Columns.Add("zagid", GetType(Integer)) : st.Columns.Add("sifra") : st.Columns.Add("tarifa")
        For Each k In {"izlaz", "vpc", "mpc", "popustpos"}
            st.Columns.Add(k, GetType(Decimal))
        Next
        st.Rows.Add(1, "A1", "E", 2D, 10D, 11.7D, 0D)
        st.Rows.Add(1, "A2", "E", 3D, 5D, 5.85D, 10D)
        Dim fajl = Path.Combine(Path.GetTempPath(), "JobsHotel5Fakture_" & Guid.NewGuid().ToString("N") & ".xml")
        ds.WriteXml(fajl, XmlWriteMode.WriteSchema)
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsDokumenti2Tests.Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsDokumenti2Tests.KlikStavke(nar.btnServisFaktura)))
            ZatvoriPoruke(Sub() nar.Close())
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            JobsDokumenti2Tests.Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
            IzaberiDatoteku(fak.OFD, fajl, Sub() JobsDokumenti2Tests.KlikStavke(fak.btnImportFakture))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2))
            fak.GVZag.FocusedRowHandle = fak.GVZag.LocateByValue(0, fak.colRMZ_DOK, "77/26")
            Assert.Equal("K1", CStr(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_PARTNER)))
            ' 2 x 11.70 and 3 x 5.85 less 10 %.
            Assert.Equal(23.4D + 15.8D, CDec(fak.GVZag.GetFocusedRowCellValue(fak.colMPV)))
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
            Assert.Equal({2D, 3D}, {"A1", "A2"}.Select(Function(a) CDec(fak.GVSta.GetRowCellValue(fak.GVSta.LocateByValue(0, fak.colRMS_SIFRA, a), "RMS_IZLAZ"))))
            Sacekaj(5)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
        File.Delete(fajl)
    End Sub

    ' A service work order's print (VP page RadniNalogServisaForm, Print -> RMRadniNalogServisiranja,
    ' Report_RadniNaloziServisa): the order of client K1 and servicer S1 with its mark and two parts prints both names, the
    ' mark and the parts.
    <Fact>
    Public Sub ServiceWorkOrderPrintShowsClientServicerAndParts()
        Pokreni(JobsServisTests.Podaci())
        Using f = JobsServisTests.Glavna()
            Dim n = JobsServisTests.Pokreni(Of RadniNalogServisaForm)(f, f.rpVP, f.btnVPRNServisa)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing AndAlso n.btnNovoZaglavlje.Enabled))
            Klik(n.btnNovoZaglavlje)
            Assert.True(JobsDokumenti2Tests.Unesi(n.txtServiser, "S1"))
            n.LookUpSkladistaNa.EditValue = 1S
            Assert.True(JobsDokumenti2Tests.Unesi(n.txtNarucilac, "K1"))
            n.txtOznaka.Text = "SA-123-BC"
            Klik(n.btnSnimiZag)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso CInt(n.GVZag.GetFocusedRowCellValue(n.colRMZ_ID)) > 0))
            Klik(n.btnNovaStavka)
            For Each s In {({"D1", 1D}), ({"D2", 4.5D})}
                Assert.True(JobsDokumenti2Tests.Unesi(n.txtSifra, s(0)))
                n.ceKolicina.EditValue = s(1)
                Klik(n.btnSnimiSta)
            Next
            Klik(n.btnOtkaziSta)
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(n.GVSta.GetRowCellValue(i, "RMS_ID")) > 0)))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(n.btnPrint))
            For Each vrijednost In {"Kupac", "Serviser Marko", "SA-123-BC", "Filter ulja", "Motorno ulje"}
                Assert.Contains(vrijednost, tekst)
            Next
            n.Close()
        End Using
    End Sub

    ' A vehicle's service history (SERVISI page SVVozila, print menu History -> VozilaHistorijaReport, Report_HistorijaVozila):
    ' the vehicle SA-123-BC and a work order with part D2 (4.5) made through their screens; the history prints the part.
    <Fact>
    Public Sub VehicleHistoryPrintShowsItsWorkOrdersParts()
        Pokreni(JobsServisTests.Podaci())
        Using f = JobsServisTests.Glavna()
            Dim v = JobsServisTests.Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            Klik(v.btnNovi)
            v.txtSasija.Text = "WVWZZZ1KZ"
            v.txtBoja.Text = "Crna"
            v.cboMarka.EditValue = 1
            v.cboOblik.EditValue = 1
            v.cboVrsta.EditValue = 1
            CType(v.GCTablice.DataSource, DataTable).Rows.Add("SA-123-BC", Today)
            CType(v.GCVlasnici.DataSource, DataTable).Rows.Add("K1", Today, "Kupac d.o.o.")
            CType(v.GCVozaci.DataSource, DataTable).Rows.Add("Marko Maric", "", "", "", "")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(v.btnPrintaj)))
            v.Close()
            Dim napusti = Sub(c As Control) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
            Dim n = JobsServisTests.Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, f.btnSV_VelNalozi)
            JobsServisTests.UDijalogu(Of SVNaloziZag)(Sub() Klik(n.btnNoviNalog),
                                                     Sub(d)
                                                         d.txtVozilo.Text = "SA-123-BC"
                                                         napusti(d.txtVozilo)
                                                         d.txtServiser.Text = "S1"
                                                         napusti(d.txtServiser)
                                                         Klik(d.btnSnimi)
                                                     End Sub)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso n.btnNovaStavka.Enabled))
            Assert.Equal(0, JobsServisTests.UDijalogu(Of SVNaloziSta)(Sub() Klik(n.btnNovaStavka),
                                                                     Sub(d)
                                                                         d.txtSifra.Text = "D2"
                                                                         d.ceKolicina.EditValue = 4.5D
                                                                         Klik(d.btnSnimi)
                                                                     End Sub))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1))
            n.Close()
            v = JobsServisTests.Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            Assert.True(SacekajDok(Function() v.GView.RowCount = 1 AndAlso CInt(v.GView.GetFocusedRowCellValue(v.colAUT_ID)) > 0))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(v.PopUpPrint_Historija))
            For Each vrijednost In {"D2", "Motorno", "ulje"}
                Assert.Contains(vrijednost, tekst)
            Next
            v.Close()
        End Using
    End Sub

    ' The hotel's resources with overbooking, then a later end date (ResourcesForm, cboDoDat): the overbooking view stays,
    ' room 101 still overbooked by one today.
    <Fact>
    Public Sub HotelResourcesOverbookingStaysWhenTheEndDateChanges()
        Pokreni(JobsHotelTests.Skladista())
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            JobsHotelTests.Boravci(f, {"G1"})
            JobsHotelTests.Boravci(f, {"G2"})
            Dim r = Otvori(Of ResourcesForm)(f, f.rpHOTEL, f.hotResources)
            Dim zbir = Function(uslov As Func(Of DataRow, Boolean)) CType(r.PG.DataSource, DataTable).Rows.Cast(Of DataRow)().Where(uslov).Sum(Function(x) CInt(x("Brojac")))
            r.ceSobe.Checked = True
            r.ceOverBooking.Checked = True
            r.cboDoDat.EditValue = CDate(r.cboDoDat.EditValue).AddDays(1)
            Assert.Equal(-1, zbir(Function(x) CDate(x("Datum")).Date = Today AndAlso CStr(x("Broj")) = "101"))
            r.Close()
        End Using
    End Sub

End Class
