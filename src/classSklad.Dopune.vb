' Members of classSklad that its callers use but it does not declare.

Partial Public Class classSklad

    ''' <summary>
    ''' For the thread the SkladForm starts (New classSklad(form, JeLiHeader)): reads the
    ''' warehouse's header or footer picture that the printed documents use (My Documents, the
    ''' first 10 characters of the firm GUID, "_H_" or "_F_", the warehouse, the firm's image
    ''' extension) and hands it to the form's RefreshSlikaThreadEnd; no file gives no picture.
    ''' </summary>
    Public Sub LoadImages()
        Dim ime As String = PutSlikeSkladista(myIDSklad, _jeLiHeader)
        Dim poruka As String = ""
        Dim ms As IO.MemoryStream = Nothing
        Try
            If IO.File.Exists(ime) Then ms = New IO.MemoryStream(IO.File.ReadAllBytes(ime))
        Catch ex As Exception
            poruka = ex.Message
        End Try
        Try
            _clientApp.Invoke(New CallClientSlika(AddressOf CType(_clientApp, SkladForm).RefreshSlikaThreadEnd), poruka, _jeLiHeader, ms)
        Catch ex As InvalidOperationException
            ' The screen was closed meanwhile (disposed, or its handle gone): it takes no picture.
        End Try
    End Sub

    ''' <summary>
    ''' Where a warehouse's header or footer picture is kept (My Documents, the first 10 characters of the firm GUID,
    ''' "_H_" or "_F_", the warehouse, the firm's image extension): LoadImages reads it, SkladForm saves it.
    ''' </summary>
    Friend Shared Function PutSlikeSkladista(ByVal IDSklad As Integer, ByVal JeLiHeader As Boolean) As String
        Dim put As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If Not put.EndsWith(IO.Path.DirectorySeparatorChar) Then put &= IO.Path.DirectorySeparatorChar
        Return put & gFirmaGUID.Substring(0, 10) & If(JeLiHeader, "_H_", "_F_") & IDSklad & GetFirma.ImageExtenzija
    End Function

    ''' <summary>
    ''' The input VAT account proposed for a supplier's document in the warehouse: for a domestic
    ''' supplier the firm's input VAT account (CloudGK UF_KontoPretPorez_Load, as the incoming
    ''' invoices use it); no service or cache holds an account for imports or per warehouse, so
    ''' for a foreign supplier there is no proposal ("").
    ''' </summary>
    Friend Shared Function PrijedlogKontaPretporeza(ByVal Skladiste As Integer, ByVal isDomaci As Boolean) As String
        If Not isDomaci Then Return ""
        Dim konto As String = ""
        Dim client As New CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            konto = client.UF_KontoPretPorez_Load(gFirmaGUID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSklad-PrijedlogKontaPretporeza", ex.ToString)
        End Try
        Return NullToPrazno(konto)
    End Function

    ''' <summary>
    ''' Saves one warehouse (its tblSklad row in DSS, SKL_ID -1 for a new one) through Snimi_Sklad and
    ''' reloads the cache from the server; gives the warehouse's id, 0 when the save failed.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal dt As DataTable) As Short
        Dim id As Short = 0
        Dim sMessage As String = ""
        Dim dss As New DataSet("Sklad")
        dss.Tables.Add(dt)
        Dim client As New CloudArtikli.CloudArtikliClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try
            id = client.Snimi_Sklad(gFirmaGUID, isNew, dss, sMessage)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSklad-Snimi", ex.ToString)
            Return 0
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ErrorMessage(If(IsNumeric(sMessage), LR(CInt(sMessage), -1), sMessage))
            Return 0
        End If
        QueueSklad(1)
        Return id
    End Function

    ''' <summary>Deletes a warehouse through Brisi_Sklad and reloads the cache; False with the server's message shown.</summary>
    Friend Shared Function Brisi(ByVal Skladiste As Short) As Boolean
        Dim odg As String = ""
        Dim client As New CloudArtikli.CloudArtikliClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try
            odg = client.Brisi_Sklad(gFirmaGUID, Skladiste)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSklad-Brisi", ex.ToString)
            Return False
        End Try
        If Not String.IsNullOrWhiteSpace(odg) Then
            ErrorMessage(If(IsNumeric(odg), LR(CInt(odg), -1), odg))
            Return False
        End If
        QueueSklad(1)
        Return True
    End Function

End Class
