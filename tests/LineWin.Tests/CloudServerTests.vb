Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports ICSharpCode.SharpZipLib.Zip
Imports LineWin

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
    Public Sub SavedRowIsReadBackWithItsNewId()
        Dim ds As New DataSet("Osnovice")
        Dim t As DataTable = ds.Tables.Add("Osnovice")
        t.Columns.Add("PLOS_ID", GetType(Integer))
        t.Columns.Add("PLOS_NAZIV", GetType(String))
        t.Columns.Add("PLOS_TIP", GetType(Integer))
        t.Rows.Add(0, "Topli obrok", 1)
        Dim c As New SolreRel.SolreRelClient
        c.Endpoint.Address = New EndpointAddress(baseAddress & "bl/SolreRel.svc")
        Dim sMessage As String = "x"
        Dim id As Integer = c.OsnoviceSifrarnik_Snimi(Firma, ds, True, sMessage)
        Assert.Equal("", sMessage)
        Assert.True(id > 0)
        Dim procitano As DataTable = c.OsnoviceSifrarnik_PopulateGrid(Firma, sMessage).Tables(0)
        c.Close()
        Assert.Equal("", sMessage)
        Assert.Equal(id, CInt(procitano.Rows(0)("PLOS_ID")))
        Assert.Equal("Topli obrok", procitano.Rows(0)("PLOS_NAZIV"))
    End Sub

End Class
