''' <summary>
''' Wraps the CloudAlati service calls for one record kind: confirmed delete, save of a DataRow,
''' grid loading and next-number lookup. Each call gets its own client, built from the global login
''' and the URI from Get_BL_Service_URI, and scoped by gFirmaGUID. The client is closed on success
''' and aborted on failure, with PopulateGrid choosing between the two by checking the channel state
''' in Finally. Only GetNextBroj keeps errors silent, returning the exception text instead of
''' warning.
''' </summary>
Public Class classPutniVozila

    Friend Shared Function Brisi(Broj As String, Datum As DateTime) As String
        Dim sRez As String = ""

        Call ShowYesNo(String.Format("{0} {1} {2}", LR(2362, -1), Broj, Datum), "", LR(21, -1), False)

        ' Declining returns "Necu" at once, so callers can tell a refusal apart from an empty
        ' success result.
        If gYesNo = ENUM_YES_NO.NO Then
            sRez = "Necu"
            Return sRez
        End If

        Dim wsBL As New LineWin.CloudAlati.CloudAlatiClient

        wsBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            sRez = wsBL.PutniVozila_Brisi(gFirmaGUID, Broj)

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

            ' isNew and the row converted by Drow_DS go to the service together; non-empty text in
            ' _DS_Zapis takes precedence over the returned string.
            sRez = wsBL.PutniVozila_Snimi(gFirmaGUID, isNew, Drow_DS(drow, True), _DS_Zapis)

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

            _DataSet = wsBL.PutniVozila_PopulateGrid(gFirmaGUID, sRez)

        Catch ex As Exception
            ' A thrown exception replaces any message the service had already written to sRez.
            sRez = ex.ToString()
        Finally
            ' Runs in Finally, so the client is closed, or aborted when faulted, after a failed call too.
            If wsBL.State = System.ServiceModel.CommunicationState.Faulted Then
                wsBL.Abort()
            Else
                ' An exception raised by Close here is not caught inside this method and
                ' propagates to the caller.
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

            ' The next-number operation is shared with classPutniVozilaTeretni; this class passes
            ' 0 and the other passes 1, and that argument is the only difference between the two
            ' methods.
            sRez = wsBL.PutniVozila_I_Teratna_GetNextNalog(gFirmaGUID, 0)

            wsBL.Close()

            uspjelo = True

        Catch ex As Exception
            sRez = ex.ToString()

        Finally
            ' Without the flag, a client left open by a failed call or failed Close would never be
            ' aborted.
            If uspjelo = False Then
                wsBL.Abort()

            End If

        End Try

        Return sRez
    End Function

End Class
