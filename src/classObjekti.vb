' Holds one object record and wraps the CloudHotel calls that list, save and delete such records.
' PopulateGrid and Snimi work only from their arguments and the global firm GUID. Brisi instead
' reads this instance's ID and name, so OBJ_ID, and OBJ_NAZIV for the prompt, must be set before
' it is called. Every service call uses a fresh client with credentials and an endpoint taken from
' globals, closed on success and aborted on failure, and failures return Nothing.
Imports System.Data
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants

Public Class classObjekti
    Implements IDisposable

    ''' <summary>
    ''' Backing fields for the OBJ_ properties. Only myOBJ_BezZurnal has an explicit initial value;
    ''' the strings start as Nothing.
    ''' </summary>
    Dim myOBJ_ID As String
    Dim myOBJ_NAZIV As String
    Dim myOBJ_NAZIV2 As String
    Dim myOBJ_Aktivno As Boolean
    Dim myOBJ_KONTO As String
    Dim myOBJ_KONTOMINI As String
    Dim myOBJ_START As String
    Dim myOBJ_END As String
    Dim myOBJ_POVEZANA As String
    Dim myOBJ_BezZurnal As Boolean = False

    ''' <summary>
    ''' The getters assign to the property name, VB's older way of setting a return value. Each
    ''' property reads or writes its my-prefixed field without checks.
    ''' </summary>
    Property OBJ_ID As String
        Get
            OBJ_ID = myOBJ_ID
        End Get
        Set(value As String)
            myOBJ_ID = value
        End Set
    End Property

    Property OBJ_NAZIV As String
        Get
            OBJ_NAZIV = myOBJ_NAZIV
        End Get
        Set(value As String)
            myOBJ_NAZIV = value
        End Set
    End Property

    Property OBJ_NAZIV2 As String
        Get
            OBJ_NAZIV2 = myOBJ_NAZIV2
        End Get
        Set(value As String)
            myOBJ_NAZIV2 = value
        End Set
    End Property

    Property OBJ_Aktivno As Boolean
        Get
            OBJ_Aktivno = myOBJ_Aktivno
        End Get
        Set(value As Boolean)
            myOBJ_Aktivno = value
        End Set
    End Property

    Property OBJ_KONTO As String
        Get
            OBJ_KONTO = myOBJ_KONTO
        End Get
        Set(value As String)
            myOBJ_KONTO = value
        End Set
    End Property

    Property OBJ_KONTOMINI As String
        Get
            OBJ_KONTOMINI = myOBJ_KONTOMINI
        End Get
        Set(value As String)
            myOBJ_KONTOMINI = value
        End Set
    End Property

    Property OBJ_START As String
        Get
            OBJ_START = myOBJ_START
        End Get
        Set(value As String)
            myOBJ_START = value
        End Set
    End Property

    Property OBJ_END As String
        Get
            OBJ_END = myOBJ_END
        End Get
        Set(value As String)
            myOBJ_END = value
        End Set
    End Property

    Property OBJ_POVEZANA As String
        Get
            OBJ_POVEZANA = myOBJ_POVEZANA
        End Get
        Set(value As String)
            myOBJ_POVEZANA = value
        End Set
    End Property

    Property OBJ_BezZurnal As Boolean
        Get
            OBJ_BezZurnal = myOBJ_BezZurnal
        End Get
        Set(value As Boolean)
            myOBJ_BezZurnal = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the DataSet from Objekti_PopulateGrid scoped only by gFirmaGUID, or Nothing if the
    ''' call throws.
    ''' </summary>
    Friend Function PopulateGrid(Optional sFilter As String = "") As DataSet

        Dim ds As New DataSet
        Dim client As New LineWin.CloudHotel.CloudHotelClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ds = client.Objekti_PopulateGrid(gFirmaGUID)
            client.Close()
        Catch E As Net.WebException
            ' Abort is needed here because a faulted channel would throw again on Close.
            client.Abort()
            GlobalServiceMessage("classObjekti-PopulateGrid", E.ToString)
            ' Assigning Nothing to the function name sets the return value, and Exit Function
            ' returns it at once.
            PopulateGrid = Nothing
            Exit Function
        Catch E As Exception
            client.Abort()
            WarningMessage(E.ToString)
            PopulateGrid = Nothing
            Exit Function
        End Try
        PopulateGrid = ds
    End Function

    ''' <summary>
    ''' Saves one object from the arguments, not from the instance fields. The flag and account
    ''' values travel as Short, and the record's string reply is returned. Nothing means the call
    ''' threw, which callers can tell apart from an empty reply.
    ''' </summary>
    Friend Function Snimi(ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal AKIVNO As Short, ByVal KONTO_SKLAD As Short, ByVal KONTO_MINI As Short, ByVal _START As String, ByVal _END As String, ByVal _POVEZANA As String, ByVal BEZZURNAL As Short) As String

        Dim sMsg As String = ""
        Dim client As New LineWin.CloudHotel.CloudHotelClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' The arguments are forwarded in the order the service expects, with isNew choosing
            ' between insert and update on the service side.
            sMsg = client.Objekti_Snimi(gFirmaGUID, isNew, ID, NAZIV, NAZIV2, AKIVNO, KONTO_SKLAD, KONTO_MINI, _START, _END, _POVEZANA, BEZZURNAL)
            client.Close()
        Catch E As Net.WebException
            client.Abort()
            GlobalServiceMessage("classObjekti-Snimi", E.ToString)
            Snimi = Nothing
            Exit Function
        Catch E As Exception
            client.Abort()
            WarningMessage(E.ToString)
            Snimi = Nothing
            Exit Function
        End Try
        Snimi = sMsg
    End Function

    ''' <summary>
    ''' Asks for confirmation first. It returns "necu" if the user declines, Nothing if the service
    ''' call throws, and otherwise the service's reply, so callers can tell the three outcomes
    ''' apart.
    ''' </summary>
    Friend Function Brisi() As String

        Dim sMsg As String = ""

        ' The prompt text is built from LR results followed by this instance's ID and name. The
        ' answer is read back from the global gYesNo, which ShowYesNo is expected to set before
        ' returning.
        Call ShowYesNo(LR(2362, -1) & " " & myOBJ_ID & " - " & myOBJ_NAZIV, "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Return "necu"

        ' The client is created only after confirmation, so a declined delete opens no connection.
        Dim client As New LineWin.CloudHotel.CloudHotelClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' Deletes by the stored myOBJ_ID, not by an argument, so an instance whose ID was
            ' never set sends Nothing as the ID.
            sMsg = client.Objekti_Brisi(gFirmaGUID, Me.myOBJ_ID)
            client.Close()
        Catch E As Net.WebException
            client.Abort()
            GlobalServiceMessage("classObjekti-Snimi", E.ToString)
            Brisi = Nothing
            Exit Function
        Catch E As Exception
            client.Abort()
            WarningMessage(E.ToString)
            Brisi = Nothing
            Exit Function
        End Try
        Brisi = sMsg
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Set on the first Dispose. Nothing is held to release, so disposal only supports Using
    ''' blocks.
    ''' </summary>
    Private disposedValue As Boolean

    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Microsoft to correctly implement the IDisposable pattern.
    Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
