' Tests that drive MainForm's commands on the application menu and the general-ledger page, fill
' the opened screen, and check both the screen and what a later read from the in-process server
' returns. xUnit builds a new instance for each Fact, so each test gets its own server from the
' constructor, and Dispose stops it. While a call is blocked in a modal dialog, timer helpers
' answer, close or read the message boxes it raises. Prikazi and Ucitaj raise Load, and Potvrdi
' raises validation. SifreZaNalog and NalogNaServeru seed code lists and a posted order that
' several tests read back. Tests that change globals restore them in Finally.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the application menu (Osnovni) and of the general-ledger page (GK) as the program runs them: the ribbon
' click of MainForm opens the screen, the screen takes its input and once a mistake its code checks, and the
' stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload
' reads it back.
Public Class JobsGKTests
    Implements IDisposable

    ''' <summary>
    ''' SacuvajNaServeru can replace this field with a new server, so Dispose stops whichever
    ''' instance is current, not necessarily the one the constructor made.
    ''' </summary>
    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs the call and answers each message box it asks with the button of the given result.</summary>
    Private Shared Function Odgovori(ByVal odgovor As DialogResult, ByVal poziv As Action) As Integer
        ' Counts every modal window handled, whether a button answered it or it was closed; the
        ' tests compare this with the number of boxes the call should raise.
        Dim broj As Integer = 0
        ' Seeding the set with the forms already open keeps a modal window that existed before the
        ' call from being answered.
        Dim odgovoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        ' A Windows Forms timer ticks on the UI thread through the message loop that ShowDialog
        ' runs, so this handler fires while poziv is still blocked inside the dialog.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' The newest modal window not answered yet: one closed before may still be listed.
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not odgovoreni.Contains(x))
                                   If f IsNot Nothing Then odgovoreni.Add(f)
                                   If f Is Nothing Then Exit Sub
                                   ' A button matches by its DialogResult or by its caption
                                   ' without the mnemonic ampersand: for DialogResult.Yes, a
                                   ' button captioned "&Yes" matches because "Yes" equals
                                   ' odgovor.ToString().
                                   Dim dugme = Dugmad(f).FirstOrDefault(Function(b) b.DialogResult = odgovor OrElse b.Text.Replace("&", "") = odgovor.ToString())
                                   ' A box with no matching button is closed instead, and it is
                                   ' still counted.
                                   If dugme Is Nothing Then f.Close() Else dugme.PerformClick()
                                   broj += 1
                               End Sub
            t.Start()
            ' The timer stops only after poziv returns, so only boxes raised during the call are
            ' handled.
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

    ''' <summary>Runs the call and closes each message box it opens, the newest first (a form that was shown modal and closed may stay listed).</summary>
    Private Shared Function ZatvoriPoruke(ByVal poziv As Action) As Integer
        ' Answering with OK clicks the OK button where there is one; any other box falls back to
        ' Close in Odgovori and still adds to the count.
        Return Odgovori(DialogResult.OK, poziv)
    End Function

    ''' <summary>
    ''' Walks the control tree depth-first, yielding each child button before the buttons nested
    ''' inside that child, so buttons in panels and group boxes are found too.
    ''' </summary>
    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ''' <summary>
    ''' Clicks the command and gives the MDI screen it opened, loaded: under Mono an MDI child of a main window that is not
    ''' shown (the test does not run the main window's start) never gets its Load, so it is raised here as showing would.
    ''' </summary>
    Private Shared Function Prikazi(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        ' The screen Otvori returns goes through Ucitaj, so its Load handlers run exactly once
        ' here.
        Return Ucitaj(Otvori(Of T)(f, strana, komanda))
    End Function

    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        ' OnLoad is protected, so it is invoked by reflection with empty event arguments, which
        ' raises the form's Load event as showing it would.
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    ''' <summary>A command of the main window's status bar, clicked as a person clicks it.</summary>
    Friend Shared Sub KlikniStatus(ByVal f As MainForm, ByVal komanda As Object)
        ' Reading Handle creates the main window's handle before the status bar item is clicked.
        Dim h = f.Handle
        ' komanda is an Object, so Caption is resolved late. First throws if no status bar item's
        ' text equals that caption.
        f.RibbonStatusBar1.Items.Cast(Of ToolStripItem)().First(Function(ti) ti.Text = komanda.Caption).PerformClick()
    End Sub

    ''' <summary>
    ''' Data that the server makes itself (its event log, the company record it keeps): the stand-in server restarted with
    ''' the table as its family for the demo company, as its --seed folder gives it.
    ''' </summary>
    Private Sub SacuvajNaServeru(ByVal porodica As String, ByVal t As DataTable)
        ' The running server is stopped first because the new one listens on the same port, taken
        ' from CloudBaseAddress.
        server.Stop()
        ' The folder name depends only on the family, so a second run writes over the same file in
        ' the temp folder.
        Dim mapa = Path.Combine(Path.GetTempPath(), "jobsgk_" & porodica)
        ' The family's file goes in a subfolder named after the company GUID, the layout the
        ' server reads for that company.
        Directory.CreateDirectory(Path.Combine(mapa, gFirmaGUID))
        Dim ds As New DataSet(porodica & "Podaci")
        ds.Tables.Add(t)
        ' WriteSchema keeps the column types, such as Integer and Date in the log table, so the
        ' data is read back typed rather than as strings.
        ds.WriteXml(Path.Combine(mapa, gFirmaGUID, porodica & ".xml"), XmlWriteMode.WriteSchema)
        ' Reusing the same port means the program's client address still reaches the server, and
        ' Dispose later stops this new instance.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, mapa, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>Runs the call, closes each message box it opens and gives their texts.</summary>
    Private Shared Function TekstoviPoruka(ByVal poziv As Action) As List(Of String)
        Dim tekstovi As New List(Of String)
        Dim zatvoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' Same newest-unhandled-modal pick as in Odgovori, but each
                                   ' form is only read and closed, never answered with a button.
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not zatvoreni.Contains(x))
                                   If f IsNot Nothing Then zatvoreni.Add(f)
                                   If f Is Nothing Then Exit Sub
                                   ' Whatever class the box is, every private String field of the
                                   ' form is collected and joined with " | ". The message text is
                                   ' thereby captured wherever the box keeps it, and the test's
                                   ' failure output shows it.
                                   tekstovi.Add(String.Join(" | ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(String)).Select(Function(p) CStr(p.GetValue(f)))))
                                   f.Close()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return tekstovi
    End Function

    <Fact>
    Public Sub IzlazClosesTheMainWindow()
        ' Not wrapped in Using because the Izlaz command closes the window itself; Dispose
        ' afterwards releases it whichever way it ended.
        Dim f As New MainForm
        Dim zatvoren As Boolean = False
        AddHandler f.FormClosed, Sub() zatvoren = True
        KlikniMeni(f, Nothing, f.OsnovniIzlaz)
        ' Passes as soon as FormClosed has fired or the form is already disposed.
        Assert.True(SacekajDok(Function() zatvoren OrElse f.IsDisposed))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MojaFirmaWarnsAUserWithoutTheSystemRight()
        ' Saving a name and address, from the stand-in's own record of the company: JobsMojaFirmaTests.
        Using f As New MainForm
            ' The rights object is changed in place for the company, so the original Sistemski
            ' value is kept and restored in Finally for the tests that follow.
            Dim prava = GetUser.UserRights(gFirmaGUID)
            Dim sistemski = prava.Sistemski
            prava.Sistemski = 0
            Try
                ' Without the right, the command raises exactly one message, and the following
                ' check proves the screen was never opened.
                Assert.Equal(1, ZatvoriPoruke(Sub() KlikniMeni(f, Nothing, f.OsnovniMojaFirma)))
                Assert.Empty(f.MdiChildren.OfType(Of MojaFirmaForm)())
            Finally
                prava.Sistemski = sistemski
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LicnePostavkeSavesTheUsersChoicesForTheNextSignIn()
        ' The signed-in user's current choices are saved so that Finally can put them back
        ' whatever the test does.
        Dim memo = GetUser.Memo
        Dim oznaka = GetUser.DefOznaka
        Try
            Using f As New MainForm
                Dim l = Prikazi(Of LicnePostavkeForm)(f, Nothing, f.OsnovniLicnePostavke)
                l.rgMemo.EditValue = 2S
                l.rgOznakaNaDokumentu.EditValue = 1S
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(l.btnSnimi)))
                Assert.True(l.IsDisposed)
            End Using
            ' Zeroing the in-memory values first proves that the 2 and 1 checked next come from
            ' the sign-in's read of what the screen saved, not from what the screen left in
            ' memory.
            GetUser.Memo = 0
            GetUser.DefOznaka = 0
            Assert.Equal(2S, GetUser.ValidateUser_Cloud("admin", "admin123", gFirmaGUID))
            Assert.Equal(2S, GetUser.Memo)
            Assert.Equal(1S, GetUser.DefOznaka)
        Finally
            GetUser.Memo = memo
            GetUser.DefOznaka = oznaka
        End Try
    End Sub

    <Fact>
    Public Sub AdminManagerRefusesAnUnknownCommandAndOpensTheSecondManager()
        Using f As New MainForm
            Dim a = Prikazi(Of AdminManagerForm)(f, Nothing, f.OsnovniAdminManager)
            ' An ordinary query is refused with one message and opens nothing; only the exact text
            ' "ctrl+alt+f10" opens the second manager.
            a.txtSQL.Text = "SELECT 1"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(a.btnRun)))
            Assert.Empty(f.MdiChildren.OfType(Of AdminManagerForm2)())
            a.txtSQL.Text = "ctrl+alt+f10"
            Klik(a.btnRun)
            Assert.Single(f.MdiChildren.OfType(Of AdminManagerForm2)())
        End Using
    End Sub

    <Fact>
    Public Sub BackUpIsRefusedWithoutTheLicence()
        Using f As New MainForm
            Dim b = Prikazi(Of BackUpForm)(f, Nothing, f.OsnovniBackUp)
            ' The zip backup is refused with one message and the screen stays open; only Cancel
            ' disposes it.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(b.cmdZipBackUp)))
            Assert.False(b.IsDisposed)
            Klik(b.btnCancel)
            Assert.True(b.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub EventLogShowsTheServersEventsOfTheYearAndPrintsThem()
        ' Typed columns match what the event log expects, with the timestamp as a Date and the id
        ' as an Integer.
        Dim t As New DataTable("Log")
        t.Columns.Add("LOG_ID", GetType(Integer))
        t.Columns.Add("LOG_DATUM_VRIJEME", GetType(Date))
        t.Columns.Add("LOG_USERID", GetType(String))
        t.Columns.Add("LOG_EVENT", GetType(String))
        t.Rows.Add(1, Now, "admin", "Prijava")
        t.Rows.Add(2, Now, "admin", "Snimljen nalog 10-1")
        SacuvajNaServeru("Log", t)
        Using f As New MainForm
            Dim l = Prikazi(Of EventlogForm)(f, Nothing, f.OsnovniLog)
            Assert.True(SacekajDok(Function() l.GView.RowCount = 2))
            ' Sorting both lists makes the check independent of the order in which the grid shows
            ' the two events.
            Assert.Equal({"Prijava", "Snimljen nalog 10-1"}, {0, 1}.Select(Function(i) CStr(l.GView.GetRowCellValue(i, l.colLOG_EVENT))).OrderBy(Function(x) x))
            Klik(l.btnIzlaz)
            Assert.True(l.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ToDoButtonShowsTheListThatTakesANewItemAndHidesIt()
        ' Makes sure the current user's registry key exists before MainForm is built; CreateSubKey
        ' opens the key if it is already there, and Close releases it at once.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\lorneTra\BelneRio").Close()
        Dim prikazan = gShowTodo
        Try
            ' Starting hidden means the first click shows the list, which gShowTodo must then
            ' report; the second click hides it again.
            gShowTodo = False
            Using f As New MainForm
                KlikniMeni(f, Nothing, f.btnToDo)
                Dim t = Ucitaj(f.MdiChildren.OfType(Of ToDoForm)().Single())
                Assert.True(gShowTodo)
                ' A new item with an empty description is refused with one message and adds
                ' nothing, so the two filled items that follow give exactly two rows.
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(t.btnNovi)))
                t.meOpis.Text = "Zatvoriti mjesec"
                Klik(t.btnNovi)
                t.meOpis.Text = "Poslati PDV prijavu"
                Klik(t.btnNovi)
                Klik(t.btnOsvjezi)
                Assert.Equal(2, t.GView.RowCount)
                KlikniMeni(f, Nothing, f.btnToDo)
                Assert.False(gShowTodo)
                Assert.True(SacekajDok(Function() t.IsDisposed))
            End Using
        Finally
            gShowTodo = prikazan
            ' The list was never shown, so its FormClosed (which clears fToDo) may not have run.
            If fToDo IsNot Nothing AndAlso fToDo.IsDisposed Then fToDo = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub OnLineOffLineTakesTheClientOnlineOnlyWhenAsked()
        Dim klijent = gOnlineOfflineClient
        Try
            ' The server is online and the client offline, so the button asks whether to take the
            ' client online.
            gOnlineOffLine = 1
            gOnlineOfflineClient = 0
            ' Going online reloads the code lists that the start loaded first (its ConnectForm step).
            classKonta.QueueKonta(1) : classPartneri.QueuePartneri(1) : classArtikliKategorije.QueueGrupeArtikala(1)
            classArtikal.QueueArtikli(1) : classArtikal.QueueArtikalBarkodovi(1) : classSklad.QueueSklad(1)
            classSklad.QueueSkladUserRights(1) : classSklad.QueueSkladPOS(1) : classCjenovnik.QueueSkladCijene_Stream(1)
            classCarinskeTarife.QueueCarinskeTarife(1)
            Using f As New MainForm
                ' Answering No leaves the client offline with one question asked; answering Yes
                ' switches it to 1 and changes the caption.
                Assert.Equal(1, Odgovori(DialogResult.No, Sub() KlikniStatus(f, f.btnOnLineOffLine)))
                Assert.Equal(0S, gOnlineOfflineClient)
                Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() KlikniStatus(f, f.btnOnLineOffLine)))
                Assert.Equal(1S, gOnlineOfflineClient)
                Assert.Equal("Server Online | Client Online", f.btnOnLineOffLine.Caption)
                ' The server check it started reports back to the main window; it ends before the window goes.
                Dim provjera = CType(GetType(MainForm).GetField("RefreshTestServiceThread", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Threading.Thread)
                ' The thread is read by reflection because it is private; the test waits until it
                ' has ended before going on.
                Assert.True(SacekajDok(Function() Not provjera.IsAlive))
                ' Its answer queues the reload of the code lists (pool threads); they get the time to finish while the server is up.
                Sacekaj(30)
            End Using
        Finally
            gOnlineOfflineClient = klijent
        End Try
    End Sub

    ''' <summary>Raises a control's validation, as leaving the field does.</summary>
    Private Shared Sub Potvrdi(ByVal c As Control)
        ' Validating is raised with a CancelEventArgs whose Cancel is ignored, then Validated, the
        ' same pair leaving the field raises; the helper in JobsGKExportTests raises only
        ' Validating.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs})
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The order type 10 and the accounts 2020 and 4320, saved through the program's own code-list saves.</summary>
    Friend Shared Sub SifreZaNalog()
        ' Each code list is reloaded from the server first, so the checks below see what is
        ' already saved and add only what is missing, with no duplicates when several tests call
        ' this.
        classVrsteNaloga.QueueVrsteNaloga(1)
        If classVrsteNaloga.cacheVrsteNaloga.Select("VN = '10'").Length = 0 Then
            Dim vn = classVrsteNaloga.cacheVrsteNaloga.NewRow()
            vn("VN") = "10"
            vn("VN_NAZIV") = "Izvodi"
            vn("VN_Aktivno") = 1
            classVrsteNaloga.Snimi(True, vn)
        End If
        classOpisiKnjizenja.QueueOpisi(1)
        classObrJed.QueueObrJed(1)
        classKonta.QueueKonta(1)
        For Each par In {({"2020", "Kupci u zemlji"}), ({"4320", "Dobavljaci u zemlji"})}
            ' Rows.Find needs the account cache to have a primary key; an account already present
            ' is skipped.
            If classKonta.cacheKonta.Rows.Find(par(0)) IsNot Nothing Then Continue For
            Dim k = classKonta.cacheKonta.NewRow()
            k("K_KONTO") = par(0)
            k("K_OPISKONTA") = par(1)
            classKonta.Snimi(True, k)
        Next
        ' Waits before returning, so the screens and reads that follow find the saved order type
        ' and accounts.
        Sacekaj(10)
    End Sub

    <Fact>
    Public Sub UnosPodatakaPostsAnOrderOfTwoLinesAndWarnsOfAMissingAccount()
        SifreZaNalog()
        ' GL_PRO is set to 1 only for this test; Finally restores the earlier value.
        Dim pro = GL_PRO
        GL_PRO = 1
        Try
        Using f As New MainForm
            Dim d = Prikazi(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
            Klik(d.btnNovi)
            Dim s = Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
            s.LookUpVN.EditValue = "10"
            ' The order type is validated as if the field were left, so the screen takes it up
            ' before any line is saved.
            Potvrdi(s.LookUpVN)
            s.txtBrojNaloga.Text = "1"
            s.deDatumNaloga.EditValue = New Date(Now.Year, 3, 15)
            ' The two lines balance: 2020 debit 100 and 4320 credit 100, both under document
            ' IZV-7.
            For Each stavka In {({"2020", "100", "0"}), ({"4320", "0", "100"})}
                s.txtKonto.Text = stavka(0)
                Potvrdi(s.txtKonto)
                s.txtDokument.Text = "IZV-7"
                s.deDatumDok.EditValue = New Date(Now.Year, 3, 15)
                s.MruOpisKnjizenja.Text = "Izvod 7"
                s.ceDuguje.EditValue = CDec(stavka(1))
                s.cePotrazuje.EditValue = CDec(stavka(2))
                ' Collecting the texts rather than counting them puts any unexpected message into
                ' the assertion's failure output.
                Dim poruke = TekstoviPoruka(Sub() Klik(s.btnSnimi))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Sacekaj(5)
            Next
            ' With the account cleared, a 50 debit is refused with one message and nothing is
            ' posted, so the reloaded journal still holds exactly the two lines.
            s.txtKonto.Text = ""
            s.ceDuguje.EditValue = 50D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
            s.Close()
            d.Close()
            Sacekaj(10)
            ' A new screen reloads the journal, so its tree and grid show what the server kept,
            ' not the closed screen's rows.
            d = Prikazi(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            Assert.Equal("10", d.GViewTree.GetRowCellValue(0, d.collGKM_VN))
            Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
            ' The debits and credits are summed over both rows because the grid's row order is not
            ' fixed.
            Assert.Equal(100D, CDec(d.GView.GetRowCellValue(0, d.colGKM_DUGUJE)) + CDec(d.GView.GetRowCellValue(1, d.colGKM_DUGUJE)))
            Assert.Equal(100D, CDec(d.GView.GetRowCellValue(0, d.colGKM_POTRAZUJE)) + CDec(d.GView.GetRowCellValue(1, d.colGKM_POTRAZUJE)))
        End Using
        Finally
            GL_PRO = pro
        End Try
    End Sub

    ''' <summary>Two lines of order 10-2 (2020 debit 100, 4320 credit 100) posted through the journal's own synchronous save.</summary>
    Private Shared Sub NalogNaServeru()
        ' The journal's structure is built first, so the clone has its columns; only the clone's
        ' rows are added.
        classGKDnevni.cachoGKMaster_CreateStructure()
        Dim t = classGKDnevni.cachoGKMaster.Clone()
        For Each stavka In {({"2020", "Kupci u zemlji", "100", "0"}), ({"4320", "Dobavljaci u zemlji", "0", "100"})}
            Dim r = t.NewRow()
            ' Gives the two lines the ids -1 and -2: the row count is 0 and then 1 when each id is
            ' set, before its row is added.
            r("GKM_ID") = -t.Rows.Count - 1
            r("GKM_VN") = "10" : r("GKM_NALOG") = "2" : r("GKM_DATNALOG") = New Date(Now.Year, 4, 1) : r("GKM_GODINA") = CShort(Now.Year)
            r("GKM_KONTO") = stavka(0) : r("K_OPISKONTA") = stavka(1) : r("GKM_DOK") = "IZV-8" : r("GKM_DATDOK") = New Date(Now.Year, 4, 1)
            r("GKM_OPIS") = "Izvod 8" : r("GKM_DUGUJE") = CDec(stavka(2)) : r("GKM_POTRAZUJE") = CDec(stavka(3))
            t.Rows.Add(r)
            Dim poruka As String = String.Empty
            ' Each line is saved synchronously, and an empty message means the save reported
            ' nothing wrong.
            Dim snimi As New classSnimiGKDnevni(True, Drow_DS(r, False))
            snimi.SnimiStakvuSync(poruka)
            Assert.Equal("", poruka)
        Next
    End Sub

    <Fact>
    Public Sub PrometOpensForEachKindOfPartnerAndPrintsTheAccountsTurnover()
        NalogNaServeru()
        Using f As New MainForm
            ' Each tuple holds the command, the sender code the screen must get, and the number LR
            ' turns into the expected title.
            For Each par In {Tuple.Create(CObj(f.gkKupciPromet), "1", 515), Tuple.Create(CObj(f.gkDobavljaciPromet), "2", 516), Tuple.Create(CObj(f.gkOstaliPromet), "3", 517), Tuple.Create(CObj(f.GKKontaPromet), "0", 66)}
                Dim p = Prikazi(Of GKUpitnaPromet)(f, f.rpGK, par.Item1)
                Assert.Equal(par.Item2, p.myPosiljalac)
                Assert.Equal(LR(par.Item3, -1), p.Text)
                ' Only the accounts' screen is printed; its preview is exactly one more open form,
                ' the newest, which is then closed.
                If par.Item2 = "0" Then
                    Dim prije = Application.OpenForms.Count
                    Klik(p.btnPrintaj)
                    Dim pregled = Application.OpenForms.Cast(Of Form)().Last()
                    Assert.Equal(prije + 1, Application.OpenForms.Count)
                    pregled.Close()
                End If
                p.Close()
                p.Dispose()
            Next
        End Using
        ' The report is built directly to check its data: SALDO is debit minus credit, so 2020
        ' gives 100 - 0 = 100 and 4320 gives 0 - 100 = -100.
        Using r As New PrometReport("PrometKonta", 0, 0, "", Now)
            Dim promet = CType(r.DataSource, DataSet).Tables("Promet")
            Assert.Equal(2, promet.Rows.Count)
            Assert.Equal(100D, CDec(promet.Select("KONTO = '2020'")(0)("SALDO")))
            Assert.Equal(-100D, CDec(promet.Select("KONTO = '4320'")(0)("SALDO")))
        End Using
    End Sub

    <Fact>
    Public Sub NaloziListsThePostedOrderAndPrintsItsLinesAfterAskingForASelection()
        NalogNaServeru()
        Using f As New MainForm
            Dim n = Prikazi(Of GK_SS_UpitnaNalozi)(f, f.rpGK, f.btnGKNalozi)
            Assert.Equal(1S, n.myPosiljalac)
            Assert.Equal(1, n.GView.RowCount)
            Assert.Equal("2", n.GView.GetRowCellValue(0, n.colGKM_NALOG))
            ' With no row selected, Print raises one message and opens nothing; selecting the
            ' order's row makes Print open one preview.
            n.GView.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnPrint)))
            n.GView.SelectRow(0)
            Dim prije = Application.OpenForms.Count
            Klik(n.btnPrint)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
        End Using
        ' The selection string is the quoted order key: type, number and year of the order
        ' NalogNaServeru posted.
        Using r As New GKNaloziReport("'10-2-" & Now.Year & "'", 1)
            Dim stavke = CType(r.DataSource, DataTable)
            Assert.Equal(2, stavke.Rows.Count)
            Assert.Equal(100D, stavke.Rows.Cast(Of DataRow)().Sum(Function(x) CDec(x("GKM_DUGUJE"))))
        End Using
    End Sub

    <Fact>
    Public Sub PovratNalogaTakesThePostedOrderBackOnlyWhenConfirmed()
        NalogNaServeru()
        Using f As New MainForm
            Dim p = Prikazi(Of GKPovratNalogaForm)(f, f.rpGK, f.GKPovratNaloga)
            Try
                Assert.Equal(1, p.GVNalozi.RowCount)
                p.GVNalozi.FocusedRowHandle = 0
                ' Answering No keeps the order listed; answering Yes takes it back and empties the
                ' list.
                Assert.Equal(1, Odgovori(DialogResult.No, Sub() Klik(p.btnPovrat)))
                Assert.Equal(1, p.GVNalozi.RowCount)
                Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() Klik(p.btnPovrat)))
                Assert.Equal(0, p.GVNalozi.RowCount)
            Finally
                p.Close()
                p.Dispose()
            End Try
        End Using
        ' Reading the order tree again after the screen is gone shows nothing left, so the return
        ' reached the server.
        Assert.Equal(0, classGKDnevni.PopulateTreeListView(0, 0, 0).Rows.Count)
    End Sub

    <Fact>
    Public Sub BrzaKarticaOpensForAccountsAndEachKindOfPartnerAndShowsTheAccountsLines()
        NalogNaServeru()
        Using f As New MainForm
            For Each par In {Tuple.Create(CObj(f.GKKupciBrzaKartica), "1", "Kupci"), Tuple.Create(CObj(f.GKDobavljaciBrzaKartica), "2", "Dobavljaci"), Tuple.Create(CObj(f.GKOstaliPartneriBrzaKartica), "3", "Ostali"), Tuple.Create(CObj(f.GKBrzaKartica), "0", "Konta")}
                Dim k = Prikazi(Of GKBrzaKarticaForm)(f, f.rpGK, par.Item1)
                Assert.Equal(par.Item2, k.myPosiljalac)
                Assert.Equal("Brza kartica - " & par.Item3, k.Text)
                If par.Item2 = "0" Then
                    ' Printing with no account chosen raises one message; with account 2020 the
                    ' report holds only its debit line of 100 from IZV-8.
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
                    k.txtPartneri.Text = "2020"
                    ' NapraviIzvjestaj is called directly so the report's data can be checked
                    ' before the real print opens a preview.
                    Using r = k.NapraviIzvjestaj()
                        Dim kartica = CType(r.DataSource, DataSet).Tables("BrzaKartica")
                        Assert.Equal(1, kartica.Rows.Count)
                        Assert.Equal(100D, CDec(kartica.Rows(0)("DUG")))
                        Assert.Equal("IZV-8", kartica.Rows(0)("DOK"))
                    End Using
                    Dim prije = Application.OpenForms.Count
                    Klik(k.btnPrintaj)
                    Assert.Equal(prije + 1, Application.OpenForms.Count)
                    Application.OpenForms.Cast(Of Form)().Last().Close()
                End If
                k.Close()
                k.Dispose()
            Next
        End Using
    End Sub

    ' The admin manager's Ctrl+Alt+F11 screen (xxForma): preparing the file before any file was imported does nothing.
    <Fact>
    Public Sub AdminManagerXxFormaPreparesNothingBeforeAnImport()
        Using f As New MainForm
            Dim a = Prikazi(Of AdminManagerForm)(f, Nothing, f.OsnovniAdminManager)
            a.txtSQL.Text = "ctrl+alt+f11"
            Klik(a.btnRun)
            Dim x = f.MdiChildren.OfType(Of xxForma)().Single()
            ' Before any import, preparing the file raises no message.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(x.btnMALPripremaFajla)))
        End Using
    End Sub

End Class
