' Works the sub-dialogs of the payment orders, admin manager, articles, event log and auxiliary
' documents screens against a CloudServer.Server. Tests that need their own data stop the current
' server, write a folder and start a new server on the same port. Glavna logs in automatically and
' records each main window, so Dispose can call ZaustaviTajmer on each window before it stops the
' server. UDijalogu and ZatvoriOsim start a 100 ms WinForms timer before the blocking call; its
' Tick finds the newly opened window, because the modal loop keeps pumping messages. The remaining
' helpers reach private members by reflection or borrow helpers from other test classes.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The sub-dialogs reached only from other screens, third part: the payment orders' (VirmaniForm) and the admin
' manager's (AdminManagerForm). The host is opened from its ribbon item, the dialog from the host's own control, and what
' the dialog did is read back on the host, in the registry or through the program's own reload from the stand-in server.
Public Class JobsPodforme3Tests
    Implements IDisposable

    ''' <summary>
    ''' Some tests replace this server with one serving their own folder; Dispose stops whichever
    ''' server is current.
    ''' </summary>
    Private server As CloudServer.Server
    ''' <summary>
    ''' Holds every main window that Glavna creates, so that Dispose can reach each one.
    ''' </summary>
    Private ReadOnly glavne As New List(Of MainForm)

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In glavne
            ' Skips windows whose cOnLineOffLine is Nothing; this runs before the server is
            ' stopped.
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server.Stop()
    End Sub

    Private Function Glavna() As MainForm
        ' The login values are set before the window is created and shown.
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        glavne.Add(f)
        ZatvoriPoruke(Sub() f.Show())
        Sacekaj(10)
        Return f
    End Function

    ''' <summary>Runs the call that shows a modal dialog of type T and does the work on it once it is open.</summary>
    Private Shared Sub UDijalogu(Of T As Form)(ByVal poziv As Action, ByVal rad As Action(Of T))
        ' The timer is started before poziv, because poziv blocks until the dialog closes. Ticks
        ' run on the UI thread inside the dialog's modal loop.
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    Dim d = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                    If d Is Nothing Then Exit Sub
                                    ' The timer is stopped before rad runs, so a long rad, or one
                                    ' that opens another window, is not entered a second time. If
                                    ' no visible T ever appears, the Using disposes the timer once
                                    ' poziv returns.
                                    tm.Stop()
                                    rad(d)
                                End Sub
            tm.Start()
            poziv()
        End Using
    End Sub

    ''' <summary>Runs the call and closes each message box (a modal window not of type T) it opens; gives how many.</summary>
    Private Shared Function ZatvoriOsim(Of T As Form)(ByVal poziv As Action) As Integer
        Dim broj = 0
        ' Snapshot of the windows already open, so a modal window that was open before poziv is
        ' never closed or counted. Each window that is closed is added here, so it is counted only
        ' once.
        Dim bili As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    ' Takes the most recently opened modal window that is not of
                                    ' type T, the dialog the caller is working in.
                                    Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not TypeOf x Is T AndAlso Not bili.Contains(x))
                                    If m Is Nothing Then Exit Sub
                                    bili.Add(m) : m.Close() : broj += 1
                                End Sub
            tm.Start()
            poziv()
            tm.Stop()
        End Using
        ' In the SMTP test, one save with an empty password raises one message, so the result is
        ' 1.
        Return broj
    End Function

    ''' <summary>The screen the ribbon command opens, as JobsSifTests finds the command (its page's groups).</summary>
    Private Shared Function Otvori(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        ' OtvoriSa is a private generic helper of JobsSifTests; it is made concrete for T and
        ' invoked as a static method.
        Return CType(GetType(JobsSifTests).GetMethod("OtvoriSa", BindingFlags.NonPublic Or BindingFlags.Static).MakeGenericMethod(GetType(T)).Invoke(Nothing, {f, strana, komanda}), T)
    End Function

    ''' <summary>The payment orders' screen from the AL page with two new orders saved (as JobsSifTests makes them).</summary>
    Private Function Virmani(ByVal f As MainForm) As VirmaniForm
        Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
        ' Each order is started with btnNovi and finished with btnIzmjeni, giving 150.50 to one
        ' payee and 75 to the other.
        For Each par In {({"Dobavljac d.o.o.", "150.50"}), ({"Elektroprivreda", "75"})}
            Klik(v.btnNovi)
            v.txtVI_UPLATIO.Text = "Kupac d.o.o."
            v.txtVI_PRIM.Text = par(0)
            ' Parsing with the invariant culture reads "150.50" as 150.5 whatever the machine's
            ' culture.
            v.ceVI_KM.EditValue = Decimal.Parse(par(1), Globalization.CultureInfo.InvariantCulture)
            Klik(v.btnIzmjeni)
        Next
        Assert.Equal(2, v.GView.RowCount)
        Return v
    End Function

    Private Shared Function Oznake(ByVal v As VirmaniForm) As GridCheckMarkSelection
        ' The screen keeps its check-mark selection in the private field selektiranO.
        Return CType(GetType(VirmaniForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(v), GridCheckMarkSelection)
    End Function

    Private Shared Function Kolona(ByVal v As VirmaniForm, ByVal ime As String) As List(Of String)
        ' Reads the column as strings in row order; Convert.ToString turns DBNull into an empty
        ' string.
        Return CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(ime))).ToList()
    End Function

    <Fact>
    Public Sub VirmaniDatumWarnsWithoutChosenOrdersAndDatesTheChosenOnes()
        Using f = Glavna()
            Dim v = Virmani(f)
            ' Nothing ticked: the program warns and opens no dialog.
            Assert.Equal(1, ZatvoriPoruke(Sub() v.comboOpcije.SelectedIndex = 21))
            ' Resetting to -1 makes the next assignment of 21 a real change, so the combo raises
            ' its change again.
            v.comboOpcije.SelectedIndex = -1
            Oznake(v).SelectRow(0, True) : Oznake(v).SelectRow(1, True)
            Dim dan = New Date(2026, 3, 14)
            UDijalogu(Of VirmaniDatumForm)(Sub() v.comboOpcije.SelectedIndex = 21,
                                           Sub(d)
                                               d.deDatum.EditValue = dan
                                               Klik(d.btnSnimi)
                                           End Sub)
            ' Both ticked orders now carry the chosen date.
            Assert.Equal({dan, dan}, CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CDate(r("VI_DATUM")).Date))
            ' Once the dates are saved, no order is left ticked.
            Assert.Equal(0, Oznake(v).SelectedCount)
            Klik(v.btnIzlaz)
        End Using
    End Sub

    <Fact>
    Public Sub VirmaniPromjenaRacunaListsTheCompanysAccountsAndSetsTheChosenAsThePayers()
        ' The company's RTF text is saved here and restored in the Finally.
        Dim rtf = GetFirma().RTF
        Try
            Using f = Glavna()
                ' Three lines are given: two sixteen-digit numbers and one short text line.
                GetFirma().RTF = "1610000000000001" & vbCrLf & "kratki 123" & vbCrLf & "1990000000000002"
                Dim v = Virmani(f)
                v.comboOpcije.SelectedIndex = 24
                ' Setting the option returns with the dialog still open, so the dialog is looked
                ' up among the open forms.
                Dim p = Application.OpenForms.OfType(Of VirmaniPromjenaRacuna)().Single()
                ' Only the lines of sixteen digits are the company's accounts.
                Assert.Equal(2, p.GView.RowCount)
                ' Row 1 is the second sixteen-digit line.
                p.GView.FocusedRowHandle = 1
                Assert.Equal("1990000000000002", p.txtBrojRacuna.Text)
                ' No order ticked: the program warns and changes nothing.
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPromjeni)))
                Assert.DoesNotContain("1990000000000002", Kolona(v, "VI_RAC1"))
                v.comboOpcije.SelectedIndex = -1
                ' Only the second order is ticked, and its id is kept so that row can be found
                ' after the change.
                Oznake(v).SelectRow(1, True)
                Dim izabrani = CStr(v.GView.GetRowCellValue(1, v.colVI_VIRMANID))
                v.comboOpcije.SelectedIndex = 24
                ' Skips any earlier instance of the dialog that is already disposed.
                p = Application.OpenForms.OfType(Of VirmaniPromjenaRacuna)().Single(Function(x) Not x.IsDisposed)
                p.GView.FocusedRowHandle = 1
                Klik(p.btnPromjeni)
                Assert.True(p.IsDisposed)
                Dim t = CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)()
                Assert.Equal("1990000000000002", Convert.ToString(t.Single(Function(r) Convert.ToString(r("VI_VIRMANID")) = izabrani)("VI_RAC1")))
                ' Exactly one order now has the new account: the ticked one.
                Assert.Single(t.Where(Function(r) Convert.ToString(r("VI_RAC1")) = "1990000000000002"))
                Klik(v.btnIzlaz)
            End Using
        Finally
            GetFirma().RTF = rtf
        End Try
    End Sub

    <Fact>
    Public Sub VirmaniDOSKeepsThePrintersPortAndMarginsAndTakesLPT1ForAnEmptyPort()
        Using f = Glavna()
            Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            ' The first pass leaves the port empty and expects LPT1 to be stored; the second pass
            ' expects COM2 to be kept as given.
            For Each port In {"", "COM2"}
                ' PerformClick on a BarItem is not public here, so it is invoked by reflection.
                GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v.btnPrintajDOSPostavke, New Object() {Nothing})
                Dim d = Application.OpenForms.OfType(Of VirmaniDOS)().Single()
                d.txtPort.Text = port
                d.seHeader.EditValue = 3S
                d.seFooter.EditValue = 1S
                Klik(d.btnPrihvati)
                Assert.True(d.IsDisposed)
                ' The settings are read back from the current user's registry key, where they are
                ' stored as strings.
                Using k = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin")
                    Assert.Equal(If(port = "", "LPT1", port), CStr(k.GetValue("VirmaniDOS_Port")))
                    Assert.Equal("3", CStr(k.GetValue("VirmaniDOS_Header")))
                    Assert.Equal("1", CStr(k.GetValue("VirmaniDOS_Footer")))
                End Using
            Next
            Klik(v.btnIzlaz)
        End Using
    End Sub

    <Fact>
    Public Sub SMTPSettingsWarnsOfAnEmptyBoxAndKeepsTheMailServerForTheCompany()
        Using f = Glavna()
            KlikniMeni(f, Nothing, f.OsnovniAdminManager)
            Dim a = f.MdiChildren.OfType(Of AdminManagerForm)().Single()
            ' With this text in the SQL box, btnRun opens the SMTP settings dialog.
            a.txtSQL.Text = "ctrl+alt+f9"
            Dim upozorenja = 0
            UDijalogu(Of SMTPSettingsForm)(Sub() Klik(a.btnRun),
                                           Sub(s)
                                               s.txtSMTPHost.Text = "smtp.firma.ba" : s.txtSMTPPort.Text = "587"
                                               s.txtSMTPUserName.Text = "racuni" : s.txtSMTPPassword.Text = ""
                                               s.txtSMTPFrom.Text = "racuni@firma.ba"
                                               ' The save with an empty password raises one message
                                               ' and leaves the dialog open; the second save has a
                                               ' password.
                                               upozorenja = ZatvoriOsim(Of SMTPSettingsForm)(Sub() Klik(s.btnSnimi))
                                               Assert.False(s.IsDisposed)
                                               s.txtSMTPPassword.Text = "tajna"
                                               Klik(s.btnSnimi)
                                           End Sub)
            Assert.Equal(1, upozorenja)
            ' Reloads the company settings from the server, so the checks read what was actually
            ' stored.
            LoadFirmaSettings()
            Assert.Equal("smtp.firma.ba", FirmaSettings(FirmaSettingsEnum.SMTPHost.ToString).Value1)
            Assert.Equal("587", FirmaSettings(FirmaSettingsEnum.SMTPPort.ToString).Value1)
            Assert.Equal("racuni@firma.ba", FirmaSettings(FirmaSettingsEnum.SMTPFrom.ToString).Value1)
            Klik(a.btnCancel)
        End Using
    End Sub

    Private Shared Function Artikli(ByVal ime As String) As Object
        ' Invokes a private static helper of JobsArtikliTests by name; "Skladista" returns the
        ' folder the new server serves.
        Return GetType(JobsArtikliTests).GetMethod(ime, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
    End Function

    <Fact>
    Public Sub ArtikliGivesAnArticleANewCodeOnlyIfItDiffersAndReplacesATextInTheNames()
        server.Stop()
        ' Stops the shared server and starts one on the same port over the articles' data folder.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, CStr(Artikli("Skladista")), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Artikli("Tarife") : Artikli("Grupe")
        Using f = Glavna()
            ' The caches are queued only after the main window exists.
            classArtikal.QueueArtikli(1) : classSklad.QueueSklad(1) : classSklad.QueueSkladUserRights(1) : classCjenovnik.QueueSkladCijene_Stream(1)
            Dim a = Otvori(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli)
            ' Both articles get group 2 and tariff "E".
            For Each art In {({"A100", "Hljeb bijeli", 2}), ({"A200", "Secer bijeli", 2})}
                Klik(a.btnNovi)
                a.txtSifra.Text = art(0) : a.txtNaziv.Text = art(1) : a.txtJM.Text = "kom"
                a.LookUpGrupa.EditValue = art(2) : a.LookUpTarifa.EditValue = "E"
                Klik(a.btnPrintaj)
                Assert.True(SacekajDok(Function() a.GControl.Visible))
            Next
            ' Waits until both codes are in the articles cache before the first one is selected.
            Assert.True(SacekajDok(Function() classArtikal.cacheArtikli.Rows.Contains("A100") AndAlso classArtikal.cacheArtikli.Rows.Contains("A200")))
            a.GView.FocusedRowHandle = a.GView.LocateByValue(0, a.colART_SIFRA, "A100")
            Klik(a.btnIzmjeni)
            Dim upozorenja = 0
            UDijalogu(Of PrijenosGrupeForm)(Sub() Klik(a.btnZamjeniSifru),
                                            Sub(d)
                                                ' The same code again is refused and the dialog stays.
                                                d.txtSifra.Text = "A100"
                                                ' Saving the unchanged code A100 raises exactly one
                                                ' message.
                                                upozorenja = ZatvoriOsim(Of PrijenosGrupeForm)(Sub() Klik(d.btnSnimi))
                                                ' The lowercase code reaches the grid as "B100", so
                                                ' the new code is upper-cased.
                                                d.txtSifra.Text = "b100"
                                                Klik(d.btnSnimi)
                                            End Sub)
            Assert.Equal(1, upozorenja)
            ' The row is found by its name, because its code has changed.
            Assert.Equal("B100", CStr(a.GView.GetRowCellValue(a.GView.LocateByValue(0, a.colART_NAZIV, "Hljeb bijeli"), a.colART_SIFRA)))
            ' Option 15 opens the dialog that replaces a text in the names.
            UDijalogu(Of PrijevodForm)(Sub() a.cboOpcije.EditValue = 15S,
                                       Sub(d)
                                           d.txtPrevediIz.Text = "bijeli" : d.txtPrevediU.Text = "crni"
                                           Klik(d.btnSnimi)
                                       End Sub)
            Sacekaj()
            classArtikal.QueueArtikli(1)
            ' After a reload, "bijeli" has become "crni" in both names, including the renamed
            ' article.
            Assert.Equal({"Hljeb crni", "Secer crni"}, {"B100", "A200"}.Select(Function(x) CStr(classArtikal.cacheArtikli.Rows.Find(x)("ART_NAZIV"))))
            ' The old code no longer exists in the cache.
            Assert.Null(classArtikal.cacheArtikli.Rows.Find("A100"))
            a.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EventLogReportCountsEachSessionsMinutesAndPostedOrdersByType()
        ' The columns are typed and the file is written with its schema, so the dates and ids are
        ' read back with their types.
        Dim t As New DataTable("Log")
        t.Columns.Add("LOG_ID", GetType(Integer)) : t.Columns.Add("LOG_DATUM_VRIJEME", GetType(Date))
        t.Columns.Add("LOG_USERID", GetType(String)) : t.Columns.Add("LOG_EVENT", GetType(String))
        For Each e In {({"admin", "8:00", "Prijava u Program"}), ({"admin", "8:10", "Proknjizen nalog Glavne Knjige: TR-0005"}),
                       ({"admin", "8:20", "Proknjizen nalog Glavne Knjige: TR-0006"}), ({"admin", "8:30", "Proknjizen nalog Glavne Knjige: bez broja"}),
                       ({"admin", "9:30", "Odjava iz Programa"}), ({"marko", "10:00", "Prijava u Program"}),
                       ({"marko", "10:05", "Proknjizen nalog Glavne Knjige: UL-0001"}), ({"marko", "10:45", "Odjava iz Programa"})}
            ' Ids run 1, 2, 3 and so on in row order; each time is today's date plus the given
            ' clock time.
            t.Rows.Add(t.Rows.Count + 1, Today.Add(TimeSpan.Parse(e(1))), e(0), e(2))
        Next
        server.Stop()
        Dim mapa = IO.Path.Combine(IO.Path.GetTempPath(), "jobspodforme3_Log")
        ' The log lives in a subfolder named after the company's GUID inside the served folder.
        IO.Directory.CreateDirectory(IO.Path.Combine(mapa, gFirmaGUID))
        Dim ds As New DataSet("LogPodaci")
        ds.Tables.Add(t)
        ds.WriteXml(IO.Path.Combine(mapa, gFirmaGUID, "Log.xml"), XmlWriteMode.WriteSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, mapa, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Using f = Glavna()
            Dim l = Posao.Otvori(Of EventlogForm)(f, Nothing, f.OsnovniLog)
            Assert.True(SacekajDok(Function() l.GView.RowCount = 8))
            Klik(l.btnReport)
            ' The report opens as a child window of the main window.
            Dim r = f.MdiChildren.OfType(Of Izvještaj)().Single()
            Klik(r.btnReport)
            Dim izv = CType(r.GControl.DataSource, DataTable)
            Assert.Equal({"admin", "marko"}, izv.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("Korisnik"))))
            ' The first user's session runs 8:00 to 9:30, which is 90 minutes; the second runs
            ' 10:00 to 10:45, which is 45 minutes.
            Assert.Equal({90, 45}, izv.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("Vrijeme"))))
            ' The posting without a number after its type is not counted; a type counts from zero in each session.
            Assert.Equal({2, 0}, izv.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("VN_TR"))))
            ' The second session's single UL posting gives 1.
            Assert.Equal(1, CInt(izv.Rows(1)("VN_UL")))
            r.Close()
            Klik(l.btnIzlaz)
        End Using
    End Sub

    ' Running the event-log report a second time shows each session once, not appended to the first run's rows.
    <Fact>
    Public Sub EventLogReportRunTwiceShowsEachSessionOnce()
        Using f = GlavnaSLogom("jobspodforme3_Log2", {({"admin", "8:00", "Prijava u Program"}), ({"admin", "9:30", "Odjava iz Programa"})})
            Dim l = Posao.Otvori(Of EventlogForm)(f, Nothing, f.OsnovniLog)
            Assert.True(SacekajDok(Function() l.GView.RowCount = 2))
            Klik(l.btnReport)
            Dim r = f.MdiChildren.OfType(Of Izvještaj)().Single()
            Klik(r.btnReport)
            ' A second run must replace the first run's rows, so one row of 90 remains.
            Klik(r.btnReport)
            Assert.Equal({90}, CType(r.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("Vrijeme"))))
            r.Close()
            Klik(l.btnIzlaz)
        End Using
    End Sub

    ' A user whose first entry in the range is a logout (the session began before the range) gets 0 minutes for it,
    ' not the time since another user's login.
    <Fact>
    Public Sub EventLogReportCountsALogoutWithoutItsLoginAsZeroMinutes()
        Using f = GlavnaSLogom("jobspodforme3_Log3", {({"admin", "8:00", "Prijava u Program"}), ({"admin", "9:30", "Odjava iz Programa"}), ({"marko", "10:45", "Odjava iz Programa"})})
            Dim l = Posao.Otvori(Of EventlogForm)(f, Nothing, f.OsnovniLog)
            Assert.True(SacekajDok(Function() l.GView.RowCount = 3))
            Klik(l.btnReport)
            Dim r = f.MdiChildren.OfType(Of Izvještaj)().Single()
            Klik(r.btnReport)
            ' The second user has only a logout in the range, so that session counts 0 minutes.
            Assert.Equal({90, 0}, CType(r.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("Vrijeme"))))
            r.Close()
            Klik(l.btnIzlaz)
        End Using
    End Sub

    ' Restarts the stand-in server with a log of today's (user, time, event) rows and opens the main window.
    Private Function GlavnaSLogom(ByVal ime As String, ByVal redovi As String()()) As MainForm
        Dim t As New DataTable("Log")
        t.Columns.Add("LOG_ID", GetType(Integer)) : t.Columns.Add("LOG_DATUM_VRIJEME", GetType(Date))
        t.Columns.Add("LOG_USERID", GetType(String)) : t.Columns.Add("LOG_EVENT", GetType(String))
        For Each e In redovi
            t.Rows.Add(t.Rows.Count + 1, Today.Add(TimeSpan.Parse(e(1))), e(0), e(2))
        Next
        server.Stop()
        ' Each test gets its own temp folder name, so the logs of different tests stay apart.
        Dim mapa = IO.Path.Combine(IO.Path.GetTempPath(), ime)
        IO.Directory.CreateDirectory(IO.Path.Combine(mapa, gFirmaGUID))
        Dim ds As New DataSet("LogPodaci")
        ds.Tables.Add(t)
        ds.WriteXml(IO.Path.Combine(mapa, gFirmaGUID, "Log.xml"), XmlWriteMode.WriteSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, mapa, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Return Glavna()
    End Function

    <Fact>
    Public Sub PomocniDokumentTakesACsvFilesCodesAndQuantitiesAsLinesOnceAFileIsNamed()
        ' The process id in the file name keeps concurrent test processes from sharing a file.
        Dim csv = IO.Path.Combine(IO.Path.GetTempPath(), "pomdok3_" & Process.GetCurrentProcess().Id & ".csv")
        ' A row without a code is left out.
        IO.File.WriteAllText(csv, "A1;2" & vbCrLf & ";9" & vbCrLf & "A2;3" & vbCrLf, Text.Encoding.UTF8)
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Posao.Otvori(Of PomocniDokumentiForm)(f, f.rpPRO, f.btnPROPomDok)
            ' Invokes JobsProizvodnjaTests' private static helper Ucitana on the screen before
            ' checking that it is loaded.
            GetType(JobsProizvodnjaTests).GetMethod("Ucitana", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {p})
            Assert.True(JobsProizvodnjaTests.Ucitan(p))
            ZatvoriPoruke(Sub() Klik(p.btnNovoZaglavlje))
            p.txtNaslov.Text = "Popis iz CSV"
            ' The new header's save must raise no message.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            ' Waits until the saved header has a positive id.
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colPZ_ID)) > 0))
            GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.btnImportCSV, New Object() {Nothing})
            Dim d = f.MdiChildren.OfType(Of RMImportCSV)().Single()
            d.rgVrsta.EditValue = 0S : d.rgEncoding.EditValue = 0
            ' No file named: a warning, nothing sent.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(d.btnPrihvati)))
            d.txtDatoteka.Text = csv
            ZatvoriPoruke(Sub() Klik(d.btnPrihvati))
            Assert.True(d.IsDisposed)
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2))
            ' The quantities 2 and 3 are looked up by each line's code.
            Assert.Equal({2D, 3D}, {"A1", "A2"}.Select(Function(x) CDec(p.GVSta.GetRowCellValue(p.GVSta.LocateByValue(0, p.colPS_SIFRA, x), p.colPS_KOLICINA))))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' The articles' text replacement in the names (option 15) with the new text left empty sends nothing: the name stays.
    <Fact>
    Public Sub ArtikliNameReplacementWithAnEmptyNewTextLeavesTheNames()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, CStr(Artikli("Skladista")), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Artikli("Tarife") : Artikli("Grupe")
        Using f = Glavna()
            classArtikal.QueueArtikli(1) : classSklad.QueueSklad(1) : classSklad.QueueSkladUserRights(1) : classCjenovnik.QueueSkladCijene_Stream(1)
            Dim a = Otvori(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli)
            Klik(a.btnNovi)
            a.txtSifra.Text = "A100" : a.txtNaziv.Text = "Hljeb bijeli" : a.txtJM.Text = "kom"
            a.LookUpGrupa.EditValue = 2 : a.LookUpTarifa.EditValue = "E"
            Klik(a.btnPrintaj)
            Assert.True(SacekajDok(Function() classArtikal.cacheArtikli.Rows.Contains("A100")))
            UDijalogu(Of PrijevodForm)(Sub() a.cboOpcije.EditValue = 15S,
                                       Sub(d)
                                           ' Only the text to find is set; the new text is left
                                           ' empty.
                                           d.txtPrevediIz.Text = "bijeli"
                                           Klik(d.btnSnimi)
                                       End Sub)
            Sacekaj()
            classArtikal.QueueArtikli(1)
            ' The name is unchanged after the reload.
            Assert.Equal("Hljeb bijeli", CStr(classArtikal.cacheArtikli.Rows.Find("A100")("ART_NAZIV")))
            a.Close()
        End Using
    End Sub

    ' VirmaniDatumForm's Save with no date chosen: the ticked orders keep their dates (1 January 0001 was sent to the
    ' service and became their date).
    <Fact>
    Public Sub VirmaniDatumWithoutADateKeepsTheChosenOrdersDates()
        Using f = Glavna()
            Dim v = Virmani(f)
            Oznake(v).SelectRow(0, True) : Oznake(v).SelectRow(1, True)
            ' The dates as they were before the dialog ran.
            Dim prije = Kolona(v, "VI_DATUM")
            UDijalogu(Of VirmaniDatumForm)(Sub() v.comboOpcije.SelectedIndex = 21,
                                           Sub(d)
                                               ' Saves with no date chosen and closes any message
                                               ' this raises; the dialog is then cancelled.
                                               ZatvoriOsim(Of VirmaniDatumForm)(Sub() Klik(d.btnSnimi))
                                               Klik(d.btnOtkazi)
                                           End Sub)
            Sacekaj()
            ' Each ticked order's date matches its value from before.
            Assert.Equal(prije, Kolona(v, "VI_DATUM"))
            Klik(v.btnIzlaz)
        End Using
    End Sub

End Class
