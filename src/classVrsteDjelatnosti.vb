''' <summary>
''' Performs the same load, save and delete sequence against the CloudReal service for
''' VrstaDjelatnosti records, using one short-lived client per method with the global login and the
''' resolved endpoint. A call that completes is followed by Close, and any failure leads to Abort in
''' Finally. Exceptions are logged through GlobalServiceMessage, and the method then returns its
''' starting value: an empty DataSet, 0 or False.
''' </summary>
Public Class classVrsteDjelatnosti

    Shared Function PopulateGrid(Optional ByVal sFilter As String = "") As DataSet
        Dim rVal As New DataSet()
        Dim greska As String = ""
        Dim success As Boolean = False

        Dim Client As New CloudRealEstate.CloudRealClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword

        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Try
            rVal = Client.VrstaDjelatnosti_PopulateGrid(gFirmaGUID, greska)
            Client.Close()
            success = True
            ' A non-empty greska after a successful Close is only logged; the DataSet the service
            ' sent back is still returned.
            If greska <> "" Then GlobalServiceMessage("classVrsteDjelatnosti_PopulateGrid", greska)
        Catch ex As Exception
            GlobalServiceMessage("classVrsteDjelatnosti_PopulateGrid", ex.ToString)
        Finally
            ' Abort is used on the failure path because Close on a faulted WCF channel throws
            ' again.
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
            ' If the call or Close throws, rValue stays 0, which callers cannot tell apart from a
            ' 0 returned by the service.
            rValue = Client.VrstaDjelatnosti_Snimi(gFirmaGUID, DS, isNew)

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
            rValMsg = Client.VrstaDjelatnosti_Brisi(gFirmaGUID, ID)
            If rValMsg <> "" Then
                rVal = False
                ' Replies beginning with ERROR are shown verbatim as an error; anything else is
                ' read as pipe-separated integers.
                If rValMsg.StartsWith("ERROR") Then
                    ErrorMessage(rValMsg)
                Else
                    Dim msgArr As String() = rValMsg.Split(New Char() {CChar("|")})
                    Dim i As Integer = 0
                    Dim msgSb As System.Text.StringBuilder
                    msgSb = New System.Text.StringBuilder
                    ' GetLength(0) is the piece count. A trailing '|' yields an empty piece whose
                    ' CInt conversion throws, sending control to the Catch with the result False.
                    For i = 0 To msgArr.GetLength(0) - 1
                        msgSb.AppendLine(" - " & LR(CInt(msgArr(i).ToString)))
                    Next
                    WarningMessage(LR(432) + vbCrLf + msgSb.ToString + vbCrLf + LR(433))
                End If
            End If
            Client.Close()
            success = True
        Catch ex As Exception
            ' rVal starts True, so it must be forced False here, because the exception may occur
            ' before the reply is examined.
            rVal = False
            GlobalServiceMessage("classVrsteDjelatnosti_Brisi", ex.ToString)
        Finally
            If Not success Then Client.Abort()
        End Try

        Return rVal
    End Function


End Class
