''' <summary>
''' Holds the three coefficients KoefRad, KoefMat and KoefMas for one StavkaID/NormaID pair, and can
''' fill them from the CloudBuild service. The two-argument constructor is the path that loads data.
''' It calls LoadStavkaNorma, which requests the matching row and copies its three PSN_KOEF columns
''' into the properties. The properties only store and return their backing fields.
''' </summary>
Public Class classBuildPonudeStaNorme
    Implements IDisposable

#Region " Fields"
    Private _StavkaID As Integer
    Private _NormaID As String
    Private _KoefRad As Decimal
    Private _KoefMat As Decimal
    Private _KoefMas As Decimal

#End Region

#Region "IDispose"
    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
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
#End Region

#Region " Properties"
    Public Property P01StavkaID() As Integer
        Get
            Return Me._StavkaID
        End Get
        Set(value As Integer)
            Me._StavkaID = value
        End Set
    End Property
    Public Property P02NormaID() As String
        Get
            Return Me._NormaID
        End Get
        Set(value As String)
            Me._NormaID = value
        End Set
    End Property
    Public Property P03KoefRad() As Decimal
        Get
            Return Me._KoefRad
        End Get
        Set(value As Decimal)
            Me._KoefRad = value
        End Set
    End Property
    Public Property P04KoefMat() As Decimal
        Get
            Return Me._KoefMat
        End Get
        Set(value As Decimal)
            Me._KoefMat = value
        End Set
    End Property
    Public Property P05KoefMas() As Decimal
        Get
            Return Me._KoefMas
        End Get
        Set(value As Decimal)
            Me._KoefMas = value
        End Set
    End Property
#End Region

    Public Sub New()

    End Sub

    Public Sub New(ByVal StavkaID As Integer, ByVal NormaID As String)
        LoadStavkaNorma(StavkaID, NormaID)
    End Sub

    Private Sub LoadStavkaNorma(ByVal StavkaID As Integer, ByVal NormaID As String)
        ' SERVICE 
        Dim client As New CloudBuild.CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim errMsg As String = String.Empty
        Dim ds As New DataSet
        Try
            ' The service fills errMsg ByRef. Because the check below compares against
            ' String.Empty, any text at all, even whitespace, counts as an error and leaves every
            ' property unset.
            ds = client.LoadStavkaNorma(gFirmaGUID, StavkaID, NormaID, errMsg)
            client.Close()
            If errMsg <> String.Empty Then
                WarningMessage(errMsg)
            Else
                If Not ds Is Nothing Then
                    P01StavkaID = StavkaID
                    P02NormaID = NormaID
                    ' Only the first row of the first table is read. If the DataSet has no table
                    ' or no row, the indexer throws and the general Catch reports it. By then
                    ' P01StavkaID and P02NormaID are already set, while the coefficients keep
                    ' their defaults. The assignments rely on implicit conversion from Object to
                    ' Decimal.
                    P03KoefRad = ds.Tables(0).Rows(0)("PSN_KOEF_RAD")
                    P04KoefMat = ds.Tables(0).Rows(0)("PSN_KOEF_MAT")
                    P05KoefMas = ds.Tables(0).Rows(0)("PSN_KOEF_MAS")
                End If
            End If
        Catch webex As Net.WebException
            ' webex.ToString includes the stack trace, whereas PopulateGridSta passes only
            ' Message.
            GlobalServiceMessage("classBuildPonude-LoadStavkaNorma", webex.ToString)
        Catch ex As Exception
            WarningMessage(errMsg & " " & ex.ToString)
        Finally
            ' This runs on every path. After a successful Close the state is Closed and nothing
            ' happens. If the request or Close threw, the channel is aborted instead.
            If client.State <> System.ServiceModel.CommunicationState.Closed Then client.Abort()
        End Try
    End Sub

    Friend Function PopulateGridStaNorme(ByVal StavkaID As Integer) As DataSet
        Return New DataSet
    End Function

    Friend Function Brisi() As String
        Return ""
    End Function

    Friend Function Snimi(ByVal isNew As Boolean, ByRef errMsg As String) As Integer
    End Function


End Class
