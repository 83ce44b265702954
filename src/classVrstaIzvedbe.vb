''' <summary>
''' Wraps three CloudReal service calls for VrstaIzvedbe records: loading them into a DataSet,
''' saving a DataSet, and deleting one by ID. Each method builds its own client with the global
''' auto-login credentials and the endpoint from Get_BL_Service_URI. It makes one call and closes
''' the client, or aborts it in Finally when anything threw. Exceptions are reported through
''' GlobalServiceMessage and not rethrown.
''' </summary>
Public Class classVrstaIzvedbe

    Shared Function PopulateGrid(Optional ByVal sFilter As String = "") As DataSet
        Dim rVal As New DataSet()
        Dim greska As String = ""
        Dim success As Boolean = False

        Dim Client As New CloudRealEstate.CloudRealClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword

        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Try
            ' On an exception rVal keeps the empty DataSet created above, so callers get an empty
            ' set rather than Nothing; greska is reported only after Close succeeds, without
            ' discarding the returned data.
            rVal = Client.VrstaIzvedbe_PopulateGrid(gFirmaGUID, greska)
            Client.Close()
            success = True
            If greska <> "" Then GlobalServiceMessage("classVrstaIzvedbe_PopulateGrid", greska)
        Catch ex As Exception
            GlobalServiceMessage("classVrstaIzvedbe_PopulateGrid", ex.ToString)
        Finally
            ' success is set only after Close returns, so a throw from the call or from Close
            ' itself leaves the channel to be aborted here.
            If Not success Then Client.Abort()
        End Try

        Return rVal
    End Function

    Shared Function Snimi(ByVal isNew As Boolean, ByVal DS As DataSet) As Integer

        Dim rValue As Integer = 0

        Dim Client As New CloudRealEstate.CloudRealClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword

        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Dim success As Boolean = False
        Try
            ' On any failure rValue stays 0.
            rValue = Client.VrstaIzvedbe_Snimi(gFirmaGUID, DS, isNew)

            Client.Close()
            success = True

        Catch ex As Exception
            GlobalServiceMessage("classVrsteDjelatnosti_Snimi", ex.ToString)
        Finally
            If Not success Then Client.Abort()
        End Try

        Return rValue

    End Function

    Shared Function Brisi(ByVal ID As Integer) As Boolean
        Dim rValMsg As String = ""
        Dim rVal As Boolean = True

        Dim Client As New CloudRealEstate.CloudRealClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Dim success As Boolean = False

        Try
            rValMsg = Client.VrstaIzvedbe_Brisi(gFirmaGUID, ID)
            ' An empty reply means the delete went through; any other text makes the result False.
            If rValMsg <> "" Then
                rVal = False
                If rValMsg.StartsWith("ERROR") Then
                    ErrorMessage(rValMsg)
                Else
                    ' A reply not starting with ERROR is split on '|' into integers, each passed
                    ' to LR; for example "7|12" gives two ' - ' lines for LR(7) and LR(12), framed
                    ' by LR(432) and LR(433). A non-numeric piece makes CInt throw, which lands in
                    ' the Catch.
                    Dim msgArr As String() = rValMsg.Split(New Char() {CChar("|")})
                    Dim i As Integer = 0
                    Dim msgSb As System.Text.StringBuilder
                    msgSb = New System.Text.StringBuilder
                    For i = 0 To msgArr.GetLength(0) - 1
                        msgSb.AppendLine(" - " & LR(CInt(msgArr(i).ToString)))
                    Next
                    WarningMessage(LR(432) + vbCrLf + msgSb.ToString + vbCrLf + LR(433))
                End If
            End If
            Client.Close()
            success = True
        Catch ex As Exception
            rVal = False
            GlobalServiceMessage("classVrsteIzvedbe_Brisi", ex.ToString)
        Finally
            If Not success Then Client.Abort()
        End Try

        Return rVal
    End Function


End Class
