' Holds a record of fourteen values behind pass-through properties whose P01–P14 prefixes follow
' the order of the fields. Separately, the shared PopulateGrid fetches a table for an integer
' zagID from the CloudHotel service. That call uses the same pattern as the other service
' wrappers: a fresh client, credentials and endpoint taken from globals, one call, then Close on
' success or Abort on failure. The instance fields and the grid data are never connected here:
' PopulateGrid returns a DataTable and sets no properties.
Imports System.Data
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije

Public Class classExOfficeSta
    Implements IDisposable

#Region "Constructori"

    'get kad postoje clanskve varijable
    Private disposedValue As Boolean ' To detect redundant calls

    ''' <summary>
    ''' Backing fields in the same order as the property numbers. Guid fields start as Guid.Empty,
    ''' Date as its minimum value, Decimal as 0 and String as Nothing until assigned.
    ''' </summary>
    Private _EXS_ID As Guid
    Private _EXZ_ID As Guid
    Private _EXS_DOK As String
    Private _EXS_DATUM As Date
    Private _EXS_VALUTA1 As String
    Private _EXS_IZNOS1 As Decimal
    Private _EXS_VALUTA2 As String
    Private _EXS_IZNOS2 As Decimal
    Private _EXS_PROVIZIJAPOSTO As Decimal
    Private _EXS_PROVIZIJA As Decimal
    Private _EXS_PARTNER As String
    Private _EXS_IMEPREZIME As String
    Private _EXS_BROJDOK As String
    Private _EXS_NAPOMENA As String

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Marks the object disposed even on repeated calls. No resources are held, so disposal has
        ' no other effect.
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

    ''' <summary>
    ''' Shared, so the grid can be filled without creating a record instance. gFirmaGUID must
    ''' already be set, because it scopes the request together with zagID.
    ''' </summary>
    Friend Shared Function PopulateGrid(ByVal zagID As Integer) As DataTable

        Dim dtZ As New DataTable("ExOfficeSta")
        Dim oProxyWS As New LineWin.CloudHotel.CloudHotelClient
        Dim sMsg As String = ""

        ' The credentials and endpoint are set on the client before the Try block, so the call
        ' always goes to the address from Get_BL_Service_URI and not the configured one.
        oProxyWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oProxyWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        oProxyWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        '
        Try
            ' Only the first table of the returned DataSet is kept. A service message, if any, is
            ' shown with the prefix "sMessage:" after the client has closed.
            dtZ = oProxyWS.ExOffice_PopulateSta(gFirmaGUID, zagID, sMsg).Tables(0)
            oProxyWS.Close()
            If sMsg <> "" Then Call WarningMessage("sMessage:" & sMsg)
        Catch Ex As Net.WebException
            ' Abort rather than Close, because Close on a faulted channel would throw a second
            ' exception inside the Catch block.
            oProxyWS.Abort()
            Call GlobalServiceMessage("classExOfficeSta-PopulateGrid", Ex.ToString)
            ' Exit Function without assigning the function name returns Nothing, so the new dtZ is
            ' discarded and the caller receives Nothing, not an empty table.
            Exit Function
        Catch ex As Exception
            oProxyWS.Abort()
            ' Non-network failures are shown as a warning instead of going through
            ' GlobalServiceMessage. The result is still Nothing.
            Call modPomocneFunkcije.WarningMessage(ex.ToString)
            Exit Function
        End Try
        Return dtZ
    End Function

    Friend Shared Sub Brisi(ByVal staID As Guid, ByRef strMsg As String)

    End Sub

#Region "Property"

    ''' <summary>
    ''' Each property reads or writes its field directly, with no validation or change notification.
    ''' </summary>
    Public Property P01EXS_ID() As Guid
        Get
            Return Me._EXS_ID
        End Get
        Set(ByVal Value As Guid)
            Me._EXS_ID = Value
        End Set
    End Property

    Public Property P02EXZ_ID() As Guid
        Get
            Return Me._EXZ_ID
        End Get
        Set(ByVal Value As Guid)
            Me._EXZ_ID = Value
        End Set
    End Property
    Public Property P03EXS_DOK() As String
        Get
            Return Me._EXS_DOK
        End Get
        Set(ByVal Value As String)
            Me._EXS_DOK = Value
        End Set
    End Property
    Public Property P04EXS_DATUM() As Date
        Get
            Return Me._EXS_DATUM
        End Get
        Set(ByVal Value As Date)
            Me._EXS_DATUM = Value
        End Set
    End Property
    Public Property P05EXS_VALUTA1() As String
        Get
            Return Me._EXS_VALUTA1
        End Get
        Set(ByVal Value As String)
            Me._EXS_VALUTA1 = Value
        End Set
    End Property
    Public Property P06EXS_IZNOS1() As Decimal
        Get
            Return Me._EXS_IZNOS1
        End Get
        Set(ByVal Value As Decimal)
            Me._EXS_IZNOS1 = Value
        End Set
    End Property
    Public Property P07EXS_VALUTA2() As String
        Get
            Return Me._EXS_VALUTA2
        End Get
        Set(ByVal Value As String)
            Me._EXS_VALUTA2 = Value
        End Set
    End Property
    Public Property P08EXS_IZNOS2() As Decimal
        Get
            Return Me._EXS_IZNOS2
        End Get
        Set(ByVal Value As Decimal)
            Me._EXS_IZNOS2 = Value
        End Set
    End Property
    Public Property P09EXS_PROVIZIJAPOSTO() As Decimal
        Get
            Return Me._EXS_PROVIZIJAPOSTO
        End Get
        Set(ByVal Value As Decimal)
            Me._EXS_PROVIZIJAPOSTO = Value
        End Set
    End Property
    Public Property P10EXS_PROVIZIJA() As Decimal
        Get
            Return Me._EXS_PROVIZIJA
        End Get
        Set(ByVal Value As Decimal)
            Me._EXS_PROVIZIJA = Value
        End Set
    End Property
    Public Property P11EXS_PARTNER() As String
        Get
            Return Me._EXS_PARTNER
        End Get
        Set(ByVal Value As String)
            Me._EXS_PARTNER = Value
        End Set
    End Property
    Public Property P12EXS_IMEPREZIME() As String
        Get
            Return Me._EXS_IMEPREZIME
        End Get
        Set(ByVal Value As String)
            Me._EXS_IMEPREZIME = Value
        End Set
    End Property
    Public Property P13EXS_BROJDOK() As String
        Get
            Return Me._EXS_BROJDOK
        End Get
        Set(ByVal Value As String)
            Me._EXS_BROJDOK = Value
        End Set
    End Property
    Public Property P14EXS_NAPOMENA() As String
        Get
            Return Me._EXS_NAPOMENA
        End Get
        Set(ByVal Value As String)
            Me._EXS_NAPOMENA = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Leaves every field at its default value.
    ''' </summary>
    Public Sub New() 'moze i bez ovog reda

    End Sub

    Public Sub New(ByVal ID As Guid)
    End Sub

    Friend Function LoadStavku(ByVal stavkaID As Guid) As DataTable
        Dim dt As New DataTable("Stavka")
        Return dt
    End Function

    Friend Function SnimiStavku(ByVal isNew As Boolean, ByRef strmsg As String) As Guid

    End Function

End Class
