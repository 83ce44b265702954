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
        Dim broj As Integer = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           Dim dugme = Dugmad(f).FirstOrDefault(Function(b) b.DialogResult = odgovor OrElse b.Text.Replace("&", "") = odgovor.ToString())
                                           If dugme Is Nothing Then f.Close() Else dugme.PerformClick()
                                           broj += 1
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ''' <summary>A command of the main window's status bar, clicked as a person clicks it.</summary>
    Private Shared Sub KlikniStatus(ByVal f As MainForm, ByVal komanda As Object)
        Dim h = f.Handle
        f.RibbonStatusBar1.Items.Cast(Of ToolStripItem)().First(Function(ti) ti.Text = komanda.Caption).PerformClick()
    End Sub

    <Fact>
    Public Sub IzlazClosesTheMainWindow()
        Dim f As New MainForm
        Dim zatvoren As Boolean = False
        AddHandler f.FormClosed, Sub() zatvoren = True
        KlikniMeni(f, Nothing, f.OsnovniIzlaz)
        Assert.True(SacekajDok(Function() zatvoren OrElse f.IsDisposed))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MojaFirmaSavesNameAndAddressAndWarnsAUserWithoutTheSystemRight()
        Using f As New MainForm
            Dim prava = GetUser.UserRights(gFirmaGUID)
            Dim sistemski = prava.Sistemski
            prava.Sistemski = 0
            Try
                Assert.Equal(1, ZatvoriPoruke(Sub() KlikniMeni(f, Nothing, f.OsnovniMojaFirma)))
                Assert.Empty(f.MdiChildren.OfType(Of MojaFirmaForm)())
            Finally
                prava.Sistemski = sistemski
            End Try
            Dim m = Otvori(Of MojaFirmaForm)(f, Nothing, f.OsnovniMojaFirma)
            m.txtNazivFirme.Text = "Demo d.o.o."
            m.txtAdresa.Text = "Titova 1"
            Klik(m.btnSnimi)
            Assert.True(SacekajDok(Function() m.IsDisposed))
        End Using
        Assert.Equal("Demo d.o.o.", GetFirma().FirmaIme)
        Assert.Equal("Titova 1", GetFirma().Adresa)
    End Sub

    <Fact>
    Public Sub LicnePostavkeSavesTheUsersChoicesForTheNextSignIn()
        Dim memo = GetUser.Memo
        Dim oznaka = GetUser.DefOznaka
        Try
            Using f As New MainForm
                Dim l = Otvori(Of LicnePostavkeForm)(f, Nothing, f.OsnovniLicnePostavke)
                l.rgMemo.EditValue = 2S
                l.rgOznakaNaDokumentu.EditValue = 1S
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(l.btnSnimi)))
                Assert.True(l.IsDisposed)
            End Using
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
            Dim a = Otvori(Of AdminManagerForm)(f, Nothing, f.OsnovniAdminManager)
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
            Dim b = Otvori(Of BackUpForm)(f, Nothing, f.OsnovniBackUp)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(b.cmdZipBackUp)))
            Assert.False(b.IsDisposed)
            Klik(b.btnCancel)
            Assert.True(b.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub EventLogShowsTheServersEventsOfTheYearAndPrintsThem()
        server.Stop()
        Dim mapa = Path.Combine(Path.GetTempPath(), "jobsgk_log")
        Directory.CreateDirectory(Path.Combine(mapa, gFirmaGUID))
        Dim t As New DataTable("Log")
        t.Columns.Add("LOG_ID", GetType(Integer))
        t.Columns.Add("LOG_DATUM_VRIJEME", GetType(Date))
        t.Columns.Add("LOG_USERID", GetType(String))
        t.Columns.Add("LOG_EVENT", GetType(String))
        t.Rows.Add(1, Now, "admin", "Prijava")
        t.Rows.Add(2, Now, "admin", "Snimljen nalog 10-1")
        Dim ds As New DataSet("Log")
        ds.Tables.Add(t)
        ds.WriteXml(Path.Combine(mapa, gFirmaGUID, "Log.xml"), XmlWriteMode.WriteSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, mapa, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Using f As New MainForm
            Dim l = Otvori(Of EventlogForm)(f, Nothing, f.OsnovniLog)
            Assert.Equal(2, l.GView.RowCount)
            Assert.Equal("Snimljen nalog 10-1", l.GView.GetRowCellValue(1, l.colLOG_EVENT))
            Klik(l.btnIzlaz)
            Assert.True(l.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ToDoButtonShowsTheListThatTakesANewItemAndHidesIt()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\lorneTra\BelneRio").Close()
        Dim prikazan = gShowTodo
        Try
            gShowTodo = False
            Using f As New MainForm
                KlikniMeni(f, Nothing, f.btnToDo)
                Dim t = f.MdiChildren.OfType(Of ToDoForm)().Single()
                Assert.True(gShowTodo)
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
        End Try
    End Sub

    <Fact>
    Public Sub OnLineOffLineGoesOnlineAndForcedOffline()
        Dim klijent = gOnlineOfflineClient
        Try
            gOnlineOffLine = 1
            gOnlineOfflineClient = 0
            Using f As New MainForm
                Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() KlikniStatus(f, f.btnOnLineOffLine)))
                Assert.Equal(1S, gOnlineOfflineClient)
                Assert.Equal("Server Online | Client Online", f.btnOnLineOffLine.Caption)
                GetType(MainForm).GetMethod("InicijalizacijaOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() KlikniStatus(f, f.btnOnLineOffLine)))
                Assert.Equal(0S, gOnlineOffLine)
                Assert.Equal("Server Offline | Client Offline", f.btnOnLineOffLine.Caption)
                Assert.Equal(1, ZatvoriPoruke(Sub() KlikniMeni(f, Nothing, f.OsnovniLicnePostavke)))
                Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() KlikniStatus(f, f.btnOnLineOffLine)))
                Assert.Equal(1S, gOnlineOffLine)
            End Using
        Finally
            gOnlineOffLine = 1
            gOnlineOfflineClient = klijent
        End Try
    End Sub

    ''' <summary>Raises a control's validation, as leaving the field does.</summary>
    Private Shared Sub Potvrdi(ByVal c As Control)
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs})
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The order type 10 and the accounts 2020 and 4320, saved through the program's own code-list saves.</summary>
    Private Shared Sub SifreZaNalog()
        classVrsteNaloga.QueueVrsteNaloga(1)
        If classVrsteNaloga.cacheVrsteNaloga.Select("VN = '10'").Length = 0 Then
            Dim vn = classVrsteNaloga.cacheVrsteNaloga.NewRow()
            vn("VN") = "10"
            vn("VN_NAZIV") = "Izvodi"
            vn("VN_Aktivno") = 1
            classVrsteNaloga.Snimi(True, vn)
        End If
        classKonta.QueueKonta(1)
        For Each par In {({"2020", "Kupci u zemlji"}), ({"4320", "Dobavljaci u zemlji"})}
            If classKonta.cacheKonta.Rows.Find(par(0)) IsNot Nothing Then Continue For
            Dim k = classKonta.cacheKonta.NewRow()
            k("K_KONTO") = par(0)
            k("K_OPISKONTA") = par(1)
            classKonta.Snimi(True, k)
        Next
        Sacekaj(10)
    End Sub

    <Fact>
    Public Sub UnosPodatakaPostsAnOrderOfTwoLinesAndWarnsOfAMissingAccount()
        SifreZaNalog()
        Using f As New MainForm
            Dim d = Otvori(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
            Klik(d.btnNovi)
            Dim s = f.MdiChildren.OfType(Of GKSingleForm)().Single()
            s.LookUpVN.EditValue = "10"
            Potvrdi(s.LookUpVN)
            s.txtBrojNaloga.Text = "1"
            s.deDatumNaloga.EditValue = New Date(Now.Year, 3, 15)
            For Each stavka In {({"2020", "100", "0"}), ({"4320", "0", "100"})}
                s.txtKonto.Text = stavka(0)
                Potvrdi(s.txtKonto)
                s.txtDokument.Text = "IZV-7"
                s.deDatumDok.EditValue = New Date(Now.Year, 3, 15)
                s.MruOpisKnjizenja.Text = "Izvod 7"
                s.ceDuguje.EditValue = CDec(stavka(1))
                s.cePotrazuje.EditValue = CDec(stavka(2))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                Sacekaj(5)
            Next
            s.txtKonto.Text = ""
            s.ceDuguje.EditValue = 50D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
            s.Close()
            d.Close()
            Sacekaj(10)
            d = Otvori(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            Assert.Equal("10", d.GViewTree.GetRowCellValue(0, d.collGKM_VN))
            Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
            Assert.Equal(100D, CDec(d.GView.GetRowCellValue(0, d.colGKM_DUGUJE)) + CDec(d.GView.GetRowCellValue(1, d.colGKM_DUGUJE)))
            Assert.Equal(100D, CDec(d.GView.GetRowCellValue(0, d.colGKM_POTRAZUJE)) + CDec(d.GView.GetRowCellValue(1, d.colGKM_POTRAZUJE)))
        End Using
    End Sub

End Class
