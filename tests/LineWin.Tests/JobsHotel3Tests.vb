Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The hotel's jobs left by JobsHotelTests and JobsHotel2Tests (the front desk's menu: a new stay, a room change and the
' check-outs; the journal's group and invoice marks and its balances) and the service orders' lines made from a norm (SV
' page): started as those classes and JobsServisTests start them (their seeds, main window, property, rooms and stays), the
' ribbon click of MainForm opens the screen, and the stand-in cloud server (stubs/CloudServer: Hotel.vb, Servis.vb) keeps
' and computes the answers.
Public Class JobsHotel3Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsHotelTests.Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsHotel3Docs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0 : GL_REAL = 0 : GL_BUILD = 0 : GL_SERVISI = 0 : GL_HOTEL = 0
    End Sub

    ''' <summary>A person's mouse press on a control at the point (a right click on the scheduler opens its menu).</summary>
    Private Shared Sub Pritisni(ByVal c As Control, ByVal tacka As Drawing.Point, ByVal dugme As MouseButtons)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New MouseEventArgs(dugme, 1, tacka.X, tacka.Y, 0)})
    End Sub

    ''' <summary>The first point of the scheduler where a left click selects what the condition asks for.</summary>
    Private Shared Function Tacka(ByVal sc As DevExpress.XtraScheduler.SchedulerControl, ByVal uslov As Func(Of Boolean)) As Drawing.Point
        For y = 0 To sc.Height Step 7
            For x = 0 To sc.Width Step 3
                Dim t As New Drawing.Point(x, y)
                Pritisni(sc, t, MouseButtons.Left)
                If uslov() Then Return t
            Next
        Next
        Throw New InvalidOperationException("no such point")
    End Function

    ''' <summary>The shown context menus (the runtime keeps its tool strips: the visible context menus among them).</summary>
    Private Shared Function Menii() As List(Of ContextMenuStrip)
        Dim trake = CType(GetType(ToolStripManager).GetField("toolstrips", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), IEnumerable)
        Return trake.Cast(Of WeakReference)().Select(Function(w) TryCast(w.Target, ContextMenuStrip)).Where(Function(m) m IsNot Nothing AndAlso m.Visible).ToList()
    End Function

    ''' <summary>Right-clicks the scheduler at the point and gives the texts of the menu it shows, then closes it.</summary>
    Friend Shared Function StavkeMenija(ByVal sc As Control, ByVal tacka As Drawing.Point) As List(Of String)
        Pritisni(sc, tacka, MouseButtons.Right)
        Dim m = Menii()
        Dim tekstovi = m.SelectMany(Function(x) x.Items.Cast(Of ToolStripItem)()).Select(Function(i) i.Text).ToList()
        m.ForEach(Sub(x) x.Close())
        Return tekstovi
    End Function

    ''' <summary>Right-clicks the scheduler at the point and clicks the menu's item of the text (the menu closed first).</summary>
    Friend Shared Sub IzMenija(ByVal sc As Control, ByVal tacka As Drawing.Point, ByVal tekst As String)
        Pritisni(sc, tacka, MouseButtons.Right)
        Dim m = Menii()
        Dim stavka = m.SelectMany(Function(x) x.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Text = tekst)
        m.ForEach(Sub(x) x.Close())
        stavka.PerformClick()
    End Sub

    ''' <summary>The stay's appointment on the front desk (its id), or Nothing.</summary>
    Friend Shared Function Termin(ByVal fd As FrontDeskForm, ByVal id As Integer) As DataRow
        Return CType(fd.PosjeteStorage.Appointments.DataSource, DataTable).Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CStr(r("MyStavkaID")) = id.ToString())
    End Function

    ''' <summary>The room's id (resource) on the front desk by its number.</summary>
    Private Shared Function Soba(ByVal fd As FrontDeskForm, ByVal broj As String) As String
        Return CStr(CType(fd.PosjeteStorage.Resources.DataSource, DataTable).Select("MyCaption = '" & broj & "'")(0)("MyId"))
    End Function

    ''' <summary>The point of the stay's box on the front desk.</summary>
    Friend Shared Function NaBoravku(ByVal fd As FrontDeskForm, ByVal id As Integer) As Drawing.Point
        Return Tacka(fd.SC, Function() fd.SC.SelectedAppointments.Count > 0 AndAlso CStr(fd.SC.SelectedAppointments(0).CustomFields("StavkaID")) = id.ToString())
    End Function

    ' The front desk's menu on an empty day of room 102: a new stay opens there (the room and day given), refused without the
    ' guest's name, then saved; its menu's room change (the rooms' dialog) moves it to room 101, which the front desk shows.
    <Fact>
    Public Sub HotelFrontDeskMenuMakesANewStayInTheRoomAndDayAndMovesItToAnotherRoom()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            JobsHotelTests.Boravci(f, {"G1"})
            Dim fd As FrontDeskForm = Nothing
            ZatvoriPoruke(Sub() fd = JobsHotelTests.OtvoriStavku(Of FrontDeskForm)(f, f.rpHOTEL, f.hotFrontDesk))
            Dim s101 = Soba(fd, "101"), s102 = Soba(fd, "102")
            ' An empty day of room 102 three days or more ahead: the menu's new stay.
            Dim t = Tacka(fd.SC, Function() fd.SC.SelectedAppointments.Count = 0 AndAlso fd.SC.SelectedResource IsNot Nothing AndAlso CStr(fd.SC.SelectedResource.Id) = s102 AndAlso fd.SC.SelectedInterval.Start.Date >= Today.AddDays(3))
            Dim dan = fd.SC.SelectedInterval.Start.Date
            Assert.Equal(0, ZatvoriPoruke(Sub() IzMenija(fd.SC, t, LR(1752, -1))))
            Dim w = f.MdiChildren.OfType(Of PosjeteSingleWin)().Single()
            Dim ids As New List(Of Integer)
            w.myCallBack = Sub(id, novi) ids.Add(CInt(id))
            Assert.Equal(s102, CStr(w.gboSoba.EditValue))
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(w.btnSave)))
            w.txtOsobaIme.Text = "Marko Maric"
            w.gboGost.EditValue = "G2"
            w.gboUsluga.EditValue = "N1"
            w.cboDrzava.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnSave)))
            Dim marko = ids.Single()
            Klik(fd.btnRefresh)
            Assert.Equal({s102, dan.ToShortDateString()}, {CStr(Termin(fd, marko)("MyResourceId")), CDate(Termin(fd, marko)("MyStart")).ToShortDateString()})
            ' The room change: the property's rooms listed; room 101 chosen.
            Dim poruke = JobsServisTests.UDijalogu(Of PromjenaSobeForm)(Sub() IzMenija(fd.SC, NaBoravku(fd, marko), LR(1667, -1)),
                                                                     Sub(d)
                                                                         Dim sobe = JobsHotelTests.Redovi(d.GView)
                                                                         Assert.Equal({"101", "102"}, sobe.Select(Function(r) CStr(r("SOB_BROJ"))).OrderBy(Function(x) x))
                                                                         d.GView.FocusedRowHandle = sobe.FindIndex(Function(r) CStr(r("SOB_BROJ")) = "101")
                                                                         Klik(d.btnPromjeni)
                                                                     End Sub)
            Assert.Equal(0, poruke)
            Assert.Equal(s101, CStr(Termin(fd, marko)("MyResourceId")))
            fd.Close()
        End Using
    End Sub

    ' The front desk's check-outs: Ana's stay by the guest's item, room 102 (Marko) by the room's; a checked-out stay's menu
    ' offers no check-out again; the stay's window shows it checked out, leaving today.
    <Fact>
    Public Sub HotelFrontDeskChecksOutAGuestAndARoomAndOffersNoCheckOutAfter()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ids = JobsHotelTests.Boravci(f, {"G1", "G2"})
            Dim fd As FrontDeskForm = Nothing
            ZatvoriPoruke(Sub() fd = JobsHotelTests.OtvoriStavku(Of FrontDeskForm)(f, f.rpHOTEL, f.hotFrontDesk))
            Dim gost = LR(1253, -1) & " " & LR(203, -1), soba = LR(1253, -1) & " " & LR(197, -1)
            Assert.Equal({"2", "2"}, ids.Select(Function(id) CStr(Termin(fd, id)("MyStatusStavkeID"))))
            Assert.Equal(0, ZatvoriPoruke(Sub() IzMenija(fd.SC, NaBoravku(fd, ids(0)), gost)))
            Assert.Equal("3", CStr(Termin(fd, ids(0))("MyStatusStavkeID")))
            Assert.Equal("2", CStr(Termin(fd, ids(1))("MyStatusStavkeID")))
            Dim stavke = StavkeMenija(fd.SC, NaBoravku(fd, ids(0)))
            Assert.DoesNotContain(gost, stavke)
            Assert.DoesNotContain(soba, stavke)
            Assert.Equal(0, ZatvoriPoruke(Sub() IzMenija(fd.SC, NaBoravku(fd, ids(1)), soba)))
            Assert.Equal("3", CStr(Termin(fd, ids(1))("MyStatusStavkeID")))
            fd.Close()
            Dim v As New PosjeteSingleWin With {.MdiParent = f, .MyVrstaPoziva = PosjetaVrstaPoziva.View, .MyID = ids(0)}
            Assert.Equal(0, ZatvoriPoruke(Sub() v.Show()))
            Assert.True(v.ceCheckOut.Checked)
            Assert.Equal(Today, CDate(v.deDoBor.EditValue).Date)
            v.Close()
        End Using
    End Sub

    ''' <summary>Runs the call and answers each modal window it opens: an input box gets the next text and OK; a question yes,
    ''' a message is closed; gives the messages' texts.</summary>
    Private Shared Function Odgovori(ByVal poziv As Action, ParamArray unosi As String()) As List(Of String)
        Dim tekstovi As New List(Of String)
        Dim red As New Queue(Of String)(unosi)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   Dim polja = Kontrole(m).OfType(Of TextBox)().ToList()
                                   Dim dugmad = Kontrole(m).OfType(Of Button)().ToList()
                                   If polja.Count > 0 AndAlso red.Count > 0 Then
                                       polja(0).Text = red.Dequeue()
                                       dugmad.First(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text.Replace("&", "") = "OK").PerformClick()
                                       Exit Sub
                                   End If
                                   tekstovi.Add(String.Join(" | ", m.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(String)).Select(Function(p) CStr(p.GetValue(m)))))
                                   Dim da = dugmad.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return tekstovi
    End Function

    Private Shared Iterator Function Kontrole(ByVal c As Control) As IEnumerable(Of Control)
        For Each d As Control In c.Controls
            Yield d
            For Each k In Kontrole(d)
                Yield k
            Next
        Next
    End Function

    ' The journal's menu: Ana's line put in the group (event) "Sajam" (all lines of her stay take it); Marko's line marked
    ' with invoice 15 (a number that is no number: the warning), then every line with 16 (asked first: yes); the balance of
    ' Ana (guest) and of Marko's room.
    <Fact>
    Public Sub HotelJournalMarksTheGroupAndInvoiceOfItsLinesAndGivesTheBalanceOfAGuestAndARoom()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ids = JobsHotelTests.Boravci(f, {"G1", "G2"})
            JobsHotelTests.Pica(f, ids, {2, 1})
            Dim ev = Otvori(Of EventsForm)(f, f.rpHOTEL, f.hotEvents)
            Klik(ev.btnNovi)
            ev.txtNaziv.Text = "Sajam"
            ev.txtDoDat.EditValue = Today.AddDays(3)
            Klik(ev.btnPrintaj)
            ev.Close()
            Dim z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            Dim gv = CType(z.GControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim linija = Function(id As Integer) JobsHotelTests.Redovi(gv).FindIndex(Function(r) CInt(r("Z_POSS_ID")) = id)
            ' The group menu: no group, then the property's events.
            Assert.Equal({"", "Sajam"}, z.cm_Grupa.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
            gv.FocusedRowHandle = linija(ids(0))
            Assert.Equal(0, ZatvoriPoruke(Sub() z.cm_Grupa.DropDownItems(1).PerformClick()))
            ' The invoice of the current line: first a text that is no number, then 15.
            gv.FocusedRowHandle = linija(ids(1))
            Assert.Equal(1, Odgovori(Sub() z.cboOpcije.EditValue = 3S, "x").Count)
            Assert.Empty(Odgovori(Sub() z.cboOpcije.EditValue = 3S, "15"))
            z.Close()
            z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            gv = CType(z.GControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim redovi = JobsHotelTests.Redovi(gv)
            Assert.Equal({"Sajam", ""}, ids.Select(Function(id) NullToPrazno(redovi(linija(id))("POG_NAZIV"))))
            Assert.Equal({"", "15"}, ids.Select(Function(id) NullToPrazno(redovi(linija(id))("Z_FAKTURA_ID"))))
            ' All lines on the screen: the question (yes), then 16.
            Assert.Single(Odgovori(Sub() z.cboOpcije.EditValue = 4S, "16"))
            Assert.All(JobsHotelTests.Redovi(gv), Sub(r) Assert.Equal("16", NullToPrazno(r("Z_FAKTURA_ID"))))
            ' The balances: Ana's drinks 7.00, room 102's (Marko) 3.50.
            gv.FocusedRowHandle = linija(ids(0))
            Assert.Contains("Saldo: 7.00", Odgovori(Sub() z.cm_Folio_Gost.PerformClick()).Single())
            gv.FocusedRowHandle = linija(ids(1))
            Assert.Contains("Saldo: 3.50", Odgovori(Sub() z.cm_Folio_Soba.PerformClick()).Single())
            z.Close()
        End Using
    End Sub

    ' A service order's lines from a norm (SV): two norms saved through their screen, a vehicle and an order through theirs;
    ' without an order the "from norms" button is off; the order's "from norms" dialog lists both norms and adds the parts
    ' of "Mali servis"; "Zamjena ulja" with the order's lines removed first leaves only its part.
    <Fact>
    Public Sub SVNaloziTakeTheLinesOfANormAndReplaceThemWithAnothersOnRequest()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsServisTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Using f = JobsServisTests.Glavna()
            Dim n = JobsServisTests.Pokreni(Of SVNormativiForm)(f, f.rpSERVISI, f.btnSV_Norme)
            Dim izaberi = Sub(sifra As String, naziv As String) GetType(SVNormativiForm).GetMethod("Sifra_CallBack", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(n, New Object() {sifra, naziv, 0S})
            For Each norma In {({"Mali servis", "D1", "Filter ulja", "1", "D2", "Motorno ulje 5W30", "4.5"}), ({"Zamjena ulja", "D2", "Motorno ulje 5W30", "5"})}
                Klik(n.btnNovi)
                n.txtNaziv.Text = norma(0)
                For i = 1 To norma.Length - 1 Step 3
                    izaberi(norma(i), norma(i + 1))
                    n.GVSta.GetDataRow(n.GVSta.RowCount - 1)("TEM_KOL") = Decimal.Parse(norma(i + 2), Globalization.CultureInfo.InvariantCulture)
                Next
                Assert.Empty(Odgovori(Sub() Klik(n.btnPrintaj)))
            Next
            n.Close()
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
            Assert.Empty(Odgovori(Sub() Klik(v.btnPrintaj)))
            v.Close()
            Dim napusti = Sub(c As Control) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
            Dim o = JobsServisTests.Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, f.btnSV_VelNalozi)
            ' No order yet: nothing to take a norm into.
            Assert.False(o.btnIzNormativa.Enabled)
            JobsServisTests.UDijalogu(Of SVNaloziZag)(Sub() Klik(o.btnNoviNalog),
                                                     Sub(d)
                                                         d.txtVozilo.Text = "SA-123-BC"
                                                         napusti(d.txtVozilo)
                                                         d.txtServiser.Text = "S1"
                                                         napusti(d.txtServiser)
                                                         Klik(d.btnSnimi)
                                                     End Sub)
            Assert.True(SacekajDok(Function() o.GVZag.RowCount = 1 AndAlso o.btnIzNormativa.Enabled))
            Dim stavke = Function() JobsHotelTests.Redovi(o.GVSta).Select(Function(r) String.Join(" ", r("SES_SIFRA"), r("ART_NAZIV"), CDec(r("SES_KOL")).ToString(Globalization.CultureInfo.InvariantCulture))).ToArray()
            Dim norme As List(Of String) = Nothing
            Dim izNorme = Sub(naziv As String, brisi As Boolean)
                              JobsServisTests.UDijalogu(Of SVNaloziIzNormi)(Sub() Klik(o.btnIzNormativa),
                                                                           Sub(d)
                                                                               Dim redovi = JobsHotelTests.Redovi(d.GView)
                                                                               norme = redovi.Select(Function(r) CStr(r("TEM_NAZIV"))).ToList()
                                                                               d.GView.FocusedRowHandle = norme.IndexOf(naziv)
                                                                               d.chkObrisi.Checked = brisi
                                                                               Klik(d.btnKreiraj)
                                                                           End Sub)
                          End Sub
            izNorme("Mali servis", False)
            Assert.Equal({"Mali servis", "Zamjena ulja"}, norme.OrderBy(Function(x) x))
            Assert.Equal({"D1 Filter ulja 1", "D2 Motorno ulje 5W30 4.5"}, stavke())
            izNorme("Zamjena ulja", True)
            Assert.Equal({"D2 Motorno ulje 5W30 5"}, stavke())
            o.Close()
        End Using
    End Sub

    ' The real-estate statistics' premises columns (btnRealExcel): a property with a premises (floor, mark, area) and a kind
    ' of finish made through their screens, a lease contract on it, and in the contract's edit the premises given to it
    ' (refused without its finish: the warning); the statistics show the contract's row with the premises, its finish and
    ' billed area.
    <Fact>
    Public Sub RealExcelShowsTheContractsPremisesWithItsFinishAndBilledArea()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsServisTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Using f = JobsServisTests.Glavna()
            JobsServisTests.RealObjekat(f, "1", "Poslovni centar")
            Dim p = Otvori(Of PoslovniProstoriForm)(f, f.rpREAL, f.realPoslovni)
            Klik(p.btnNovi)
            p.txtBroj.Text = "101"
            p.txtNaziv.Text = "Ured prizemlje"
            p.cePovrsina.EditValue = 45.5D
            p.sbEtaza.EditValue = 2
            p.txtOznaka.Text = "A-101"
            p.cboObrJed.EditValue = "1"
            Assert.Empty(Odgovori(Sub() Klik(p.btnPrintaj)))
            Klik(p.btnIzlaz)
            p.Close()
            For Each par In {Tuple.Create(f.realVrsteDjelatnosti, "Trgovina"), Tuple.Create(f.realVrsteIzvedbe, "Kljuc u ruke")}
                Dim v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, par.Item1)
                Klik(v.btnNovi)
                CType(v.GCUredi.DataSource, DataTable).Rows(0)(1) = par.Item2
                Klik(v.btnSnimi)
                v.Close()
            Next
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            u.GWObjekti.FocusedRowHandle = JobsHotelTests.Redovi(u.GWObjekti).FindIndex(Function(r) CStr(r("OB_ID")) = "1")
            Klik(u.btnNovi)
            u.txtBroj.Text = "U-1"
            u.deDatum.EditValue = Today
            u.deDatumPocetka.EditValue = Today
            u.txtPartner.Text = "K1"
            GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(u.txtPartner, New Object() {EventArgs.Empty})
            u.cboVrstaDjelatnosti.EditValue = CType(u.cboVrstaDjelatnosti.Properties.DataSource, DataTable).Rows(0)("VD_ID")
            u.cboVrstaFakturisanja.EditValue = 0S
            u.cboStatus.EditValue = 1S
            Assert.Empty(Odgovori(Sub() Klik(u.btnPrintaj)))
            Assert.Empty(Odgovori(Sub() Klik(u.btnIzmjeni)))
            u.xTC.SelectedTabPage = u.xTPProstori
            Klik(u.btnNoviPos)
            u.cboPoslovni.EditValue = CType(u.cboPoslovni.Properties.DataSource, DataTable).Rows(0)("PP_ID")
            u.ceFakturnaPovrsina.EditValue = 40D
            Assert.Single(Odgovori(Sub() Klik(u.btnNoviPos)))
            u.cboVrstaIzvedbe.EditValue = CType(u.cboVrstaIzvedbe.Properties.DataSource, DataTable).Rows(0)(0)
            Assert.Empty(Odgovori(Sub() Klik(u.btnNoviPos)))
            Assert.Equal({"101 Ured prizemlje Kljuc u ruke"}, JobsHotelTests.Redovi(u.GWPoslovni).Select(Function(r) String.Join(" ", r("PP_BROJ"), r("PP_NAZIV"), r("VI_NAZIV"))))
            u.Close()
            Dim s = Otvori(Of RealReportForm)(f, f.rpREAL, f.btnRealExcel)
            Dim red = CType(s.PivotGrid.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()
            Assert.Equal({"U-1", "Ured prizemlje", "2", "A-101", "Kljuc u ruke"}, {"UGOVOR", "PROSTOR", "ETAZA", "OZNAKA", "VRSTAIZVEDBE"}.Select(Function(k) CStr(red(k))))
            Assert.Equal({45.5D, 40D}, {CDec(red("POVRSINA")), CDec(red("FAKTURNAPOVRSINA"))})
            s.Close()
        End Using
    End Sub

End Class
