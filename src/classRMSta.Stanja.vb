''' <summary>
''' The article's stock per warehouse read on a thread for the goods screens; the service takes
''' the user id, so these wait with GetUser.
''' </summary>
Partial Public Class classRMSta

    ''' <summary>
    ''' The article's stock per warehouse on the day (Skladiste 0 all warehouses; StaID the line
    ''' being edited), to the form's PopulateStanjaArtiklaCallBack.
    ''' </summary>
    Friend Sub StanjeArtiklaPoSkladistimaAsync(ByVal Skladiste As Object, ByVal Sifra As String, ByVal Datum As Object, ByVal StaID As Integer)
        Dim dt As DataTable = Nothing
        Dim sMessage As String = String.Empty
        Dim client As New CloudRM5.CloudRM5Client
        PripremiKlijenta(client, "CloudRM5")
        Try
            dt = client.StanjeArtiklaPoSkladistima(gFirmaGUID, New Guid(GetUser.UserID), CDate(Datum), Sifra, StaID, CShort(Skladiste), sMessage)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sMessage = ex.Message
        End Try
        Javi("PopulateStanjaArtiklaCallBack", dt, sMessage)
    End Sub

    ''' <summary>The article's stock in every warehouse today, to the form's PopulateStanjaArtiklaCallBack.</summary>
    Friend Sub GetStanjaPoSkladistima(ByVal Sifra As String)
        StanjeArtiklaPoSkladistimaAsync(0, Sifra, Now, 0)
    End Sub

End Class
