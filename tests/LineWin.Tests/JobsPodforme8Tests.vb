Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Sub-dialogs reached only from other screens (issue "Every job works"), eighth part: the FEFO book's global change of
' expiry dates and daily control (KnjigaRokovaForm), the construction offer's dynamic plan (BuildPonudeForm) and the touch
' till's "to the room" (TouchPlacanjeForm). The host is opened from its ribbon item, the dialog from the host's own control;
' seeds and screen helpers are the siblings' (JobsAlatiTests, JobsServisTests, JobsKasaTests), called, not copied.
Public Class JobsPodforme8Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsAlatiTests.Podaci(), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The AL page's code lists and a wholesale invoice (A1 2, A2 3) of today, as the FEFO book's test makes them;
    ''' A1 and A2 with a shelf life (the global change offers only such articles); the book opened on its month.</summary>
    Private Shared Function KnjigaSFakturom(ByVal f As MainForm) As KnjigaRokovaForm
        JobsAlatiTests.Sifre()
        For Each sifra In {"A1", "A2"}
            Dim r = classArtikal.cacheArtikli.Rows.Find(sifra)
            r("ART_DANITRAJANJA") = 30
            Using c As New classArtikal
                c.Snimi(r)
            End Using
        Next
        classArtikal.QueueArtikli(1)
        JobsAlatiTests.Faktura(f)
        Dim k = JobsAlatiTests.Pokreni(Of KnjigaRokovaForm)(f, f.rpALATI, f.btnALKnjigaRokova)
        Assert.Equal(2, k.GVSTA.RowCount)
        Return k
    End Function

    Private Shared Function Rok(ByVal v As Object) As Date?
        Return If(NullToPrazno(v) = "", CType(Nothing, Date?), CDate(v).Date)
    End Function

    <Fact>
    Public Sub FefoBookChangesTheExpiryOfTheChosenArticlesLinesAndWarnsOfEmptyFields()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = KnjigaSFakturom(f)
                k.cboOpcije.EditValue = 2S
                Dim p = Application.OpenForms.OfType(Of KnjigaRokovaProjena)().Single()
                Assert.Equal({"A1", "A2"}, CType(p.cboSifra.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("ART_SIFRA"))).OrderBy(Function(x) x))
                ' Only the article given: the warning of the empty fields, the window stays.
                p.cboSifra.EditValue = "A1"
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPromjeni)))
                Assert.False(p.IsDisposed)
                Dim novi = New Date(Today.Year + 1, 3, 31)
                p.deURok.EditValue = novi
                p.cboSkladiste.EditValue = 1
                p.deOdDatumaDokumenta.EditValue = Today.AddDays(-1)
                p.deDoDatumaDokumenta.EditValue = Today.AddDays(1)
                p.txtOdBrojaDokumenta.Text = "1"
                p.txtDoBrojaDokumenta.Text = "5"
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(p.btnPromjeni))
                Assert.Equal(1, poruke.Count)
                Assert.Contains("Promjenjeno 1 zapisa.", poruke(0))
                Assert.True(p.IsDisposed)
                ' The book, refreshed by the change: A1's line has the new expiry, A2's none.
                Assert.Equal(novi, Rok(k.GVSTA.GetRowCellValue(k.GVSTA.LocateByValue(0, k.colSTASIFRA, "A1"), k.colSTAROK)).Value)
                Assert.Null(Rok(k.GVSTA.GetRowCellValue(k.GVSTA.LocateByValue(0, k.colSTASIFRA, "A2"), k.colSTAROK)))
                k.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    <Fact>
    Public Sub FefoDailyControlMarksTheDaysLinesWithoutExpiryAndSetsOne()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = KnjigaSFakturom(f)
                ' A1's line gets an expiry in the book (as the FEFO book's test sets it).
                k.GVSTA.FocusedRowHandle = k.GVSTA.LocateByValue(0, k.colSTASIFRA, "A1")
                Klik(k.cmdModify)
                Dim s = Application.OpenForms.OfType(Of KnjigaRokovaSingle)().Single()
                s.dtRok.EditValue = Today.AddDays(20)
                Klik(s.btnSnimi)
                Klik(k.cmdDnevnaKontrola)
                Dim d = Application.OpenForms.OfType(Of DnevnaKontrolaRokova)().Single()
                Dim status = Function() Enumerable.Range(0, d.GVFAZ.RowCount).ToDictionary(Function(i) CStr(d.GVFAZ.GetRowCellValue(i, d.colRMS_SIFRA)), Function(i) CStr(d.GVFAZ.GetRowCellValue(i, d.colSTATUS)))
                Assert.Equal(2, d.GVFAZ.RowCount)
                Assert.Equal("OK", status()("A1"))
                Assert.Equal("X", status()("A2"))
                ' The line without an expiry gets one from the control's own editor.
                d.GVFAZ.FocusedRowHandle = d.GVFAZ.LocateByValue(0, d.colRMS_SIFRA, "A2")
                Klik(d.cmdModify)
                s = Application.OpenForms.OfType(Of KnjigaRokovaSingle)().Single(Function(x) Not x.IsDisposed)
                s.dtRok.EditValue = Today.AddDays(40)
                Klik(s.btnSnimi)
                Assert.Equal(Today.AddDays(40), Rok(d.GVFAZ.GetFocusedRowCellValue(d.colRMS_ROK)).Value)
                d.Close()
                ' Opened again: both of the day's lines are in order.
                Klik(k.cmdDnevnaKontrola)
                d = Application.OpenForms.OfType(Of DnevnaKontrolaRokova)().Single(Function(x) Not x.IsDisposed)
                Assert.Equal({"OK", "OK"}, status().Values)
                d.Close()
                k.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ''' <summary>Writes a family's table into the seed folder (rows only; each column of its first value's type).</summary>
    Private Shared Sub Pisi(ByVal folder As String, ByVal porodica As String, ByVal tabela As String, ByVal kolone As String(), ByVal redovi As Object()())
        Dim ds As New DataSet(porodica)
        Dim t = ds.Tables.Add(tabela)
        For i = 0 To kolone.Length - 1
            Dim j = i
            t.Columns.Add(kolone(i), redovi.Select(Function(r) r(j)).First(Function(v) Not IsDBNull(v)).GetType())
        Next
        For Each r In redovi
            t.Rows.Add(r)
        Next
        ds.WriteXml(IO.Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
    End Sub

    ''' <summary>Restarts the stand-in server on the seed folder given.</summary>
    Private Sub Posluzi(ByVal folder As String)
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ' BUILD "ponude" -> BuildPonudeForm, its "dynamic plan" button -> BuildDinPlanForm. The offer's lines have no save in the
    ' program (classBuildPonudeSta.Snimi is empty and the contract has no line save): they are the server's seed, two of the
    ' first offer with start and end, one without; the second offer has none (its plan is empty, on today).
    <Fact>
    Public Sub DynamicPlanShowsTheOffersDatedLinesFromItsFirstStart()
        Dim pocetak = New Date(Today.Year, 3, 1)
        Dim folder = JobsServisTests.Podaci()
        Pisi(folder, "PonudeSta", "tblPonudeSta", {"StavkaID", "PonudaID", "RBr", "Naziv", "Vrsta", "JM", "Kol", "Cijena", "Iznos", "Kooperant", "Din_Pocetak", "Din_Kraj"},
                {New Object() {1, 1, "1", "Iskop", 2, "m3", 100, 5, 500, "", pocetak, pocetak.AddDays(9)},
                 New Object() {2, 1, "2", "Temelji", 2, "m3", 40, 80, 3200, "", pocetak.AddDays(7), pocetak.AddDays(24)},
                 New Object() {3, 1, "3", "Krov", 2, "m2", 120, 30, 3600, "", DBNull.Value, DBNull.Value}})
        Posluzi(folder)
        Using f = JobsServisTests.Glavna()
            Dim p = JobsServisTests.Pokreni(Of BuildPonudeForm)(f, f.rpBuild, f.buildPonude)
            For Each par In {({"1/26", "Stambena zgrada A", "K1"}), ({"2/26", "Poslovni objekt B", "K2"})}
                Klik(p.btnNovoZaglavlje)
                If p.txtBroj.Text = "" Then p.txtBroj.Text = par(0)
                p.txtNaziv.Text = par(1)
                Assert.True(JobsAlatiTests.Unesi(p.txtPartner, par(2)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Next
            Dim plan = Function(ponuda As Integer) As BuildDinPlanForm
                           p.GVZag.FocusedRowHandle = p.GVZag.LocateByValue(0, p.colPonuda, ponuda)
                           GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.btnDinPlan, New Object() {Nothing})
                           Return Application.OpenForms.OfType(Of BuildDinPlanForm)().Single(Function(x) Not x.IsDisposed)
                       End Function
            Dim d = plan(1)
            Dim stavke = CType(d.DinStorage.Appointments.DataSource, DataTable).Rows.Cast(Of DataRow)()
            Assert.Equal({"Iskop", "Temelji"}, stavke.Select(Function(r) CStr(r("AppCaption"))))
            Assert.Equal(2, d.DinStorage.Resources.Count)
            Assert.Equal({pocetak.AddDays(9), pocetak.AddDays(24)}, stavke.Select(Function(r) CDate(r("Din_Kraj"))))
            ' Two days before the first start; under 90 days the day scale instead of the week's.
            Assert.Equal(pocetak.AddDays(-2), d.SC.Start)
            Assert.True(d.SC.Views.TimelineView.Scales(4).Enabled)
            Assert.False(d.SC.Views.TimelineView.Scales(3).Enabled)
            ' The second offer: nothing to plan, the plan opens on today.
            d = plan(2)
            Assert.Empty(CType(d.DinStorage.Appointments.DataSource, DataTable).Rows)
            Assert.Equal(Today.AddDays(-2), d.SC.Start)
            Klik(d.btnIzlaz)
            p.Close()
        End Using
    End Sub

    Private Shared Function Kasa(ByVal ime As String, ParamArray ByVal args As Object()) As Object
        Return GetType(JobsKasaTests).GetMethod(ime, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, args)
    End Function

    ''' <summary>Runs the call; each modal window of a type radnje names is worked once by its action (after the tick that
    ''' found it, so that a window it opens is seen by a later tick), every other modal window (a message) is closed;
    ''' gives the messages' count. An action's failure is thrown after the call.</summary>
    Private Shared Function Radi(ByVal poziv As Action, ByVal radnje As Dictionary(Of Type, Action(Of Form))) As Integer
        Dim poruke = 0
        Dim uradjeni As New HashSet(Of Form)
        Dim greska As Exception = Nothing
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                    If m Is Nothing Then Return
                                    If Not radnje.ContainsKey(m.GetType()) Then
                                        m.Close() : poruke += 1
                                    ElseIf uradjeni.Add(m) Then
                                        m.BeginInvoke(Sub()
                                                          Try
                                                              radnje(m.GetType())(m)
                                                          Catch ex As Exception
                                                              greska = If(greska, New Exception(m.GetType().Name, ex))
                                                              m.Close()
                                                          End Try
                                                      End Sub)
                                    End If
                                End Sub
            tm.Start()
            poziv()
            tm.Stop()
        End Using
        If greska IsNot Nothing Then Throw New Exception("In a dialog", greska)
        Return poruke
    End Function

    ' MP "POS kasa" of a restaurant -> TouchPOSForm (the till, seed and fiscal settings of JobsKasaTests), a waiter's bill of
    ' two coffees and a juice; its payment (TouchPlacanjeForm) with the hotel licence has "to the room" -> POSSobeForm: the
    ' stays of the hotel property of the till's warehouse (seeded; another property's stay is not listed). Nothing picked
    ' keeps the dialog; the picked stay and its room come back, and the bill is saved charged to that stay with the room's
    ' slip on the fiscal printer instead of a fiscal receipt.
    <Fact>
    Public Sub TouchTillChargesABillToTheChosenHotelRoom()
        Dim folder = CStr(Kasa("Podaci"))
        Dim danas = Today
        Pisi(folder, "Objekti", "tblObjekti", {"OBJ_ID", "OBJ_NAZIV", "OBJ_AKTIVNO", "OBJ_SKLADISTE", "OBJ_SKLADISTEMINI"},
             {New Object() {"1", "Hotel Jadran", 1S, 2S, 0S}, New Object() {"2", "Vila Mare", 1S, 5S, 0S}})
        Pisi(folder, "Sobe", "tblSobe", {"ID", "Broj"}, {New Object() {1, "101"}, New Object() {2, "102"}, New Object() {3, "201"}})
        Pisi(folder, "Posjete", "tblPosjete", {"POSS_ID", "POSS_OBJEKATID", "POSS_SOB_ID", "POSS_OSOBAIME", "POSS_ODREZ", "POSS_DOREZ", "POSS_ODBOR", "POSS_DOBOR", "POSS_SOB_TIP", "POSS_SOB_KAT"},
             {New Object() {11, "1", 1, "Ana Anic", danas, danas.AddDays(2), danas, danas.AddDays(2), "DBL", "LUX"},
              New Object() {12, "1", 2, "Marko Maric", danas, danas.AddDays(3), danas, danas.AddDays(3), "DBL", "LUX"},
              New Object() {13, "2", 3, "Ivo Ivic", danas, danas.AddDays(1), danas, danas.AddDays(1), "DBL", "LUX"}})
        Posluzi(folder)
        Dim staraVrsta = POSKasaVrsta, staroPRO = GL_PRO, staroHotel = GL_HOTEL
        Dim nsc = IO.Path.Combine(IO.Path.GetTempPath(), "JobsPodforme8NSC_" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(nsc)
        Dim postavke = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(postavke.Replace("\", IO.Path.DirectorySeparatorChar)))
        GL_PRO = 1
        Try
            Dim fisk As New DataTable("Fiskalni")
            For Each k In {"driver", "model", "iosa", "outfolder", "infolder"}
                fisk.Columns.Add(k, If(k = "driver", GetType(Short), GetType(String)))
            Next
            fisk.Rows.Add(CShort(FiskalniPrinter.NSC), "F", "", nsc, nsc)
            fisk.WriteXml(postavke, XmlWriteMode.WriteSchema)
            ZatvoriPoruke(Sub()
                              Kasa("Ucitaj")
                              InicijalizacijaFiskalnihUredjaja()
                          End Sub)
            POSKasaVrsta = POSKasaLicenca.RESTORAN
            GL_HOTEL = 1
            Using f As New MainForm
                Dim pos = Otvori(Of TouchPOSForm)(f, f.rpMP, f.btnMPPOS)
                ZatvoriPoruke(Sub() Kasa("Ucitana", pos))
                Radi(Sub() Klik(pos.btnLogon), New Dictionary(Of Type, Action(Of Form)) From {{GetType(POSFormAdminLogin), Sub(d)
                                                                                                                                  Dim l = CType(d, POSFormAdminLogin)
                                                                                                                                  l.txtKorisnik.Text = "admin" : l.txtLozinka.Text = "admin123"
                                                                                                                                  Klik(l.btnPrijava)
                                                                                                                              End Sub}})
                Klik(pos.pnlKonobariLogovani.Controls.OfType(Of DevExpress.XtraEditors.SimpleButton)().First(Function(b) b IsNot pos.btnK1))
                For Each sifra In {"A1", "A1", "A2"}
                    pos.CView.FocusedRowHandle = Enumerable.Range(0, pos.CView.RowCount).First(Function(i) CStr(pos.CView.GetRowCellValue(i, pos.colART_SIFRA)) = sifra)
                    ZatvoriPoruke(Sub() GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pos.GCArtikli, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)}))
                Next
                Dim sobe As New List(Of String), ostao = False, soba = {"", ""}
                Dim poruke = Radi(Sub() Klik(pos.btnPrintFiskalni), New Dictionary(Of Type, Action(Of Form)) From {
                     {GetType(TouchPlacanjeForm), Sub(d)
                                                      Dim pl = CType(d, TouchPlacanjeForm)
                                                      Klik(pl.btnNaSobu)
                                                      soba = {pl.lblPossID.Text, pl.lblBrojSobe.Text}
                                                      Klik(pl.btnPrintRacun)
                                                  End Sub},
                     {GetType(POSSobeForm), Sub(d)
                                                Dim ps = CType(d, POSSobeForm)
                                                sobe.AddRange(Enumerable.Range(0, ps.GView.RowCount).Select(Function(i) CStr(ps.GView.GetRowCellValue(i, ps.col_Osoba)) & "/" & CStr(ps.GView.GetRowCellValue(i, ps.col_BrojSobe))))
                                                ' Nothing picked (the filter row): the dialog stays.
                                                ps.GView.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
                                                Klik(ps.btnPrenesi)
                                                ostao = Not ps.IsDisposed
                                                ps.GView.FocusedRowHandle = ps.GView.LocateByValue(0, ps.col_Osoba, "Marko Maric")
                                                Klik(ps.btnPrenesi)
                                            End Sub}})
                Assert.Equal(0, poruke)
                Assert.Equal({"Ana Anic/101", "Marko Maric/102"}, sobe.OrderBy(Function(x) x))
                Assert.True(ostao)
                Assert.Equal({"12", "102"}, soba)
                ' The store's retail invoices of the month: the bill, charged to the stay (its id where the till keeps it, RMZ_FAKPOPUST).
                Dim fakture = classRMZag.PopulateGridZagFakt("2", 22S, 2S, CShort(Today.Year), CShort(Today.Month)).Rows.Cast(Of DataRow)().ToList()
                Assert.Single(fakture)
                Assert.Equal(12D, CDec(fakture(0)("RMZ_FAKPOPUST")))
                Dim zagID = CInt(fakture(0)("RMZ_ID"))
                Assert.Equal(7D, classRMSta.PopulateGridStaFakt(zagID).Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("RMS_IZLAZMPV"))))
                Dim ispis = String.Concat(IO.Directory.GetFiles(nsc).Select(Function(x) IO.File.ReadAllText(x)))
                Assert.Contains("Soba: 102", ispis)
                pos.Close()
            End Using
        Finally
            POSKasaVrsta = staraVrsta : GL_PRO = staroPRO : GL_HOTEL = staroHotel
            If IO.File.Exists(postavke) Then IO.File.Delete(postavke)
            InicijalizacijaFiskalnihUredjaja()
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", True)?.DeleteValue("ELPOSProdavnica", False)
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", True)?.DeleteValue("ELPOSKasa", False)
            IO.Directory.Delete(nsc, True)
        End Try
    End Sub

    ''' <summary>The CRM's seed: the tools page's (JobsAlatiTests), partners K1 (with its contact C1) and K2, the kinds of tasks and of products (the technical ones the fiscal register's
    ''' ticket takes, 1030 and 1049).</summary>
    Private Sub CrmPodaci()
        Dim folder = JobsAlatiTests.Podaci()
        Pisi(folder, "Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_CENTRALAKUPCA"},
             {New Object() {"K1", "Kupac d.o.o.", "254", 1, ""}, New Object() {"K2", "Drugi d.o.o.", "254", 1, ""}, New Object() {"C1", "Ivan Kontakt", "1", 1, "K1"}})
        Pisi(folder, "CRMVrste", "tblCRMVrste", {"VR_ID", "VR_TIPID", "VR_NAZIV"}, {New Object() {10, 2, "Poziv"}, New Object() {11, 2, "Ponuda"}, New Object() {1030, 5, "Tehnički pregled"}, New Object() {1049, 5, "Predračun Tehnički"}})
        Posluzi(folder)
        classPartneri.QueuePartneri(1)
    End Sub

    ' AL "CRM" -> CRMForm: the partners' list; a partner's new task (its context menu "tasks") -> CRMSingle: without a note
    ' the warning and the window stays; two tasks of two kinds saved, listed under the partner with their kinds; a task's
    ' change (context menu) -> CRMSingle2 (a task's type is 2): an answer and the status "done" saved; opened again, the
    ' earlier answer is listed. The kinds are the seed's (the program reads them); the type's and status's names are the
    ' language table's keys (no tables here).
    <Fact>
    Public Sub CrmTasksOfAPartnerAreSavedAndAnswered()
        CrmPodaci()
        Using f As New MainForm
            Dim h = f.Handle
            Dim c = JobsAlatiTests.Ucitaj(JobsServisTests.Pokreni(Of CRMForm)(f, f.rpALATI, f.ALCRM))
            Assert.Equal(3, c.GVPartneri.RowCount)
            c.GVPartneri.FocusedRowHandle = c.GVPartneri.LocateByValue(0, c.colP_SIFRA, "K1")
            Assert.Equal(0, c.GVTasks.RowCount)
            For Each par In {({"Poslati ponudu", "11"}), ({"Nazvati kupca", "10"})}
                c.cm_Tasks_Zadaci.PerformClick()
                Dim z = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of CRMSingle)().Single(Function(x) Not x.IsDisposed))
                Assert.Equal("K1", z.txtPartner.Text)
                Assert.Equal({"Ponuda", "Poziv"}, CType(z.cboVrsta.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("VR_NAZIV"))).OrderBy(Function(x) x))
                z.cboVrsta.EditValue = CInt(par(1))
                If par(0) = "Poslati ponudu" Then
                    ' Without a note: the warning, the window stays.
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnSnimi)))
                    Assert.False(z.IsDisposed)
                End If
                z.txtNapomena.Text = par(0)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(z.btnSnimi)))
                Assert.True(z.IsDisposed)
            Next
            Dim zadaci = Function() Enumerable.Range(0, c.GVTasks.RowCount).Select(Function(i) c.GVTasks.GetDataRow(i)).ToList()
            Assert.Equal({"Nazvati kupca/Poziv/Kupac d.o.o.", "Poslati ponudu/Ponuda/Kupac d.o.o."}, zadaci().Select(Function(r) r("CRM_NAPOMENA") & "/" & r("VR_NAZIV") & "/" & r("P_NAZIV")).OrderBy(Function(x) x))
            ' Another partner has none; back on K1 the tasks come from the server again.
            c.GVPartneri.FocusedRowHandle = c.GVPartneri.LocateByValue(0, c.colP_SIFRA, "K2")
            Assert.Equal(0, c.GVTasks.RowCount)
            c.GVPartneri.FocusedRowHandle = c.GVPartneri.LocateByValue(0, c.colP_SIFRA, "K1")
            Assert.Equal(2, c.GVTasks.RowCount)
            For Each odgovor In {"Ponuda poslana", "Kupac potvrdio"}
                c.GVTasks.FocusedRowHandle = c.GVTasks.LocateByValue(0, c.cotCRM_NAPOMENA, "Poslati ponudu")
                c.cm_Tasks_Izmjeni.PerformClick()
                Dim o = f.MdiChildren.OfType(Of CRMSingle2)().Single(Function(x) Not x.IsDisposed)
                Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() JobsAlatiTests.Ucitaj(o)))
                Assert.Equal("Poslati ponudu", o.txtNapomena.Text)
                Assert.Equal(odgovor = "Kupac potvrdio", o.txtOstali.Text.Contains(": Ponuda poslana"))
                o.txtOdgovor.Text = odgovor
                o.cboStatus.EditValue = If(odgovor = "Ponuda poslana", "1", "2")
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnSnimi)))
                Assert.True(o.IsDisposed)
            Next
            Assert.Equal("1765", CStr(zadaci().Single(Function(r) CStr(r("CRM_NAPOMENA")) = "Poslati ponudu")("STATUSNAZIV")))
            Assert.Equal("3000", CStr(zadaci().Single(Function(r) CStr(r("CRM_NAPOMENA")) = "Nazvati kupca")("STATUSNAZIV")))
            c.Close()
        End Using
    End Sub

    ' ALATI "Fiskalizacija" -> FiskalizacijaForm, a device's context menu "new technical ticket" -> CRMSingle (type
    ' products): the device's partner and IBFU are prefilled; without a note the warning, then saved with one; the CRM's
    ' tasks of the partner (CRMForm) list the ticket with the device's IBFU. The device row's ticket columns (TEH_*) stay
    ' empty: their source is not told (SefRegistarIPolog.vb).
    <Fact>
    Public Sub FiscalDevicesTechnicalTicketIsACrmTaskOfItsPartner()
        CrmPodaci()
        Using f As New MainForm
            Dim h = f.Handle
            Dim x = Otvori(Of FiskalizacijaForm)(f, f.rpALATI, f.ALLFisalizacija)
            For Each u In {({"AB123456", "U-1"}), ({"AB654321", "U-2"})}
                Klik(x.btnNovi)
                x.txtPartner.Text = "K1"
                JobsBezMenija2Tests.NapustiPolje(x.txtPartner)
                x.txtUgovor.Text = u(1)
                x.deDatumFiskalizacije.EditValue = Today
                x.cboStatus.EditValue = "FISKALIZOVAN"
                x.txtIBFU.Text = u(0)
                Klik(x.btnPrintaj)
            Next
            x.GView.FocusedRowHandle = x.GView.LocateByValue(0, x.colIBFU, "AB654321")
            x.cm_NoviTehnicki.PerformClick()
            Dim z = Application.OpenForms.OfType(Of CRMSingle)().Single()
            Assert.Equal({"K1", "AB654321"}, {z.txtPartner.Text, z.txtSerBr.Text})
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnSnimi)))
            Assert.False(z.IsDisposed)
            z.txtNapomena.Text = "Redovni servis"
            ZatvoriPoruke(Sub() Klik(z.btnSnimi))
            Assert.True(z.IsDisposed)
            Klik(x.btnIzlaz)
            Dim c = JobsAlatiTests.Ucitaj(JobsServisTests.Pokreni(Of CRMForm)(f, f.rpALATI, f.ALCRM))
            c.GVPartneri.FocusedRowHandle = c.GVPartneri.LocateByValue(0, c.colP_SIFRA, "K1")
            Dim r = c.GVTasks.GetDataRow(0)
            Assert.Equal(1, c.GVTasks.RowCount)
            Assert.Equal({"Redovni servis", "AB654321", CStr(2992 + CRMSingle.enTip.Proizvodi), "Tehnički pregled"}, {CStr(r("CRM_NAPOMENA")), CStr(r("CRM_SERBR")), CStr(r("TIPNAZIV")), CStr(r("VR_NAZIV"))})
            c.Close()
        End Using
    End Sub

    ' The daily control's editor is modeless: an expiry saved after the focus moved to another line goes to the line
    ' that was opened (A2), not to the one focused now (A1).
    <Fact>
    Public Sub FefoDailyControlPutsTheExpiryOnTheOpenedLineAfterTheFocusMoved()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = KnjigaSFakturom(f)
                Klik(k.cmdDnevnaKontrola)
                Dim d = Application.OpenForms.OfType(Of DnevnaKontrolaRokova)().Single()
                Dim a1 = d.GVFAZ.LocateByValue(0, d.colRMS_SIFRA, "A1")
                Dim a2 = d.GVFAZ.LocateByValue(0, d.colRMS_SIFRA, "A2")
                d.GVFAZ.FocusedRowHandle = a2
                Klik(d.cmdModify)
                Dim s = Application.OpenForms.OfType(Of KnjigaRokovaSingle)().Single()
                d.GVFAZ.FocusedRowHandle = a1
                s.dtRok.EditValue = Today.AddDays(40)
                Klik(s.btnSnimi)
                Assert.Equal(Today.AddDays(40), Rok(d.GVFAZ.GetRowCellValue(a2, d.colRMS_ROK)).Value)
                Assert.False(Rok(d.GVFAZ.GetRowCellValue(a1, d.colRMS_ROK)).HasValue)
                d.Close()
                k.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' AL "CRM" -> CRMForm: partner K1 has no e-mail address; its customer's and its supplier's card by e-mail (context
    ' menu) each warn of the missing address and send nothing.
    <Fact>
    Public Sub CrmCardByEmailOfAPartnerWithoutAnAddressWarns()
        CrmPodaci()
        Using f As New MainForm
            Dim h = f.Handle
            Dim c = JobsAlatiTests.Ucitaj(JobsServisTests.Pokreni(Of CRMForm)(f, f.rpALATI, f.ALCRM))
            c.GVPartneri.FocusedRowHandle = c.GVPartneri.LocateByValue(0, c.colP_SIFRA, "K1")
            Assert.Equal(1, ZatvoriPoruke(Sub() c.cm_Partneri_Email_Kartica_Kupca.PerformClick()))
            Assert.Equal(1, ZatvoriPoruke(Sub() c.cm_Partneri_Email_Kartica_Dobavljaca.PerformClick()))
            c.Close()
        End Using
    End Sub


    ' The touch till's orders of a table (classPOSKasa.POS_NarudzbeZaStol, which TouchStoloviForm and TouchPlacanjeForm
    ' read): an order line of a waiter who is not among the firm's users (one since deleted) comes back with no waiter's
    ' name; the table's orders are not lost to a service error.
    <Fact>
    Public Sub TouchTillKeepsTheTablesOrderOfAWaiterWhoIsNoUser()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "JobsPodforme8Sto_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Pisi(folder, "POS", "Narudzbe", {"RMZ_ID", "RMS_SIFRA", "RMZ_POS_STOL", "RMZ_USERID", "KONOBAR"}, {New Object() {1, "A1", 3S, Guid.NewGuid().ToString(), ""}})
        Posluzi(folder)
        Dim narudzbe As DataTable = Nothing
        Assert.Equal(0, ZatvoriPoruke(Sub() narudzbe = classPOSKasa.POS_NarudzbeZaStol(2S, 3S)))
        Assert.Equal("A1", CStr(narudzbe.Rows.Cast(Of DataRow)().Single()("RMS_SIFRA")))
        IO.Directory.Delete(folder, True)
    End Sub

End Class
