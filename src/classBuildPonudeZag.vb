''' <summary>
''' Wraps the CloudBuild service calls for Ponuda headers: loading one, listing them for a
''' Skladiste, saving, deleting and getting a new number. Each method that calls the service creates
''' a fresh client with the global login values and the endpoint from Get_BL_Service_URI, and makes
''' one request. It closes the client on success and aborts it in Finally otherwise. A WebException
''' goes to GlobalServiceMessage and any other exception goes to WarningMessage. Either way the
''' method returns a neutral value instead of rethrowing: Nothing, 0, String.Empty, an empty DataSet
''' or "000000".
''' </summary>
Public Class classBuildPonudeZag
    ''' <summary>
    ''' ucitava podatke o jednoj ponudi
    ''' </summary>
    Friend Shared Function LoadPonuda(ByVal PonudaID As Integer) As DataRow
        Dim ds As New DataSet
        Dim client As CloudBuild.CloudBuildClient
        client = New CloudBuild.CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim errMsg As String = String.Empty
        Try
            ' A Return inside a Catch still runs the Finally block below, so the client is aborted
            ' before Nothing reaches the caller.
            ds = client.Ponude_LoadZag(gFirmaGUID, PonudaID, errMsg)
            client.Close()
            If Not String.IsNullOrWhiteSpace(errMsg) Then WarningMessage(errMsg)
        Catch webex As Net.WebException
            GlobalServiceMessage("classBuildPonude-LoadPonuda", webex.ToString)
            Return Nothing
        Catch ex As Exception
            WarningMessage(errMsg & " " & ex.ToString)
            Return Nothing
        Finally
            If client.State <> System.ServiceModel.CommunicationState.Closed Then client.Abort()
        End Try
        ' On success the caller gets the first row of the first table. After a caught exception, or
        ' when no row comes back, it gets Nothing instead.
        If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Return Nothing
        Return ds.Tables(0).Rows(0)
    End Function
    Friend Shared Function Brisi(ByVal PonudaID As Integer) As String
        Dim errMsg As String = ""
        Dim ds As New DataSet
        Dim client As CloudBuild.CloudBuildClient
        client = New CloudBuild.CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Try
            ' This service call returns its message as the function result instead of through
            ' ByRef. Blank means no message. After an exception String.Empty is returned as well,
            ' so the failure shows only through the message already displayed.
            errMsg = client.Ponude_BrisiZag(gFirmaGUID, PonudaID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(errMsg) Then WarningMessage(errMsg)
        Catch webex As Net.WebException
            GlobalServiceMessage("classBuildPonude-Brisi", webex.ToString)
            Return String.Empty
        Catch ex As Exception
            WarningMessage(errMsg & " " & ex.ToString)
            Return String.Empty
        Finally
            If client.State <> System.ServiceModel.CommunicationState.Closed Then client.Abort()
        End Try
        Return errMsg
    End Function

    ''' <summary>
    ''' Snima jednu ponudu kao subdataset
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As System.Data.DataRow, ByRef errMsg As String) As Integer
        Dim PonudaID As Integer = 0
        Dim ds As New DataSet
        Dim client As CloudBuild.CloudBuildClient
        client = New CloudBuild.CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Try
            ' Drow_DS(drow, True) turns the row into a DataSet for the service. The returned
            ' integer is kept as PonudaID, and 0 is returned after any exception. errMsg is the
            ' caller's own ByRef variable, so the service text reaches both WarningMessage and the
            ' caller.
            PonudaID = client.Ponude_SnimiZag(gFirmaGUID, isNew, Drow_DS(drow, True), errMsg)
            client.Close()
            If Not String.IsNullOrWhiteSpace(errMsg) Then WarningMessage(errMsg)
        Catch webex As Net.WebException
            GlobalServiceMessage("classBuildPonude-Snimi", webex.ToString)
            Return 0
        Catch ex As Exception
            ' If the call threw before returning, errMsg still holds whatever the caller passed
            ' in, so that text prefixes the exception.
            WarningMessage(errMsg & " " & ex.ToString)
            Return 0
        Finally
            If client.State <> System.ServiceModel.CommunicationState.Closed Then client.Abort()
        End Try
        Return PonudaID
    End Function

    Friend Sub UpdateManagerGuid(ByVal DOKID As Integer, ByVal DMID As Integer)
    End Sub
    Friend Shared Function PopulateGridZag(ByVal Skladiste As String) As DataSet
        Dim ds As New DataSet("Zaglavlja")
        Dim errMsg As String = ""
        Dim client As CloudBuild.CloudBuildClient
        client = New CloudBuild.CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Try
            ' Skladiste is passed straight to the service. On failure the caller gets the empty
            ' DataSet named Zaglavlja, and only ex.Message is reported, not the stack trace.
            ds = client.Ponude_PopulateGirdZag(gFirmaGUID, Skladiste, errMsg)
            client.Close()
            If Not String.IsNullOrWhiteSpace(errMsg) Then WarningMessage(errMsg)
        Catch webex As Net.WebException
            GlobalServiceMessage("classBuildPonude-PopulateGridZag", webex.Message)
        Catch ex As Exception
            WarningMessage(errMsg & " " & ex.Message)
        Finally
            If client.State <> System.ServiceModel.CommunicationState.Closed Then client.Abort()
        End Try
        Return ds
    End Function
    ''' <summary>
    ''' Unlike the shared methods above, this one needs an instance and takes no errMsg. If the call
    ''' throws, the initial "000000" is returned, so callers always receive a string.
    ''' </summary>
    Friend Function DajMiNoviBrojPonude(ByVal Skladiste As String, ByVal Godina As Short) As String
        Dim Broj As String = "000000"
        Dim client As CloudBuild.CloudBuildClient
        client = New CloudBuild.CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Try
            ' Godina travels as a Short, and the number the service generates is returned
            ' unchanged.
            Broj = client.DajMiNoviBrojPonude(gFirmaGUID, Skladiste, Godina)
            client.Close()
        Catch webex As Net.WebException
            GlobalServiceMessage("classBuildPonude-DajMiNoviBrojPonude", webex.Message)
        Catch ex As Exception
            WarningMessage("classBuildPonude-DajMiNoviBrojPonude:" & ex.Message)
        Finally
            If client.State <> System.ServiceModel.CommunicationState.Closed Then client.Abort()
        End Try
        Return Broj
    End Function
End Class
