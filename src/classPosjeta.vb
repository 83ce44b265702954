' Maps source codes to display names and wraps three CloudHotel calls: listing records for an
' object and year, executing a return for one identified record, and deleting a visit by ID. Each
' service method uses a fresh client with credentials and an endpoint from globals. A bOK flag is
' set only after Close succeeds, and the Finally block aborts the client whenever bOK is still
' False. Exceptions are reported through GlobalServiceMessage, and none is rethrown.
Imports System.Data

Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants


Public Class classPosjeta
    Implements IDisposable

#Region " IDisposable Support "
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If
        End If
        disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Maps 0 through 3 to fixed names; any other code falls to the Else branch. For example, 2
    ''' gives "Extra" and 7 gives "Napoznato".
    ''' </summary>
    Friend Shared Function GetSourceName(ByVal SourceID As Integer) As String
        Select Case SourceID
            Case 0
                GetSourceName = "Boravak"
            Case 1
                GetSourceName = "Maloprodaja"
            Case 2
                GetSourceName = "Extra"
            Case 3
                GetSourceName = "Blagajna"
            Case Else
                GetSourceName = "Napoznato"
        End Select

    End Function

    ''' <summary>
    ''' Unlike the other grid wrappers, this returns an empty DataSet rather than Nothing when the
    ''' call throws, because ds is created before the Try block and is not reassigned on failure.
    ''' </summary>
    Friend Shared Function PopulateGridPovratNaloga(ByVal ObjekatID As String, ByVal Godina As Integer) As DataSet

        Dim client As New LineWin.CloudHotel.CloudHotelClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim ds As New DataSet
        Dim sMsg As String = String.Empty
        Dim bOK As Boolean = False

        Try
            ' A non-blank sMsg is shown before Close, and the data set is still returned with it.
            ds = client.PovratNaloga_PopulateLV(gFirmaGUID, ObjekatID, Godina, sMsg)

            If Not String.IsNullOrWhiteSpace(sMsg) Then
                Call WarningMessage(sMsg)
            End If

            client.Close()
            ' bOK becomes True only after Close succeeds, so an exception thrown by Close itself
            ' also leads to Abort in the Finally block.
            bOK = True
        Catch ex As Exception
            Call GlobalServiceMessage("classPosjeta-PopulateGridPovratNaloga", ex.ToString)
        Finally
            If Not bOK Then client.Abort()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Returns True only when the call completes and the service's reply is blank or whitespace.
    ''' Any text in the reply is shown as a warning and gives False, and an exception also gives
    ''' False.
    ''' </summary>
    Friend Shared Function PovratNaloga_Execute(ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date) As Boolean

        Dim client As New LineWin.CloudHotel.CloudHotelClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim msg As String = String.Empty
        Dim lOK As Boolean = False
        Dim bOK As Boolean = False

        Try
            msg = client.PovratNaloga_Execute(gFirmaGUID, VN, NALOG, DATNALOG)

            If Not String.IsNullOrWhiteSpace(msg) Then
                Call WarningMessage(msg)
            Else
                lOK = True
            End If

            client.Close()
            bOK = True
        Catch ex As Exception
            Call GlobalServiceMessage("classPosjeta-PovratNaloga", ex.ToString)
        Finally
            If Not bOK Then client.Abort()
        End Try

        Return lOK
    End Function

    ''' <summary>
    ''' Deletes a visit by its ID. The caller learns of problems only through the warning or service
    ''' message shown here, because nothing is returned.
    ''' </summary>
    Friend Shared Sub Posjete_Brisi(ByVal POSS_ID As Integer)

        Dim client As New LineWin.CloudHotel.CloudHotelClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim msg As String = String.Empty
        Dim bOK As Boolean = False

        Try
            msg = client.Posjete_Brisi(gFirmaGUID, POSS_ID)

            If Not String.IsNullOrWhiteSpace(msg) Then
                Call WarningMessage(msg)
            End If

            client.Close()
            bOK = True
        Catch ex As Exception
            Call GlobalServiceMessage("classPosjeta-Posjete_Brisi", ex.ToString)
        Finally
            If Not bOK Then client.Abort()
        End Try
    End Sub

End Class
