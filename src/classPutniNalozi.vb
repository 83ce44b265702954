''' <summary>
''' Routes one record kind's delete, save, grid load and next-number requests to the CloudAlati
''' service. Every method creates a fresh client with the global credentials and the endpoint from
''' Get_BL_Service_URI, passes gFirmaGUID to scope the call, and releases the client before
''' returning. Brisi asks for confirmation first, Snimi sends a DataRow converted by Drow_DS, and
''' PopulateGrid returns a DataSet. Errors are shown through WarningMessage everywhere except
''' GetNextBroj, which returns them as its result.
''' </summary>
Public Class classPutniNalozi

    Friend Shared Function Brisi(Broj As String, Datum As DateTime) As String
        Dim sRez As String = ""

        ' Datum appears only in the confirmation text; the service identifies the record by Broj
        ' alone.
        Call ShowYesNo(String.Format("{0} {1} {2}", LR(2362, -1), Broj, Datum), "", LR(21, -1), False)

        If gYesNo = ENUM_YES_NO.NO Then
            sRez = "Necu"
            Return sRez
        End If

        Dim wsBL As New LineWin.CloudAlati.CloudAlatiClient

        wsBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            sRez = wsBL.PutniNalozi_Brisi(gFirmaGUID, Broj)

            wsBL.Close()

        Catch ex As Exception
            sRez = ex.ToString()
            wsBL.Abort()
        End Try

        ' Any non-empty result, from the service or an exception, is shown and returned, so only
        ' an empty string passes silently.
        If sRez <> String.Empty Then
            WarningMessage(sRez)
        End If

        Return sRez
    End Function
    Friend Shared Function Snimi(isNew As Boolean, drow As DataRow) As String
        Dim sRez As String = ""
        Dim wsBL = New CloudAlati.CloudAlatiClient

        wsBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim _DS_Zapis As String = String.Empty

        Try

            ' The row is converted by Drow_DS before sending, and _DS_Zapis receives any text the
            ' service hands back.
            sRez = wsBL.PutniNalozi_Snimi(gFirmaGUID, isNew, Drow_DS(drow, True), _DS_Zapis)

            wsBL.Close()

            If _DS_Zapis <> String.Empty Then
                sRez = _DS_Zapis
            End If

        Catch ex As Exception
            sRez = ex.ToString()
            wsBL.Abort()
        End Try

        If sRez <> String.Empty Then
            WarningMessage(sRez)
        End If

        Return sRez
    End Function
    Friend Shared Function PopulateGrid() As DataSet
        Dim wsBL = New CloudAlati.CloudAlatiClient
        Dim sRez As String = String.Empty
        Dim _DataSet As New DataSet

        wsBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            ' If the service fills sRez with error text and then throws, the Catch overwrites that
            ' text with the exception.
            _DataSet = wsBL.PutniNalozi_PopulateGrid(gFirmaGUID, sRez)

        Catch ex As Exception
            sRez = ex.ToString()
        Finally
            ' Close sits in Finally, so it is attempted whether or not the call threw; a faulted channel is aborted instead.
            If wsBL.State = System.ServiceModel.CommunicationState.Faulted Then
                wsBL.Abort()
            Else
                ' This Close is outside the Catch, so an exception it raises leaves the method
                ' instead of becoming a warning.
                wsBL.Close()
            End If
        End Try

        If sRez <> String.Empty Then
            WarningMessage(sRez)
        End If

        Return _DataSet
    End Function
    Friend Shared Function GetNextBroj() As String
        Dim uspjelo As Boolean = False
        Dim wsBL = New CloudAlati.CloudAlatiClient
        Dim sRez As String = "0001/" & Year(Now)

        wsBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            sRez = wsBL.PutniNalozi_GetNextNalog(gFirmaGUID)

            wsBL.Close()

            ' Reached only when both the call and Close finish, which keeps Finally from aborting
            ' a closed client.
            uspjelo = True

        Catch ex As Exception
            sRez = ex.ToString()

        Finally
            If uspjelo = False Then
                wsBL.Abort()

            End If

        End Try

        Return sRez
    End Function

End Class
