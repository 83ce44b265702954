''' <summary>
''' Holds one Stavka row as a plain property bag and offers a shared call that fetches all Stavka
''' rows of a PonudaID from the CloudBuild service. All twelve properties only store and return
''' their backing fields, with no checks. PopulateGridSta needs no instance. It builds a client with
''' the global login values and the endpoint from Get_BL_Service_URI, makes one service call, and
''' then either closes the client or aborts it.
''' </summary>
Public Class classBuildPonudeSta
    Implements IDisposable

#Region " Fields"
    Private _StavkaID As Integer
    Private _PonudaID As Integer
    Private _RBR As String
    Private _Naziv As String
    Private _JM As String
    Private _KOL As Decimal
    Private _Cijena As Decimal
    Private _KOOPERANT As String
    Private _VRSTA As Integer
    Private _Iznos As Decimal
    ''' <summary>
    ''' Din_Pocetak and Din_Kraj are Date structures, so a value that was never set reads as
    ''' Date.MinValue rather than Nothing.
    ''' </summary>
    Private _Din_Pocetak As Date
    Private _Din_Kraj As Date
#End Region

    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' disposedValue becomes True on the first call and is never reset. The disposing branch is
        ' empty, so Dispose only marks the object.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#Region " Properties"
    Public Property P01StavkaID() As Integer
        Get
            Return Me._StavkaID
        End Get
        Set(value As Integer)
            Me._StavkaID = value
        End Set
    End Property
    Public Property P02PonudaID() As Integer
        Get
            Return Me._PonudaID
        End Get
        Set(value As Integer)
            Me._PonudaID = value
        End Set
    End Property
    Public Property P03RBR() As String
        Get
            Return Me._RBR
        End Get
        Set(value As String)
            Me._RBR = value
        End Set
    End Property
    Public Property P04Naziv() As String
        Get
            Return Me._Naziv
        End Get
        Set(value As String)
            Me._Naziv = value
        End Set
    End Property
    Public Property P05JM() As String
        Get
            Return Me._JM
        End Get
        Set(value As String)
            Me._JM = value
        End Set
    End Property
    Public Property P06KOL() As Decimal
        Get
            Return Me._KOL
        End Get
        Set(value As Decimal)
            Me._KOL = value
        End Set
    End Property
    Public Property P07Cijena() As Decimal
        Get
            Return Me._Cijena
        End Get
        Set(value As Decimal)
            Me._Cijena = value
        End Set
    End Property
    Public Property P08KOOPERANT() As String
        Get
            Return Me._KOOPERANT
        End Get
        Set(value As String)
            Me._KOOPERANT = value
        End Set
    End Property
    Public Property P09VRSTA() As Integer
        Get
            Return Me._VRSTA
        End Get
        Set(value As Integer)
            Me._VRSTA = value
        End Set
    End Property
    Public Property P10Iznos() As Decimal
        Get
            Return Me._Iznos
        End Get
        Set(value As Decimal)
            Me._Iznos = value
        End Set
    End Property
    Public Property P11Din_Pocetak() As Date
        Get
            Return Me._Din_Pocetak
        End Get
        Set(value As Date)
            Me._Din_Pocetak = value
        End Set
    End Property
    Public Property P12Din_Kraj() As Date
        Get
            Return Me._Din_Kraj
        End Get
        Set(value As Date)
            Me._Din_Kraj = value
        End Set
    End Property
#End Region

    Public Sub New()

    End Sub

    Public Sub New(ByVal StavkaID As Integer)
        LoadStavka(StavkaID)
    End Sub

    Private Sub LoadStavka(ByVal StavkaID As Integer)

    End Sub
    ''' <summary>
    ''' The caller gets whatever DataSet the service sends back. If the call throws, the caller gets
    ''' the empty DataSet named Stavke created below instead of Nothing.
    ''' </summary>
    Friend Shared Function PopulateGridSta(ByVal PonudaID As Integer) As DataSet
        Dim ds As New DataSet("Stavke")
        Dim errMsg As String = ""
        Dim client As CloudBuild.CloudBuildClient
        client = New CloudBuild.CloudBuildClient
        ' Credentials and the endpoint address are set before the first request, because a WCF
        ' client fixes its credentials once its channel opens.
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Try
            ' errMsg is passed ByRef, so the service can report a problem without throwing. That
            ' text is shown only after the client is closed, and ds is still returned to the
            ' caller.
            ds = client.Ponude_PopulateGirdSta(gFirmaGUID, PonudaID, errMsg)
            client.Close()
            If Not String.IsNullOrWhiteSpace(errMsg) Then WarningMessage(errMsg)
        Catch webex As Net.WebException
            ' The client is aborted rather than closed because a failed channel may be faulted.
            ' This path passes only webex.Message to GlobalServiceMessage, not the full stack
            ' trace.
            client.Abort()
            GlobalServiceMessage("classBuildPonude-PopulateGridSta", webex.Message)
        Catch ex As Exception
            client.Abort()
            ' errMsg is normally still the empty string here, because the service call did not
            ' complete. In that case only the exception message follows the leading space.
            WarningMessage(errMsg & " " & ex.Message)
        End Try
        Return ds
    End Function
    Friend Function Brisi() As String
        Return ""
    End Function
    Friend Function Snimi(ByVal isNew As Boolean, ByRef errMsg As String) As Integer

    End Function

    Friend Sub PocistiNormeJerZaglavlje(ByVal StavkaID As Integer)

    End Sub


End Class
