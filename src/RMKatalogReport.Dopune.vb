' Members of RMKatalogReport that its other pieces use but none declares.

Partial Public Class RMKatalogReport

    ''' <summary>
    ''' The article's large picture (saved as the code plus "_Large" in the Artikli folder, as
    ''' ArtikliForm saves it) from CloudDocumentManager, as classLoadImage fetches the small one;
    ''' Nothing when there is none.
    ''' </summary>
    Private Shared Function GetLargeSlikaForSifraByte(ByVal Sifra As Object) As Byte()
        Dim myService As New CloudDocumentManager.CloudDocumentManagerClient
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim retError As String = ""
        Dim slika As Byte() = Nothing
        Try
            slika = myService.DownloadDocument(gFirmaGUID, "Artikli\" & NullToPrazno(Sifra) & "_Large" & GetFirma().ImageExtenzija, retError)
            myService.Close()
        Catch ex As Exception
            myService.Abort()
            GlobalServiceMessage("RMKatalogReport-GetLargeSlikaForSifraByte", ex.ToString)
        End Try
        If retError <> "" Then Return Nothing
        Return slika
    End Function

End Class
