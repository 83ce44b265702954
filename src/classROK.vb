''' <summary>
''' The book of expiry dates (knjiga rokova) through CloudAlati: the documents of a warehouse and
''' month, their lines, and the change of an expiry date on the lines of an article.
''' </summary>
Public Class classROK

    Private Shared Function Klijent() As CloudAlati.CloudAlatiClient
        Dim client As New CloudAlati.CloudAlatiClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Return client
    End Function

    ''' <summary>The documents of the warehouse in that year and month, table 0 of the answer.</summary>
    Friend Shared Function PopulateFAZ(ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer) As DataTable
        Dim dt As New DataTable("FAZ")
        Dim client As CloudAlati.CloudAlatiClient = Klijent()
        Try
            Dim ds As DataSet = client.ROK_PopulateFAZ(gFirmaGUID, Skladiste, Godina, Mjesec, gLanguage)
            client.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classROK-PopulateFAZ", ex.ToString)
        End Try
        Return dt
    End Function

    ''' <summary>The lines of one document with their expiry dates.</summary>
    Friend Shared Function PopulateSTA(ByVal FAZID As Integer) As DataTable
        Dim dt As New DataTable("STA")
        Dim client As CloudAlati.CloudAlatiClient = Klijent()
        Try
            Dim ds As DataSet = client.ROK_PopulateSTA(gFirmaGUID, FAZID)
            client.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classROK-PopulateSTA", ex.ToString)
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Changes the expiry date IzRoka to URoka on the article's lines in the warehouse, within the
    ''' document dates and numbers given; Broj gets how many lines changed. Returns the service's
    ''' message, empty when done.
    ''' </summary>
    Friend Shared Function PromjeniRok(ByVal Sifra As String, ByVal IzRoka As String, ByVal URoka As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroja As String, ByVal DoBroja As String, ByRef Broj As Integer) As String
        Dim poruka As String = String.Empty
        Dim client As CloudAlati.CloudAlatiClient = Klijent()
        Try
            poruka = client.PromjeniRok(gFirmaGUID, Sifra, IzRoka, URoka, Skladiste, OdDatuma, DoDatuma, OdBroja, DoBroja, Broj)
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage("classROK-PromjeniRok", ex.ToString)
        End Try
        Return poruka
    End Function

End Class
