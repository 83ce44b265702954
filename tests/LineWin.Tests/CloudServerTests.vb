Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports ICSharpCode.SharpZipLib.Zip
Imports LineWin

' Mono's WCF reads the client configuration without a lock, so clients built from app.config on two test
' threads at once can fail ("Collection was modified"); the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The stand-in cloud server (stubs/CloudServer), started in the test on a free port of 127.0.0.1 and called
' through the program's own client classes, built from app.config as the callers build them.
Public Class CloudServerTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly baseAddress As String
    Private Const Firma As String = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"

    Public Sub New()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        baseAddress = String.Format("http://127.0.0.1:{0}/", port)
        server = New CloudServer.Server(port, Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Function Korisnici() As lorneTra.Cloud.Korisnici.CloudKorisniciClient
        Dim c As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        c.Endpoint.Address = New EndpointAddress(baseAddress & "ba/CloudKorisnici.svc")
        Return c
    End Function

    ' The zipped DataSet as the login reads it (modZipUnzip.UnZip_MS_HDD: the zip's entry is DataSet XML).
    Private Shared Function Unzip(ByVal bytes As Byte()) As DataSet
        Dim ds As New DataSet
        Using z As New ZipInputStream(New MemoryStream(bytes))
            z.GetNextEntry()
            ds.ReadXml(z)
        End Using
        Return ds
    End Function

    <Fact>
    Public Sub SignInChecksUserAndPassword()
        Dim c = Korisnici()
        Dim sMessage As String = ""
        Dim bytes As Byte() = c.GetUserByUserNameWPasswordCheck("admin", "admin123", sMessage)
        Assert.Equal("", sMessage)
        Dim ds = Unzip(bytes)
        Assert.Equal("Ana", ds.Tables("User").Rows(0)("US_IME"))
        Assert.NotEmpty(ds.Tables("UserRights").Rows)
        Assert.NotEmpty(ds.Tables("UserSettings").Rows)

        c.GetUserByUserNameWPasswordCheck("admin", "pogresna", sMessage)
        Assert.Equal("0", sMessage)
        c.GetUserByUserNameWPasswordCheck("nepoznat", "admin123", sMessage)
        Assert.Equal("1", sMessage)
        c.Close()
    End Sub

    <Fact>
    Public Sub SeatLimitCountsSignedInMachines()
        ' The company of users.xml has two seats.
        Dim c = Korisnici()
        Dim sMessage As String = ""
        Assert.Equal(0S, c.MoguLiDodatiRekord("admin", Firma, "PC-1|a", sMessage))
        Assert.Equal(0S, c.MoguLiDodatiRekord("operater", Firma, "PC-2|b", sMessage))
        Assert.Equal(1S, c.MoguLiDodatiRekord("operater", Firma, "PC-3|c", sMessage))
        Assert.Equal(2, c.SpisakLogovanihKorisnika(Firma).Tables(0).Rows.Count)
        c.OdlogujMe("admin", Firma, "PC-1|a")
        Assert.Equal(0S, c.MoguLiDodatiRekord("operater", Firma, "PC-3|c", sMessage))
        Assert.Equal("", sMessage)
        c.Close()
    End Sub

    <Fact>
    Public Sub LicenceServerRefuses()
        Dim c As New lorneTra.Cloud.Licence.CloudLicenceClient
        c.Endpoint.Address = New EndpointAddress(baseAddress & "ba/CloudLicence.svc")
        Assert.Equal("", If(c.PostaviLicencu(Firma), ""))
        c.Close()
    End Sub

    <Fact>
    Public Sub SavedRowsAreReadBackByTheirNewIds()
        Dim c As New CloudRealEstate.CloudRealClient
        c.Endpoint.Address = New EndpointAddress(baseAddress & "bl/CloudReal.svc")
        Dim sMessage As String = "x"
        Dim prvi As Integer = c.Ugovori_Snimi(Firma, Ugovor("U-1/2026"), True, sMessage)
        Assert.Equal("", sMessage)
        Dim drugi As Integer = c.Ugovori_Snimi(Firma, Ugovor("U-2/2026"), True, sMessage)
        Assert.NotEqual(prvi, drugi)
        Dim procitano As DataTable = c.Ugovori_Load(Firma, drugi, "ba", sMessage).Tables(0)
        c.Close()
        Assert.Equal("", sMessage)
        Assert.Equal(1, procitano.Rows.Count)
        Assert.Equal(drugi, CInt(procitano.Rows(0)("UG_ID")))
        Assert.Equal("U-2/2026", procitano.Rows(0)("UG_Broj"))
    End Sub

    ' A new contract as the form sends it: the id is not given yet.
    Private Shared Function Ugovor(ByVal broj As String) As DataSet
        Dim ds As New DataSet("Ugovori")
        Dim t As DataTable = ds.Tables.Add("Ugovori")
        t.Columns.Add("UG_ID", GetType(Integer))
        t.Columns.Add("UG_Broj", GetType(String))
        t.Rows.Add(0, broj)
        Return ds
    End Function

End Class
