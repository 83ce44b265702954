' Members of PrijenosniceForm that its other pieces use but none declares.

Partial Public Class PrijenosniceForm

    ''' <summary>
    ''' Adds expiry dates to the transfer's lines by the FEFO method (service
    ''' DodavanjeRokova_Prijenosnice_FEFOMetoda); an empty answer means done, else the service's message.
    ''' </summary>
    Private Function Prijenosnice_DodavanjeRokovaFEFO(ByVal ZagID As Integer, ByVal OtacZagID As Integer, ByVal Skladiste2 As Short) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = KlijentServisi4()
        Try
            Prijenosnice_DodavanjeRokovaFEFO = client.DodavanjeRokova_Prijenosnice_FEFOMetoda(gFirmaGUID, ZagID, OtacZagID, Skladiste2)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("PrijenosniceForm-Prijenosnice_DodavanjeRokovaFEFO", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Adds the missing expiry dates from the sales (service DodavanjeRokova_Prijenosnice_PoProdaji);
    ''' an empty answer means done, else the service's message.
    ''' </summary>
    Private Function Prijenosnice_DodavanjeRokovaNedostajucih(ByVal ZagID As Integer, ByVal OtacZagID As Integer, ByVal Skladiste2 As Short) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = KlijentServisi4()
        Try
            Prijenosnice_DodavanjeRokovaNedostajucih = client.DodavanjeRokova_Prijenosnice_PoProdaji(gFirmaGUID, ZagID, OtacZagID, Skladiste2)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("PrijenosniceForm-Prijenosnice_DodavanjeRokovaNedostajucih", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>The CloudRMServisi4 client with the auto-login credentials, as classServisiRM builds it.</summary>
    Private Shared Function KlijentServisi4() As CloudRMServisi4.CloudRMServisi4Client
        Dim client As New CloudRMServisi4.CloudRMServisi4Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Return client
    End Function

    ''' <summary>The services of Servisi by name.</summary>
    Private Enum PrijemniceServis As Short
        ''' <summary>
        ''' The FEFO union of the note's lines: Servisi case 7 (Union_FEFO), which cm_FEFOUnion, the
        ''' menu twin of btnFEFOUnion2 with the same caption, runs; FaktureForm's pair also does one thing.
        ''' </summary>
        FEFOStorno = 7
    End Enum

End Class
