' Members of classSklad that its callers use but it does not declare.

Partial Public Class classSklad

    ''' <summary>
    ''' For the thread the SkladForm starts (New classSklad(form, JeLiHeader)): reads the
    ''' warehouse's header or footer picture that the printed documents use (My Documents, the
    ''' first 10 characters of the firm GUID, "_H_" or "_F_", the warehouse, the firm's image
    ''' extension) and hands it to the form's RefreshSlikaThreadEnd; no file gives no picture.
    ''' </summary>
    Public Sub LoadImages()
        Dim put As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If Not put.EndsWith(IO.Path.DirectorySeparatorChar) Then put &= IO.Path.DirectorySeparatorChar
        Dim ime As String = put & gFirmaGUID.Substring(0, 10) & If(_jeLiHeader, "_H_", "_F_") & myIDSklad & GetFirma.ImageExtenzija
        Dim poruka As String = ""
        Dim ms As IO.MemoryStream = Nothing
        Try
            If IO.File.Exists(ime) Then ms = New IO.MemoryStream(IO.File.ReadAllBytes(ime))
        Catch ex As Exception
            poruka = ex.Message
        End Try
        Try
            _clientApp.Invoke(New CallClientSlika(AddressOf CType(_clientApp, SkladForm).RefreshSlikaThreadEnd), poruka, _jeLiHeader, ms)
        Catch ex As ObjectDisposedException
        End Try
    End Sub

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

End Class
