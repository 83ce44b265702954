''' <summary>
''' Sends one record kind's operations to the CloudAlati service: delete after a yes/no prompt, save
''' a DataRow, load the grid DataSet and get the next document number. Each method builds its own
''' client from the global login and the URI from Get_BL_Service_URI, makes one call scoped to
''' gFirmaGUID, then closes the client or aborts it after an exception. The methods keep no state of
''' their own and need no call order.
''' </summary>
Public Class classPutniIno

    Friend Shared Function Brisi(Broj As String, Datum As DateTime) As String
        Dim sRez As String = ""

        Call ShowYesNo(String.Format("{0} {1} {2}", LR(2362, -1), Broj, Datum), "", LR(21, -1), False)

        ' Answering no returns the marker "Necu" before any client is created, so there is no
        ' service call and no warning.
        If gYesNo = ENUM_YES_NO.NO Then
            sRez = "Necu"
            Return sRez
        End If

        Dim wsBL As New LineWin.CloudAlati.CloudAlatiClient

        wsBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        ' Close sits after the call inside Try, so when the call throws, Close is skipped and the
        ' Catch aborts the channel.
        Try

            sRez = wsBL.PutniIno_Brisi(gFirmaGUID, Broj)

            wsBL.Close()

        Catch ex As Exception
            sRez = ex.ToString()
            wsBL.Abort()
        End Try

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

            ' The service fills _DS_Zapis through the last argument; when non-empty it replaces
            ' the returned text and is therefore also passed to WarningMessage.
            sRez = wsBL.PutniIno_Snimi(gFirmaGUID, isNew, Drow_DS(drow, True), _DS_Zapis)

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

            ' sRez goes in empty and carries back any error text from the service; after an
            ' exception the empty DataSet created above is returned.
            _DataSet = wsBL.PutniIno_PopulateGrid(gFirmaGUID, sRez)

            wsBL.Close()

        Catch ex As Exception
            sRez = ex.ToString()
            wsBL.Abort()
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

            sRez = wsBL.PutniIno_GetNextNalog(gFirmaGUID)

            wsBL.Close()

            ' uspjelo is set only after Close succeeds, so Finally aborts the client if either the
            ' call or Close throws.
            uspjelo = True

        Catch ex As Exception
            ' No warning is shown here; the exception text becomes the return value in place of a
            ' number.
            sRez = ex.ToString()

        Finally
            If uspjelo = False Then
                wsBL.Abort()

            End If

        End Try

        Return sRez
    End Function

End Class
