''' <summary>
''' The rooms of a hotel property through CloudHotel: the room list (SOB_*) and the id of a room
''' found by its number.
''' </summary>
Public Class classSobe
    Implements IDisposable

    Private Shared Function Klijent() As CloudHotel.CloudHotelClient
        Dim client As New CloudHotel.CloudHotelClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return client
    End Function

    ''' <summary>The rooms of the property ObjekatID; an empty DataSet when the call fails.</summary>
    Friend Function PopulateGridExt(ByVal ObjekatID As String) As DataSet
        Dim ds As New DataSet
        Dim client As CloudHotel.CloudHotelClient = Klijent()
        Try
            ds = client.Sobe_PopulateGrid(gFirmaGUID, ObjekatID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSobe-PopulateGridExt", ex.ToString)
        End Try
        Return ds
    End Function

    ''' <summary>The id (SOB_ID) of the property's room numbered BrojSobe; Nothing (0) when there is none.</summary>
    Friend Shared Function SobaID_preko_BrojSobe(ByVal BrojSobe As String, ByVal ObjekatID As String) As Integer
        Dim cSobe As New classSobe
        Dim ds As DataSet = cSobe.PopulateGridExt(ObjekatID)
        cSobe.Dispose()
        If ds.Tables.Count = 0 Then Return Nothing
        For Each r As DataRow In ds.Tables(0).Rows
            If NullToPrazno(r("SOB_BROJ")).Trim = BrojSobe.Trim Then Return CInt(r("SOB_ID"))
        Next
        Return Nothing
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
