' Tests the generated WCF client proxies against an in-process ServiceHost on a free loopback
' port. One AnyOperationHost object accepts every SOAP action. It records the action and any
' FirmaID header, and answers with the body string and optional header that the test set
' beforehand. Each test sets the reply first, then builds a client, points its endpoint at the
' address Open returns, calls one operation and closes the client. It then asserts on what the
' host saw and on what the proxy deserialized. Dispose closes the host that Open created.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml
Imports System.Xml.Serialization
Imports LineWin

' The service proxies, called through their client classes (built from app.config, as the callers build them)
' against a small host on 127.0.0.1 that answers every operation with the reply a test sets.
Public Class ServiceTests
    Implements IDisposable

    ''' <summary>
    ''' Namespace used to find the FirmaID request header and given to serialized root elements,
    ''' matching the xmlns of the reply bodies.
    ''' </summary>
    Private Const Tempuri As String = "http://tempuri.org/"

    <ServiceContract>
    Public Interface IAnyOperation
        ''' <summary>
        ''' Action "*" routes every incoming action to Process, and ReplyAction "*" lets Process set
        ''' the reply action itself, so one endpoint serves any operation of any proxy contract.
        ''' </summary>
        <OperationContract(Action:="*", ReplyAction:="*")>
        Function Process(ByVal request As Message) As Message
    End Interface

    ''' <summary>
    ''' Single instance mode lets the test build the host object itself and read its fields after a
    ''' call.
    ''' </summary>
    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Multiple)>
    Public Class AnyOperationHost
        Implements IAnyOperation

        ''' <summary>
        ''' The public fields carry data between test and host: tests set ReplyBody and ReplyHeader
        ''' before calling, and read LastAction and LastFirmaID afterwards.
        ''' </summary>
        Public LastAction As String
        Public LastFirmaID As String
        Public ReplyBody As String
        Public ReplyHeader As XmlElement

        Public Function Process(ByVal request As Message) As Message Implements IAnyOperation.Process
            LastAction = request.Headers.Action
            ' FindHeader gives -1 when the header is absent, and LastFirmaID then keeps its
            ' earlier value.
            Dim i As Integer = request.Headers.FindHeader("FirmaID", Tempuri)
            If i >= 0 Then LastFirmaID = request.Headers.GetHeader(Of String)(i)
            ' The reply action is the request action plus "Response", so ICloudRM/PrintReports is
            ' answered as ICloudRM/PrintReportsResponse. ReplyBody must be a single well-formed
            ' element.
            Dim reply As Message = Message.CreateMessage(request.Version, LastAction & "Response", XmlReader.Create(New StringReader(ReplyBody)))
            If ReplyHeader IsNot Nothing Then reply.Headers.Add(New ElementHeader(ReplyHeader))
            Return reply
        End Function
    End Class

    ''' <summary>
    ''' Header built from an existing element: its local name and namespace name the header, and its
    ''' child nodes are the header's content.
    ''' </summary>
    Private Class ElementHeader
        Inherits MessageHeader

        Private element As XmlElement

        Public Sub New(ByVal element As XmlElement)
            Me.element = element
        End Sub

        Public Overrides ReadOnly Property Name As String
            Get
                Return element.LocalName
            End Get
        End Property

        Public Overrides ReadOnly Property [Namespace] As String
            Get
                Return element.NamespaceURI
            End Get
        End Property

        Protected Overrides Sub OnWriteHeaderContents(ByVal writer As XmlDictionaryWriter, ByVal messageVersion As MessageVersion)
            ' Only the children are written because the base class writes the header's own start
            ' and end tags from Name and Namespace; the element's attributes are not carried over.
            For Each n As XmlNode In element.ChildNodes
                n.WriteTo(writer)
            Next
        End Sub
    End Class

    Private ReadOnly service As New AnyOperationHost
    Private host As ServiceHost

    ' Opens the host on a free port of 127.0.0.1 with one endpoint, svc.svc, and returns that address.
    Private Function Open(ByVal svc As String) As EndpointAddress
        ' Port 0 lets the OS choose an unused port; the listener is stopped so the ServiceHost can
        ' bind that port next.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim baseAddress As String = String.Format("http://127.0.0.1:{0}/", CType(l.LocalEndpoint, IPEndPoint).Port)
        l.Stop()
        host = New ServiceHost(service, New Uri(baseAddress))
        host.AddServiceEndpoint(GetType(IAnyOperation), New BasicHttpBinding With {.MaxReceivedMessageSize = Integer.MaxValue}, svc & ".svc")
        host.Open()
        Return New EndpointAddress(baseAddress & svc & ".svc")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' host stays Nothing when a test never called Open.
        If host IsNot Nothing Then host.Close()
    End Sub

    ''' <summary>
    ''' Two rows used both as reply payload and as request argument; row index 1 is TenderID 8,
    ''' "Tender 8", which the asserts check.
    ''' </summary>
    Private Shared Function Tenderi() As DataSet
        Dim ds As New DataSet("NewDataSet")
        Dim dt As DataTable = ds.Tables.Add("Tenderi")
        dt.Columns.Add("TenderID", GetType(Integer))
        dt.Columns.Add("Naziv", GetType(String))
        dt.Rows.Add(7, "Tender 7")
        dt.Rows.Add(8, "Tender 8")
        Return ds
    End Function

    ' The DataSet as XmlSerializer writes it (schema plus diffgram) inside an element of the given name.
    Private Shared Function Element(ByVal name As String, ByVal value As Object) As XmlElement
        Dim doc As New XmlDocument
        ' Writing through the navigator appends the serializer output as the document's content,
        ' so DocumentElement is the serialized root.
        Using w As XmlWriter = doc.CreateNavigator().AppendChild()
            ' The root attribute renames the root, for example to PopulateTenderiZaRobnoResult in
            ' the tempuri namespace, so it matches the element the proxy expects.
            Dim xs As New XmlSerializer(value.GetType(), New XmlRootAttribute(name) With {.Namespace = Tempuri})
            xs.Serialize(w, value)
        End Using
        Return doc.DocumentElement
    End Function

    <Fact>
    Public Sub CloudRMReturnsTheDataSetOfAPlainOperation()
        service.ReplyBody = "<PopulateTenderiZaRobnoResponse xmlns=""http://tempuri.org/"">" &
            Element("PopulateTenderiZaRobnoResult", Tenderi()).OuterXml & "</PopulateTenderiZaRobnoResponse>"
        Dim c As New CloudRM.CloudRMClient
        c.Endpoint.Address = Open("CloudRM")
        Dim ds As DataSet = c.PopulateTenderiZaRobno("F-1", "P-9", New Date(2024, 5, 1), 2)
        c.Close()
        Assert.Equal("http://tempuri.org/ICloudRM/PopulateTenderiZaRobno", service.LastAction)
        Assert.Equal(2, ds.Tables("Tenderi").Rows.Count)
        Assert.Equal("Tender 8", ds.Tables("Tenderi").Rows(1)("Naziv"))
    End Sub

    <Fact>
    Public Sub CloudRMPrintReportsReadsTheDataSetFromTheReplyHeader()
        ' The DataSet travels in a returnDS reply header while the body carries only sMessage, so
        ' the returned DataSet can only come from the header.
        service.ReplyHeader = Element("returnDS", Tenderi())
        service.ReplyBody = "<RobnoResponseDS xmlns=""http://tempuri.org/""><sMessage>gotovo</sMessage></RobnoResponseDS>"
        Dim c As New CloudRM.CloudRMClient
        c.Endpoint.Address = Open("CloudRM")
        Dim sMessage As String = ""
        Dim ds As DataSet = c.PrintReports("F-1", 42, "RBR", sMessage)
        c.Close()
        Assert.Equal("http://tempuri.org/ICloudRM/PrintReports", service.LastAction)
        ' Process reads FirmaID from the request headers, so this shows the proxy sends its first
        ' argument as a header.
        Assert.Equal("F-1", service.LastFirmaID)
        Assert.Equal("gotovo", sMessage)
        Assert.NotNull(ds)
        Assert.Equal(7, ds.Tables("Tenderi").Rows(0)("TenderID"))
    End Sub

    <Fact>
    Public Sub SolreRelGivesTheServiceMessageBackThroughByRefSMessage()
        ' The body holds both the return value and the sMessage element, which the proxy maps to
        ' the ByRef argument.
        service.ReplyBody = "<OsnoviceSifrarnik_SnimiResponse xmlns=""http://tempuri.org/"">" &
            "<OsnoviceSifrarnik_SnimiResult>0</OsnoviceSifrarnik_SnimiResult>" &
            "<sMessage>Osnovica s ovom sifrom vec postoji!</sMessage></OsnoviceSifrarnik_SnimiResponse>"
        Dim c As New SolreRel.SolreRelClient
        c.Endpoint.Address = Open("SolreRel")
        Dim sMessage As String = ""
        Dim ret As Integer = c.OsnoviceSifrarnik_Snimi("F-1", Tenderi(), True, sMessage)
        c.Close()
        Assert.Equal("http://tempuri.org/ISolreRel/OsnoviceSifrarnik_Snimi", service.LastAction)
        Assert.Equal(0, ret)
        Assert.Equal("Osnovica s ovom sifrom vec postoji!", sMessage)
    End Sub

End Class
