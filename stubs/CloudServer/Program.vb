' Stand-in cloud server: one console program that serves every contract of LineWin on
' http://127.0.0.1:PORT/ (any path, so every address that Get_BL_Service_URI and GetManagementURI
' build reaches it). Start: mono CloudServer.exe [--port 8733] [--seed FOLDER] [--users FILE]
' It keeps its store across starts in Store.PodaciFolder (Trajno.vb).
Imports System.IO
Imports System.Net
Imports System.Reflection

Public Module Program

    Public Sub Main(args As String())
        Dim port = 8733
        Dim seed As String = Nothing
        Dim users = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml")
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--seed" : seed = args(i + 1)
                Case "--users" : users = args(i + 1)
            End Select
        Next
        Dim server As New Server(port, seed, users, Store.PodaciFolder)
        server.Start()
        Console.WriteLine("CloudServer: " & server.OperationCount & " operations on http://127.0.0.1:" & port & "/, data kept in " & Store.PodaciFolder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module

Public Class Server

    Private ReadOnly _listener As New HttpListener()
    Private ReadOnly _contracts As Contracts
    Private ReadOnly _store As Store
    Private ReadOnly _signIn As SignIn

    ''' <param name="podaci">the folder the store is kept in across starts (Trajno.vb); Nothing keeps nothing, as the tests' servers</param>
    Public Sub New(port As Integer, seed As String, users As String, Optional podaci As String = Nothing)
        Dim program = GetType(LineWin.colDogadjaji).Assembly
        Dim pomocne = program.GetType("LineWin.modPomocneFunkcije")
        Dim kripto = Function(ime As String) pomocne?.GetMethod(ime, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        _contracts = New Contracts(program)
        _store = New Store()
        ' The schemas of the code lists, which the real server gives even with nothing stored.
        _store.Seed(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed"))
        If seed IsNot Nothing Then _store.Seed(seed)
        If podaci IsNot Nothing Then _store.Trajno(podaci)
        _signIn = New SignIn(users, kripto("EncryptString"), kripto("DecryptString"))
        ' Every company of the users file has its record (Refresh_MojaFirma) from the start, as the real server holds one.
        _signIn.ZapisiFirme(_store)
        _listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public ReadOnly Property OperationCount As Integer
        Get
            Return _contracts.Count
        End Get
    End Property

    Public Sub Start()
        _listener.Start()
        Dim t As New Threading.Thread(Sub()
                                          While _listener.IsListening
                                              Dim ctx As HttpListenerContext
                                              Try
                                                  ctx = _listener.GetContext()
                                              Catch ex As Exception
                                                  Exit While
                                              End Try
                                              Threading.ThreadPool.QueueUserWorkItem(Sub() Odgovori(ctx))
                                          End While
                                      End Sub) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub

    Private Sub Odgovori(ctx As HttpListenerContext)
        Dim envelopeNs = "http://schemas.xmlsoap.org/soap/envelope/"
        Dim tijelo As Byte()
        Dim status = 200
        Try
            Dim z = Zahtjev.Procitaj(ctx.Request.InputStream, ctx.Request.Headers("SOAPAction"), ctx.Request.ContentType)
            envelopeNs = z.EnvelopeNs
            Dim op = _contracts.Nadji(z.Action)
            If op Is Nothing Then Throw New InvalidOperationException("No contract of the program has the action " & z.Action)
            Dim ulaz = ProcitajUlaz(op, z)
            Dim izlaz = If(_signIn.Obradi(op, ulaz), _store.Obradi(op, ulaz))
            _store.Zapisi()
            Console.WriteLine(op.Contract & "." & op.Name)
            tijelo = Soap.Odgovor(op, envelopeNs, izlaz)
            ' A one-way operation is answered as WCF does, 202 without a body: given a SOAP body, Mono's client lost the
            ' answer more often under load and waited out its send timeout (OznaciAvansnuFakturuStorniranom).
            If op.IsOneWay Then tijelo = New Byte() {} : status = 202
        Catch ex As Exception
            Console.Error.WriteLine("fault: " & ex.ToString())
            tijelo = Soap.Greska(envelopeNs, ex.Message)
            status = 500
        End Try
        Try
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = If(envelopeNs.Contains("2003/05"), "application/soap+xml; charset=utf-8", "text/xml; charset=utf-8")
            ctx.Response.ContentLength64 = tijelo.Length
            ctx.Response.OutputStream.Write(tijelo, 0, tijelo.Length)
            ctx.Response.Close()
        Catch ex As ObjectDisposedException When Not _listener.IsListening
            ' Stopped while answering (a caller's background call): that caller gets no reply.
        Catch ex As IO.IOException
            ' The caller hung up (its channel aborted): it gets no reply, and the test process it runs in goes on.
        End Try
    End Sub

    ''' <summary>The operation's input by parameter name (message contract members count as parameters).</summary>
    Private Shared Function ProcitajUlaz(op As Operacija, z As Zahtjev) As Dictionary(Of String, Object)
        Dim u As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each p In op.Params
            If Soap.JeMessageContract(p.Type) Then
                For Each c In Soap.Clanovi(p.Type)
                    Dim el As XmlElement = Nothing
                    z.Elementi.TryGetValue(c.Item1, el)
                    u(c.Item1) = Soap.Vrijednost(el, c.Item3, op.XmlFormat)
                    ' A data contract body (e.g. XRequestBody) gives its members as the operation's own.
                    If u(c.Item1) IsNot Nothing AndAlso c.Item3.GetCustomAttribute(Of Runtime.Serialization.DataContractAttribute)() IsNot Nothing Then
                        For Each f In c.Item3.GetFields(BindingFlags.Public Or BindingFlags.Instance)
                            u(f.Name) = f.GetValue(u(c.Item1))
                        Next
                    End If
                Next
            Else
                Dim el As XmlElement = Nothing
                z.Elementi.TryGetValue(p.Name, el)
                u(p.Name) = Soap.Vrijednost(el, p.Type, op.XmlFormat)
            End If
        Next
        Return u
    End Function

End Class
