Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The start through the program's own code: the sign-in and company choice, AppLogin, the licence
' and the rights on the main window's ribbon, and one ribbon click. The stand-in cloud server (stubs/CloudServer)
' runs in the test on a free port of 127.0.0.1, and the program's CloudBaseAddress points at it.
Public Class StartTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staraAdresa As String
    Private ReadOnly stariMyDoc As String = gMyDocFolder
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "Start_" & Guid.NewGuid().ToString("N"))
    Private Const Firma As String = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"

    Public Sub New()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        server = New CloudServer.Server(port, Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staraAdresa = modPomocneFunkcije.CloudBaseAddress()
        PostaviAdresu(String.Format("http://127.0.0.1:{0}/", port))
        ' The login keeps its copy of the user (tblUser_*.usr) under gMyDocFolder.
        Directory.CreateDirectory(folder)
        gMyDocFolder = folder & Path.DirectorySeparatorChar
        gFirmaGUID = Firma
        gAutoLoginKorisnik = ""
        gAutoLoginPassword = ""
        gOnlineOffLine = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        PostaviAdresu(staraAdresa)
        server.Stop()
        gMyDocFolder = stariMyDoc
        Try
            Directory.Delete(folder, True)
        Catch ex As Exception
        End Try
    End Sub

    ' CloudBaseAddress reads appSettings on each call; this sets the value in the configuration that Mono keeps
    ' for the process (the file itself is not changed).
    Private Shared Sub PostaviAdresu(ByVal adresa As String)
        Dim cm As Type = Type.GetType("System.Configuration.ConfigurationManager, System.Configuration, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")
        Dim sistem As Object = cm.GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim cfg As Object = sistem.GetType().GetProperty("Configuration", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(sistem)
        cfg.AppSettings.Settings(modPomocneFunkcije.CLOUD_BASE_ADDRESS_KEY).Value = adresa
    End Sub

    ' Runs the call while closing each message box it shows (the login reports a refusal with ErrorMessage);
    ' gives how many were closed.
    Private Shared Function ZatvoriPoruke(ByVal poziv As Action) As Integer
        Dim zatvoreno As Integer = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           f.Close()
                                           zatvoreno += 1
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return zatvoreno
    End Function

    ' The strip item of a ribbon command under its page (the ribbon is shown as a menu bar).
    Private Shared Function Stavka(ByVal items As ToolStripItemCollection, ByVal tekst As String) As ToolStripItem
        For Each ti As ToolStripItem In items
            If ti.Text = tekst Then Return ti
            Dim mi = TryCast(ti, ToolStripMenuItem)
            If mi IsNot Nothing Then
                Dim r = Stavka(mi.DropDownItems, tekst)
                If r IsNot Nothing Then Return r
            End If
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub IzborFirmiFormSignsInAndListsTheCompaniesOfTheUser()
        Using f As New IzborFirmiForm
            f.txtKorisnik.Text = "admin"
            f.txtLozinka.Text = "admin123"
            f.Prijava()
            Assert.Equal("admin", gAutoLoginKorisnik)
            Assert.Equal("admin123", gAutoLoginPassword)
            gFirmaGUID = ""
            Assert.True(f.IzaberiFirmu())
        End Using
        Assert.Equal(Firma, gFirmaGUID)
    End Sub

    <Fact>
    Public Sub AppLoginAnswersForGoodLoginUnknownUserAndWrongPassword()
        Dim rezultat As Short
        Assert.Equal(0, ZatvoriPoruke(Sub() rezultat = AppLogin("admin", "admin123", gKoristeSeKarticeZaLogin, Firma, "-1")))
        Assert.Equal(2S, rezultat)
        Assert.Equal("Ana", GetUser.Ime)

        Assert.Equal(1, ZatvoriPoruke(Sub() rezultat = AppLogin("nepoznat", "admin123", gKoristeSeKarticeZaLogin, Firma, "-1")))
        Assert.Equal(1S, rezultat)

        Assert.Equal(1, ZatvoriPoruke(Sub() rezultat = AppLogin("admin", "pogresna", gKoristeSeKarticeZaLogin, Firma, "-1")))
        Assert.Equal(0S, rezultat)
        Assert.Equal("Ana", GetUser.Ime)
    End Sub

    ' Without the cloud (a port nothing listens on), the user who signed in on this machine before signs in from the
    ' copy the login kept (tblUser_*.usr): AppLogin answers 2, as for a login on the cloud.
    <Fact>
    Public Sub AppLoginWithoutTheCloudSignsInFromTheLocalCopy()
        Assert.Equal(2S, AppLogin("admin", "admin123", False, Firma, "-1"))
        Dim kopije = Path.Combine(folder, Firma)
        Assert.True(SacekajDok(Function() Directory.Exists(kopije) AndAlso Directory.GetFiles(kopije, "tblUser_*.usr").Length > 0))
        Sacekaj()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        PostaviAdresu(String.Format("http://127.0.0.1:{0}/", port))
        Assert.Equal(2S, AppLogin("admin", "admin123", False, Firma, "-1"))
    End Sub

    <Fact>
    Public Sub LicenceRefusalLeavesTheLicensedPagesHidden()
        Assert.Equal(2S, AppLogin("admin", "admin123", False, Firma, "-1"))
        PostaviLicencu(False)
        Using f As New MainForm
            f.DefinicijaPravaPoMenijima()
            Assert.True(f.rpGK.Visible)
            f.DefinicijaPravaPoLicenci()
            For Each p In {f.rpGK, f.rpSiS, f.rpPLACE, f.rpFU, f.rpVP, f.rpMP, f.rpPRO, f.rpHOTEL, f.rpREAL, f.rpBuild, f.rpSERVISI}
                Assert.False(p.Visible, p.Name)
            Next
            Assert.True(f.rpSIF.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RibbonClickOpensItsForm()
        Assert.Equal(2S, AppLogin("admin", "admin123", False, Firma, "-1"))
        Using f As New MainForm
            Dim strana = Stavka(CType(f.RibonAplikacije, MenuStrip).Items, f.rpSIF.Text)
            Stavka(CType(strana, ToolStripMenuItem).DropDownItems, f.SIFKursneListe.Caption).PerformClick()
            Assert.Single(f.MdiChildren.OfType(Of KursnaListaForm)())
        End Using
    End Sub

End Class
