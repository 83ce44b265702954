' Holds one record of six values behind numbered pass-through properties, and fetches the grid
' data set from the CloudHotel service. PopulateGridZag follows the same pattern as the other
' service wrappers: a new client, credentials and endpoint from globals, one call, then Close on
' success or Abort on failure. The request is scoped by gFirmaGUID and gHotel_ObjekatID, so both
' must be set before the call. The instance properties and the returned DataSet are not linked:
' the grid method is Shared and fills no fields.
Imports System.Data
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije

Public Class classExOfficeZag
    Implements IDisposable

#Region "Constructori"

    'get kad postoje clanskve varijable
    Private disposedValue As Boolean ' To detect redundant calls


    ''' <summary>
    ''' Backing fields whose order matches the P01–P06 property prefixes. _EXZ_knjizeno starts as
    ''' False and the Guid as Guid.Empty.
    ''' </summary>
    Private _EXZ_ID As Guid
    Private _EXZ_OBJEKATID As String
    Private _EXZ_VN As String
    Private _EXZ_NALOG As String
    Private _EXZ_DATNALOG As Date
    Private _EXZ_knjizeno As Boolean

    ' IDisposable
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


#Region "Property"

    ''' <summary>
    ''' Every property is a plain read and write of its field, with no checks.
    ''' </summary>
    Public Property P01EXZ_ID() As Guid
        Get
            Return Me._EXZ_ID
        End Get
        Set(ByVal Value As Guid)
            Me._EXZ_ID = Value
        End Set
    End Property

    Public Property P02EXZ_OBJEKATID() As String
        Get
            Return Me._EXZ_OBJEKATID
        End Get
        Set(ByVal Value As String)
            Me._EXZ_OBJEKATID = Value
        End Set
    End Property
    Public Property P03EXZ_VN() As String
        Get
            Return Me._EXZ_VN
        End Get
        Set(ByVal Value As String)
            Me._EXZ_VN = Value
        End Set
    End Property
    Public Property P04EXZ_NALOG() As String
        Get
            Return Me._EXZ_NALOG
        End Get
        Set(ByVal Value As String)
            Me._EXZ_NALOG = Value
        End Set
    End Property
    Public Property P05EXZ_DATNALOG() As Date
        Get
            Return Me._EXZ_DATNALOG
        End Get
        Set(ByVal Value As Date)
            Me._EXZ_DATNALOG = Value
        End Set
    End Property
    ''' <summary>
    ''' The grid method does not read this Boolean. PopulateGridZag takes its knjizeno filter as a
    ''' separate String argument.
    ''' </summary>
    Public Property P06EXZ_knjizeno() As Boolean
        Get
            Return Me._EXZ_knjizeno
        End Get
        Set(ByVal Value As Boolean)
            Me._EXZ_knjizeno = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Returns the DataSet from ExOffice_PopulateZag, or Nothing on any exception. The DataSet
    ''' named "ExOfficeZag" created here is replaced by the service result on success.
    ''' </summary>
    Friend Shared Function PopulateGridZag(ByVal knjizeno As String) As DataSet

        Dim ds As New DataSet("ExOfficeZag")
        Dim oProxyWS As New LineWin.CloudHotel.CloudHotelClient
        Dim sMsg As String = ""

        oProxyWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oProxyWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        oProxyWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        '
        Try
            ' The argument order is firm, then the knjizeno filter, then hotel object. A non-empty
            ' sMsg is shown as a warning with the prefix "sMessage:", and the data set is still
            ' returned.
            ds = oProxyWS.ExOffice_PopulateZag(gFirmaGUID, knjizeno, gHotel_ObjekatID, sMsg)
            oProxyWS.Close()
            If sMsg <> "" Then Call modPomocneFunkcije.WarningMessage("sMessage:" & sMsg)
        Catch Ex As Net.WebException
            oProxyWS.Abort()
            Call GlobalServiceMessage("classExOfficeZag-PopulateGridZag", Ex.ToString)
            ' Leaving without assigning the function name makes the result Nothing.
            Exit Function
        Catch ex As Exception
            oProxyWS.Abort()
            Call modPomocneFunkcije.WarningMessage(ex.ToString)
            Exit Function
        End Try
        Return ds
    End Function


    Friend Shared Sub BrisiNalog(ByVal ZagID As Guid, ByRef strMsg As String)

    End Sub

    Friend Sub Knjizi(ByVal viewX As DevExpress.XtraGrid.Views.Grid.GridView, ByVal brojNaloga As Integer, ByVal bKnjizi As Boolean)

    End Sub

    Friend Sub Knjizi(ByVal zagGuid As Guid, ByVal bKnjizi As Boolean)

    End Sub

    Friend Function DaliVecPostojiOvajNalog(ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef DatumNaloga As Date) As Boolean

    End Function

    Friend Sub PromjenaDatumaNaDijeluNaloga(ByVal zagGuid As Guid, ByVal btStatus As Byte, ByVal NaDatum As Date)

    End Sub

    ''' <summary>
    ''' Leaves every field at its default value.
    ''' </summary>
    Public Sub New() 'moze i bez ovog reda

    End Sub

    Public Sub New(ByVal ID As Guid)

    End Sub

    Friend Function LoadZag(ByVal zagID As Guid) As DataTable

        Dim dtZ As New DataTable("Zaglavlje")

        Return dtZ
    End Function

    Friend Function SnimiZag(ByVal isNew As Boolean, ByRef strMsg As String) As Guid

    End Function
End Class
