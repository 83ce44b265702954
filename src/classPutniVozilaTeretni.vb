''' <summary>
''' Handles delete, save, grid loading and next-number lookup for one record kind through the
''' CloudAlati service. Each method opens a separate client with the global credentials and the
''' Get_BL_Service_URI endpoint, makes a single call scoped to gFirmaGUID, and then closes or aborts
''' that client. Delete waits for a yes/no answer; save forwards a DataRow converted by Drow_DS; the
''' grid load returns a DataSet even on failure. Errors reach WarningMessage except in GetNextBroj.
''' </summary>
Public Class classPutniVozilaTeretni

    Friend Shared Function Brisi(Broj As String, Datum As DateTime) As String
        Dim sRez As String = ""

        ' The prompt combines a localized text from LR with Broj and Datum; only Broj is sent to
        ' the service.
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

            sRez = wsBL.PutniTeretni_Brisi(gFirmaGUID, Broj)

            wsBL.Close()

        Catch ex As Exception
            ' Here Abort runs before the exception text is stored; the two steps are independent,
            ' so their order does not matter.
            wsBL.Abort()
            sRez = ex.ToString()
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

            sRez = wsBL.PutniTeretni_Snimi(gFirmaGUID, isNew, Drow_DS(drow, True), _DS_Zapis)

            wsBL.Close()

            ' Text returned through _DS_Zapis replaces the service result and, because it is
            ' non-empty, is also passed to WarningMessage.
            If _DS_Zapis <> String.Empty Then
                sRez = _DS_Zapis
            End If

        Catch ex As Exception
            wsBL.Abort()
            sRez = ex.ToString()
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

            ' On failure, the DataSet created above stays empty and is returned, with the error
            ' shown as a warning.
            _DataSet = wsBL.PutniTeretni_PopulateGrid(gFirmaGUID, sRez)

        Catch ex As Exception
            sRez = ex.ToString()
        Finally
            ' Finally closes the client, or aborts it if the call left it faulted.
            If wsBL.State = System.ServiceModel.CommunicationState.Faulted Then
                wsBL.Abort()
            Else
                ' A Close failure here escapes the method, because the Catch above covers only the
                ' service call.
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

            ' Passing 1 selects this class's numbering within the shared operation, which
            ' classPutniVozila calls with 0.
            sRez = wsBL.PutniVozila_I_Teratna_GetNextNalog(gFirmaGUID, 1)

            wsBL.Close()

            uspjelo = True

        Catch ex As Exception
            sRez = ex.ToString()

        Finally
            ' uspjelo becomes true only after a successful Close, so any failure before that point
            ' leads to Abort.
            If uspjelo = False Then
                wsBL.Abort()

            End If

        End Try

        Return sRez
    End Function

End Class
