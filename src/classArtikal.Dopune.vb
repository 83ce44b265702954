' Members of classArtikal that its callers use but neither piece declares.

Partial Public Class classArtikal

    ''' <summary>
    ''' Stores an article picture in the document manager as Artikli\ + Name + the firm's image
    ''' extension (where classLoadImage reads it; DeleteImage removes it), as
    ''' classMojaFirmaImages.SaveImage stores the firm's header.
    ''' </summary>
    Friend Shared Sub SaveImage(ByVal Name As String, ByVal Slika() As Byte)
        Dim cl As New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim status As String = ""
        Try
            status = cl.UploadDocument(gFirmaGUID, "Artikli", Name & GetFirma.ImageExtenzija, "", Slika)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("classArtikal-SaveImage", ex.ToString)
        End Try
        ' A numeric answer is a message number.
        If Not String.IsNullOrWhiteSpace(status) Then ErrorMessage(If(IsNumeric(status), LR(CInt(status), -1), status))
    End Sub

End Class
