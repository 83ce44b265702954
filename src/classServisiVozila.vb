' Wraps a remote service, reached through the generated CloudServisiVozilaClient proxy, in Friend
' Shared helpers. Each service helper builds a fresh client, sets credentials from
' gAutoLoginKorisnik and gAutoLoginPassword, points the endpoint at the address Get_BL_Service_URI
' returns for "CloudServisiVozila", calls one operation with gFirmaGUID as the first argument,
' then closes the client. Several helpers also pass the shared gServisiVozilaObjekatID, so that
' global must be set before they run. Exceptions raised inside each Try are shown through
' GlobalServiceMessage or WarningMessage, or returned as text, and the caller gets the default
' value the helper started with.
Imports LineWin.CloudServisiVozila

''' <summary>
''' Has only Shared members and no fields, so it is used without an instance. No client outlives the
''' call that made it, so the helpers share nothing but the globals they read and need no call
''' order.
''' </summary>
Public Class classServisiVozila

#Region "Postavke"

    ''' <summary>
    ''' Returns the first table of the DataSet that the service's Postavke_PopulateGrid sends for
    ''' the current gFirmaGUID. Returns Nothing when the call fails, so callers must test for
    ''' Nothing before binding the result to a grid.
    ''' </summary>
    Friend Shared Function Postavke_PopulateGRID() As DataTable
        Dim RET As DataTable = Nothing
        Dim Client = New CloudServisiVozilaClient
        ' The proxy is rebuilt on every call, so the credentials are set again each time; the
        ' colon joins two assignments on one line.
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The address is looked up through Get_BL_Service_URI on every call rather than kept. This
        ' setup sits before the Try, so an exception from building the client or the address
        ' reaches the caller instead of the message handlers below.
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            ' Tables(0) throws if the service returns a DataSet with no tables. That lands in the
            ' general Catch, and RET stays Nothing.
            RET = Client.Postavke_PopulateGrid(gFirmaGUID).Tables(0)
            ' Close is reached only after RET is filled. If Close itself throws, the data is still
            ' returned while a warning is shown.
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Postavke_PopulateGRID", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' Same flow as Postavke_PopulateGRID, with the record ID sent after gFirmaGUID. Returns the
    ''' first table of the reply, or Nothing on any handled failure.
    ''' </summary>
    Friend Shared Function Postavke_Load(ID As Integer) As DataTable
        Dim RET As DataTable = Nothing
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Postavke_Load(gFirmaGUID, ID).Tables(0)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Postavke_Load", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' Sends three Short values and an ID to the service's Postavke_Snimi and returns nothing to
    ''' the caller. Any non-empty reply text is shown to the user instead, so a successful save and
    ''' a handled failure look alike to the calling code.
    ''' </summary>
    Friend Shared Sub Postavke_Snimi(SklVel As Short, SKLMal As Short, SklSta As Short, ID As Integer)
        ' RET starts empty so that, when the call throws, the check at the end adds no second
        ' message to the one from the Catch.
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword

        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Postavke_Snimi(gFirmaGUID, SklVel, SKLMal, SklSta, ID)
            Client.Close()
        Catch ex As Net.WebException
            GlobalServiceMessage("ALPutniInoReport", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        ' A non-empty reply from the service is shown through WarningMessage; empty text means
        ' there is nothing to report.
        If RET <> "" Then
            WarningMessage(RET)
        End If

    End Sub

    ''' <summary>
    ''' Returns the service's reply text without showing it. On an exception the error is shown and
    ''' "" is returned, so an empty result covers both an empty reply and a failed call that has
    ''' already been reported.
    ''' </summary>
    Friend Shared Function Postavke_Brisi(ID As Integer) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword

        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Postavke_Brisi(gFirmaGUID, ID)
            Client.Close()
        Catch ex As Net.WebException
            GlobalServiceMessage("Postavke_Brisi", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function


#End Region

#Region "Normativi"


    ''' <summary>
    ''' Returns the first table of the service's Normativi_PopulateGrid reply for the firm, or
    ''' Nothing when the call fails.
    ''' </summary>
    Friend Shared Function Normativi_PopulateGrid() As DataTable
        Dim RET As DataTable = Nothing
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Normativi_PopulateGrid(gFirmaGUID).Tables(0)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Normativi_PopulateGrid", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function


    ''' <summary>
    ''' Calls the service operation Normativi_LoadStavke, not a PopulateGrid operation, with the
    ''' Naziv key. Returns its first table, or Nothing after a handled failure.
    ''' </summary>
    Friend Shared Function Normativi_PopulateGridSta(Naziv As String) As DataTable
        Dim RET As DataTable = Nothing
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Normativi_LoadStavke(gFirmaGUID, Naziv).Tables(0)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Normativi_PopulateGridSta", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function


    ''' <summary>
    ''' Shows no message itself. Exception text from either Catch becomes the return value, so the
    ''' caller must show any non-empty result. The caller can tell a service reply from exception
    ''' text only by its content.
    ''' </summary>
    Friend Shared Function Normativi_Brisi(Naziv As String) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Normativi_Brisi(gFirmaGUID, Naziv)
            Client.Close()
        Catch ex As net.WebException
            ' Both branches store the full ex.ToString, stack trace included, as the result.
            RET = ex.ToString
        Catch ex As Exception
            RET = ex.ToString
        End Try

        Return RET
    End Function


    ''' <summary>
    ''' Sends the caller's DataSet under the Naziv key. It uses the same convention as
    ''' Normativi_Brisi: the service reply or exception text is returned, and nothing is shown here.
    ''' </summary>
    Friend Shared Function Normativi_Snimi(Naziv As String, DS As DataSet) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Normativi_Snimi(gFirmaGUID, Naziv, DS)
            Client.Close()
        Catch ex As net.WebException
            RET = ex.ToString
        Catch ex As Exception
            RET = ex.ToString
        End Try

        Return RET
    End Function


#End Region

#Region "Karoserije"

    ''' <summary>
    ''' Returns the first table of the Karoserija_PopulateGrid reply for the firm, or Nothing after
    ''' a handled failure.
    ''' </summary>
    Friend Shared Function Karoserija_PopulateGrid() As DataTable
        Dim RET As DataTable = Nothing
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Karoserija_PopulateGrid(gFirmaGUID).Tables(0)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Karoserija_PopulateGrid", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Takes ID as a String and passes it on unchanged. Both Catch branches show the error through
    ''' WarningMessage and return "", so here errors are shown but not returned, unlike
    ''' Karoserija_Snimi.
    ''' </summary>
    Friend Shared Function Karoserija_Brisi(ID As String) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Karoserija_Brisi(gFirmaGUID, ID)
            Client.Close()
        Catch ex As net.WebException
            WarningMessage(ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function


    ''' <summary>
    ''' Forwards ID, Naziv and isNew with gFirmaGUID. Errors come back as the return text, as in
    ''' Normativi_Snimi, and no message is shown, so the caller decides what to display.
    ''' </summary>
    Friend Shared Function Karoserija_Snimi(ID As Integer, Naziv As String, ByVal isNew As Boolean) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Karoserija_Snimi(gFirmaGUID, ID, Naziv, isNew)
            Client.Close()
        Catch ex As net.WebException
            RET = ex.ToString
        Catch ex As Exception
            RET = ex.ToString
        End Try

        Return RET

    End Function


#End Region

#Region "VrsteVozila"

    ''' <summary>
    ''' Returns the first table of the VrsteVozila_PopulateGrid reply, or Nothing after a handled
    ''' failure.
    ''' </summary>
    Friend Shared Function VrsteVozila_PopulateGrid() As DataTable
        Dim RET As DataTable = Nothing
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.VrsteVozila_PopulateGrid(gFirmaGUID).Tables(0)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("VrsteVozila_PopulateGrid", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Mirrors Karoserija_Brisi: the String ID is passed as is, errors are shown through
    ''' WarningMessage, and "" is returned after any exception.
    ''' </summary>
    Friend Shared Function VrsteVozila_Brisi(ID As String) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.VrsteVozila_Brisi(gFirmaGUID, ID)
            Client.Close()
        Catch ex As net.WebException
            WarningMessage(ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function


    ''' <summary>
    ''' Mirrors Karoserija_Snimi: the service reply or the exception text is returned, and nothing
    ''' is shown here.
    ''' </summary>
    Friend Shared Function VrsteVozila_Snimi(ID As Integer, Naziv As String, ByVal isNew As Boolean) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.VrsteVozila_Snimi(gFirmaGUID, ID, Naziv, isNew)
            Client.Close()
        Catch ex As net.WebException
            RET = ex.ToString
        Catch ex As Exception
            RET = ex.ToString
        End Try

        Return RET

    End Function
#End Region

#Region "Marke"


    ''' <summary>
    ''' Unlike the table helpers above, this returns the whole DataSet. RET starts as an empty
    ''' DataSet named "Marke", so a failed call leaves the caller with that empty set rather than
    ''' Nothing.
    ''' </summary>
    Friend Shared Function Marke_PopulateGrid() As DataSet
        Dim RET As New DataSet("Marke")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            ' On success the service's DataSet replaces the local one entirely, including its
            ' name.
            RET = Client.MarkeVozila_PopulateGrid(gFirmaGUID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Marke_PopulateGrid", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function


#End Region

#Region "Vozila"

    ''' <summary>
    ''' Receives a byte array from the service and turns it into a DataSet through UnZip_MS_HDD. The
    ''' empty DataSet named "DS" is returned when any step fails.
    ''' </summary>
    Friend Shared Function Vozila_PopulateGrid() As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            ' If the service returns Nothing, New MemoryStream throws ArgumentNullException. The
            ' general Catch handles it and shows only ex.Message after "Local2:".
            Dim RETBytes() As Byte = Nothing
            RETBytes = Client.Vozila_PopulateGrid(gFirmaGUID)
            ' The client is closed before the bytes are processed locally, so the connection is
            ' released before UnZip_MS_HDD runs.
            Client.Close()

            Dim Stream As New IO.MemoryStream(RETBytes)
            ' A MemoryStream built over an array already starts at 0; this line makes the start
            ' position explicit before UnZip_MS_HDD reads it.
            Stream.Position = 0
            RET = UnZip_MS_HDD(Stream)
            Stream.Dispose()

        Catch ex As net.WebException
            ' The "Local:" prefix marks the message as raised on this side, matching the prefixes
            ' used in Vozila_Snimi.
            GlobalServiceMessage("Local:Vozila_PopulateGrid", ex.ToString)
        Catch ex As Exception
            WarningMessage("Local2:" & ex.Message)
        End Try

        Return RET

    End Function

    ''' <summary>
    ''' Returns the service's Vozila_PopulateMarka DataSet whole, or the empty "DS" DataSet after a
    ''' handled failure.
    ''' </summary>
    Friend Shared Function Vozila_PopulateMarka() As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Vozila_PopulateMarka(gFirmaGUID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Vozila_PopulateMarka", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Same flow as Vozila_PopulateMarka, calling Vozila_PopulateOblik.
    ''' </summary>
    Friend Shared Function Vozila_PopulateOblik() As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Vozila_PopulateOblik(gFirmaGUID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Vozila_PopulateOblik", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function

    ''' <summary>
    ''' Same flow as Vozila_PopulateMarka, calling Vozila_PopulateVrsta.
    ''' </summary>
    Friend Shared Function Vozila_PopulateVrsta() As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Vozila_PopulateVrsta(gFirmaGUID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Vozila_PopulateVrsta", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' Returns the full DataSet the service gives for one ID. The empty "DS" DataSet is returned
    ''' when the call fails, so callers should check for tables before reading rows.
    ''' </summary>
    Friend Shared Function Vozila_Load(ID As Integer) As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Vozila_Load(gFirmaGUID, ID)
            Client.Close()

        Catch ex As net.WebException
            GlobalServiceMessage("Vozila_Load", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Returns the ID the service sends back, or 0 when the call throws. Server-side errors arrive
    ''' as text in retServerError rather than as exceptions, so a save can return an ID and still
    ''' report a problem.
    ''' </summary>
    Friend Shared Function Vozila_Snimi(ID As Integer, DS As DataSet) As Integer
        Dim rID As Integer = 0, retServerError As String = ""
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))


        Try
            ' retServerError is passed by reference, so the service call can fill it alongside the
            ' returned ID.
            rID = Client.Vozila_Snimi(gFirmaGUID, ID, DS, retServerError)
            Client.Close()

            ' Non-empty server text is reported with the "Service:" tag, which keeps it apart from
            ' local exceptions tagged "Local:".
            If retServerError <> "" Then GlobalServiceMessage("Service:Vozila_Snimi", retServerError)


        Catch ex As Exception
            ' There is only one Catch, so a WebException here goes to WarningMessage instead of
            ' GlobalServiceMessage as in the other helpers.
            WarningMessage("Local:Vozila_Snimi " & ex.ToString)
        End Try

        Return rID

    End Function


    ''' <summary>
    ''' Returns the service's reply text, or "" after an exception. Both Catch branches show the
    ''' error through WarningMessage.
    ''' </summary>
    Friend Shared Function Vozila_Brisi(ID As Integer) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Vozila_Brisi(gFirmaGUID, ID)
            Client.Close()
        Catch ex As net.WebException
            WarningMessage(ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET
    End Function


#End Region

#Region "Nalozi"

    ''' <summary>
    ''' Filters by VS and StatusNaloga and also sends gServisiVozilaObjekatID. The rows returned
    ''' therefore depend on that global's value at call time. The empty "DS" DataSet is returned
    ''' after a handled failure.
    ''' </summary>
    Friend Shared Function Nalozi_PopulateGrid_Zag(VS As Integer, StatusNaloga As Short) As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_PopulateGrid_Zag(gFirmaGUID, VS, StatusNaloga, gServisiVozilaObjekatID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Local_Nalozi_PopulateGrid_Zag:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Local2_Nalozi_PopulateGrid_Zag:" & ex.Message)
        End Try

        Return RET

    End Function

    ''' <summary>
    ''' Fetches the rows for one ZagID, then rewrites each VRSTASERVISA value in the first table
    ''' from its numeric code to the text GetVrstaServisaNaziv gives.
    ''' </summary>
    Friend Shared Function Nalozi_PopulateGrid_Sta(ZagID As Integer) As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_PopulateGrid_Sta(gFirmaGUID, ZagID)
            Client.Close()

            ' Worked example: a row whose VRSTASERVISA is 2 becomes the LR(2984) text and 3
            ' becomes LR(3189), while 0 and any other value, such as 9, become LR(2982). The
            ' column must accept a String. A value that cannot be converted to Short for the
            ' parameter throws into the general Catch.
            For i As Integer = 0 To RET.Tables(0).Rows.Count - 1
                RET.Tables(0).Rows(i).Item("VRSTASERVISA") = GetVrstaServisaNaziv(NullToNula(RET.Tables(0).Rows(i).Item("VRSTASERVISA")))
            Next

            ' AcceptChanges makes the rewritten text the rows' current original values and sets
            ' each RowState back to Unchanged. Without it, every row would count as Modified to
            ' code that looks for pending changes. If the loop throws partway, this is skipped and
            ' the DataSet is returned with only some rows rewritten.
            RET.AcceptChanges()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_PopulateGrid_Sta:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_PopulateGrid_Sta:" & ex.Message)
        End Try

        Return RET

    End Function

    ''' <summary>
    ''' Asks the service for a number string for the given year and VS, scoped by
    ''' gServisiVozilaObjekatID. Returns "" when the call fails, so callers should treat an empty
    ''' result as having no number.
    ''' </summary>
    Friend Shared Function Nalozi_DajMiNoviBroj(Godina As Integer, VS As Short) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_DajMiNoviBroj(gFirmaGUID, Godina, VS, gServisiVozilaObjekatID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_DajMiNoviBroj:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_DajMiNoviBroj:" & ex.Message)
        End Try
        Return RET

    End Function

    ''' <summary>
    ''' Returns the DataSet for one ZagID, or the empty "DS" DataSet after a handled failure. The
    ''' warning text joins the method name and ex.Message with no separator.
    ''' </summary>
    Friend Shared Function Nalozi_LoadZag(ZagID As Integer) As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_LoadZag(gFirmaGUID, ZagID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_LoadZag", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_LoadZag" & ex.Message)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' Same flow as Nalozi_LoadZag for the service's Nalozi_LoadSta; both take the same ZagID.
    ''' </summary>
    Friend Shared Function Nalozi_LoadSta(ZagID As Integer) As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_LoadSta(gFirmaGUID, ZagID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_LoadSta", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_LoadSta" & ex.Message)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' The seven ByRef parameters go straight into the proxy call, so the values the service
    ''' returns flow back to the caller's variables. The function's own result is the service's
    ''' String reply. After a handled failure it is "", and the ByRef values should not be relied
    ''' on.
    ''' </summary>
    Friend Shared Function Nalozi_GetVozilo(AutoID As Integer, ByRef rfVoziloOpis As String, ByRef rfKupacSifra As String, ByRef rfKupacNaziv As String, ByRef rfVozac As String, ByRef rfServisna As String, ByRef rfZadnjiServis As DateTime, ByRef rfNeuradjeno As String) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_GetVozilo(gFirmaGUID, AutoID, rfVoziloOpis, rfKupacSifra, rfKupacNaziv, rfVozac, rfServisna, rfZadnjiServis, rfNeuradjeno)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_GetVozilo", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_GetVozilo" & ex.Message)
        End Try


        Return RET

    End Function

    ''' <summary>
    ''' Looks up by Tablica instead of AutoID and fills the same seven ByRef outputs. Returns the
    ''' service's Integer result, or 0 when the call fails. Its messages use the tag text
    ''' "Nalozi_GetVozilo".
    ''' </summary>
    Friend Shared Function Nalozi_GetVoziloByTablica(Tablica As String, ByRef rfVoziloOpis As String, ByRef rfKupacSifra As String, ByRef rfKupacNaziv As String, ByRef rfVozac As String, ByRef rfServisna As String, ByRef rfZadnjiServis As DateTime, ByRef rfNeuradjeno As String) As Integer
        Dim RET As Integer = 0
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_GetVoziloByTablica(gFirmaGUID, Tablica, rfVoziloOpis, rfKupacSifra, rfKupacNaziv, rfVozac, rfServisna, rfZadnjiServis, rfNeuradjeno)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_GetVozilo", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_GetVozilo" & ex.Message)
        End Try


        Return RET

    End Function


    ''' <summary>
    ''' Sends the DataSet with ZagID and gServisiVozilaObjekatID and returns the service's Integer
    ''' result, or 0 after a handled failure. Line saves in Nalozi_SaveSta send no object ID, so
    ''' only the header is tied to the current object here.
    ''' </summary>
    Friend Shared Function Nalozi_SaveZag(ZagID As Integer, DS As DataSet) As Integer
        Dim RET As Integer = 0
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_SaveZag(gFirmaGUID, ZagID, DS, gServisiVozilaObjekatID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_SaveZag", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_SaveZag" & ex.Message)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' Sends one DataSet keyed by StaID and returns the service's Integer result, or 0 when the
    ''' call throws.
    ''' </summary>
    Friend Shared Function Nalozi_SaveSta(StaID As Integer, DS As DataSet) As Integer
        Dim RET As Integer = 0
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_SaveSta(gFirmaGUID, StaID, DS)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_SaveSta", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_SaveSta" & ex.Message)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' The caller supplies Sifra before ObjekatID, but the service call takes ObjekatID before
    ''' Sifra. Keep that mapping when changing either signature. Unlike most Nalozi helpers, the
    ''' object ID is a parameter here, not gServisiVozilaObjekatID. Returns 0 when the call fails.
    ''' </summary>
    Friend Shared Function Nalozi_Stanje(Sifra As String, ObjekatID As Integer, VS As Short, Datum As DateTime) As Decimal
        Dim RET As Decimal = 0
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Dim msgErr As String = ""
        Try
            ' msgErr is passed by reference, so the service call can return warning text together
            ' with the Decimal value.
            RET = Client.Nalozi_Stanje(gFirmaGUID, ObjekatID, Sifra, VS, Datum, msgErr)
            Client.Close()

            ' Service warning text is shown, but RET is still returned, so the caller receives the
            ' value even when a message appeared.
            If msgErr <> "" Then WarningMessage(msgErr)

        Catch ex As net.WebException
            ' The handlers tag their messages "Nalozi_SaveSta".
            GlobalServiceMessage("Nalozi_SaveSta", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_SaveSta" & ex.Message)
        End Try

        Return RET

    End Function


    ''' <summary>
    ''' Returns nothing. Success can only be inferred from the absence of a GlobalServiceMessage or
    ''' WarningMessage.
    ''' </summary>
    Friend Shared Sub Nalozi_BrisiZag(ZagID As Integer)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.Nalozi_BrisiZag(gFirmaGUID, ZagID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_BrisiZag", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_BrisiZag" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as Nalozi_BrisiZag for a single StaID; no result reaches the caller.
    ''' </summary>
    Friend Shared Sub Nalozi_BrisiSta(StaID As Integer)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.Nalozi_BrisiSta(gFirmaGUID, StaID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_BrisiSta", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_BrisiSta" & ex.Message)
        End Try
    End Sub

#End Region

#Region "Marka/Tip/Model"

    ''' <summary>
    ''' Calls the service operation MarkeVozila_Snimi and returns its Integer result, or 0 when the
    ''' call fails.
    ''' </summary>
    Friend Shared Function Marka_Snimi(MarkaID As Integer, Naziv As String) As Integer
        Dim RET As Integer = 0
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.MarkeVozila_Snimi(gFirmaGUID, MarkaID, Naziv)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Marka_Snimi", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function

    ''' <summary>
    ''' Takes MarkaID together with TipID, so each Tip is saved under a Marka. Returns the service's
    ''' Integer result, or 0 on failure.
    ''' </summary>
    Friend Shared Function Tip_Snimi(MarkaID As Integer, TipID As Integer, Naziv As String) As Integer
        Dim RET As Integer = 0
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.TipVozila_Snimi(gFirmaGUID, MarkaID, TipID, Naziv)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Tip_Snimi", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function

    ''' <summary>
    ''' Takes TipID together with ModelID, the next level below Tip_Snimi's MarkaID/TipID pair.
    ''' Returns 0 on failure.
    ''' </summary>
    Friend Shared Function Model_Snimi(TipID As Integer, ModelID As Integer, Naziv As String) As Integer
        Dim RET As Integer = 0
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.ModelVozila_Snimi(gFirmaGUID, TipID, ModelID, Naziv)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Model_Snimi", ex.ToString)
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        Return RET

    End Function



    ''' <summary>
    ''' Forwards MarkaID to MarkeVozila_Brisi. Nothing is returned, and failures are only shown.
    ''' </summary>
    Friend Shared Sub Marka_Brisi(MarkaID As Integer)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.MarkeVozila_Brisi(gFirmaGUID, MarkaID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Marka_Brisi", ex.ToString)
        Catch ex As Exception
            WarningMessage("Marka_Brisi" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards TipID to TipVozila_Brisi. Nothing is returned, and failures are only shown.
    ''' </summary>
    Friend Shared Sub Tip_Brisi(TipID As Integer)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.TipVozila_Brisi(gFirmaGUID, TipID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Tip_Brisi", ex.ToString)
        Catch ex As Exception
            WarningMessage("Tip_Brisi" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards ModelID to ModelVozila_Brisi. Nothing is returned, and failures are only shown.
    ''' </summary>
    Friend Shared Sub Model_Brisi(ModelID As Integer)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.ModelVozila_Brisi(gFirmaGUID, ModelID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Model_Brisi", ex.ToString)
        Catch ex As Exception
            WarningMessage("Model_Brisi" & ex.Message)
        End Try
    End Sub

#End Region

#Region "Nalozi ostalo"

    ''' <summary>
    ''' Scoped only by gFirmaGUID, with no object ID, unlike Nalozi_IzPrijenosnica_PopulateGRID.
    ''' Returns the empty "DS" DataSet after a handled failure.
    ''' </summary>
    Friend Shared Function Nalozi_IzNormativa_PopulateGRID() As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_IzNormativa_PopulateGRID(gFirmaGUID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_IzNormativa_PopulateGRID:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_IzNormativa_PopulateGRID:" & ex.Message)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Passes the VrsteSkladista value and gServisiVozilaObjekatID. The result depends on both the
    ''' argument and the current object global.
    ''' </summary>
    Friend Shared Function Nalozi_IzPrijenosnica_PopulateGRID(_vs As VrsteSkladista) As DataSet
        Dim RET As New DataSet("DS")
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_IzPrijenosnica_PopulateGRID(gFirmaGUID, _vs, gServisiVozilaObjekatID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_IzPrijenosnica_PopulateGRID:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_IzPrijenosnica_PopulateGRID:" & ex.Message)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Forwards Naziv, the target ZagID, VS and the SaBrisanjem flag. Returns the service's reply
    ''' text, or "" after a handled failure.
    ''' </summary>
    Friend Shared Function Nalozi_IzNormativa_Kreiraj(Naziv As String, ZagID As Integer, VS As Short, SaBrisanjem As Boolean) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_IzNormativa_Kreiraj(gFirmaGUID, Naziv, ZagID, VS, SaBrisanjem)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_IzNormativa_Kreiraj:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_IzNormativa_Kreiraj:" & ex.Message)
        End Try

        Return RET
    End Function

    ''' <summary>
    ''' Takes two ZagIDs: ZagIDPri comes first and ZagIDRN second. They are forwarded in that order,
    ''' with VS and SaBrisanjem. Returns the reply text, or "" after a handled failure.
    ''' </summary>
    Friend Shared Function Nalozi_IzPrijenosnica_Kreiraj(ZagIDPri As Integer, ZagIDRN As Integer, VS As Short, SaBrisanjem As Boolean) As String
        Dim RET As String = ""
        Dim Client = New CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            RET = Client.Nalozi_IzPrijenosnica_Kreiraj(gFirmaGUID, ZagIDPri, ZagIDRN, VS, SaBrisanjem)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_IzPrijenosnica_Kreiraj:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_IzPrijenosnica_Kreiraj:" & ex.Message)
        End Try

        Return RET
    End Function


#End Region

    ''' <summary>
    ''' Pure local lookup with no service call; Nalozi_PopulateGrid_Sta uses it to turn codes into
    ''' display text.
    ''' </summary>
    Friend Shared Function GetVrstaServisaNaziv(VrstaServisaID As Short) As String

        Dim RET As String = ""

        ' The value passes through NullToNula and is widened to Integer before matching. Codes 0
        ' to 3 each pick one LR entry, and Case Else repeats the code-0 entry, so an unknown code
        ' such as 5 or -1 shows the same text as 0.
        Select Case Convert.ToInt32(NullToNula(VrstaServisaID))
            Case 0
                RET = LR(2982)
            Case 1
                RET = LR(2983)
            Case 2
                RET = LR(2984)
            Case 3
                RET = LR(3189)
            Case Else
                RET = LR(2982)
        End Select

        Return RET
    End Function


    ''' <summary>
    ''' Sends ZagID and FazID to the service's Nalozi_Arhiviraj. Returns nothing, so only the
    ''' messages show a failure.
    ''' </summary>
    Friend Shared Sub Nalozi_Arhiviraj(ZagID As Integer, FazID As Integer)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.Nalozi_Arhiviraj(gFirmaGUID, ZagID, FazID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("Nalozi_Arhiviraj:", ex.ToString)
        Catch ex As Exception
            WarningMessage("Nalozi_Arhiviraj:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The three ByRef Short parameters are passed by reference into the proxy call, together with
    ''' gServisiVozilaObjekatID, so the values the service returns land in the caller's variables. A
    ''' failure is only reported through messages, so callers should initialise the three values
    ''' before the call.
    ''' </summary>
    Friend Shared Sub GetDefinicijeSkladista(ByRef VelSklad As Short, ByRef MalSklad As Short, ByRef RDSklad As Short)
        Dim Client = New CloudServisiVozilaClient : Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Try
            Client.GetDefinicijeSkladista(gFirmaGUID, VelSklad, MalSklad, RDSklad, gServisiVozilaObjekatID)
            Client.Close()
        Catch ex As net.WebException
            GlobalServiceMessage("GetDefinicijeSkladista:", ex.ToString)
        Catch ex As Exception
            WarningMessage("GetDefinicijeSkladista:" & ex.Message)
        End Try

    End Sub

End Class
