' Module functions that the code of the screens calls and no module declares.

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Previews a screen's grid through its PrintableComponentLink the way the code lists print
    ''' theirs: no header text, and the footer with the copyright, the page numbers and the user
    ''' (with the time when the firm prints dates on its documents).
    ''' </summary>
    Friend Sub PrintajLink(ByVal Link As DevExpress.XtraPrinting.PrintableComponentLink, ByVal Izgled As Object)
        Dim korisnik As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then korisnik &= Now
        Dim phf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(Link.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New String() {My.Application.Info.Copyright, "[Page # of Pages #]", korisnik})
        Link.CreateDocument()
        Link.ShowRibbonPreview(Izgled)
    End Sub

    ''' <summary>
    ''' A service client with the logged-in user and the address of the named service, as every
    ''' caller of the cloud services prepares its client.
    ''' </summary>
    Friend Function Prijavi(Of K As System.ServiceModel.ICommunicationObject)(ByVal ws As K, ByVal Servis As String) As K
        Dim klijent As Object = ws
        klijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        klijent.ClientCredentials.UserName.Password = gAutoLoginPassword
        klijent.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI(Servis))
        Return ws
    End Function

    ''' <summary>
    ''' Runs one call on a service client (Poziv returns the service's message) and closes the client;
    ''' True when the call went through without a message, otherwise the message, or the failure
    ''' under Opis, is shown.
    ''' </summary>
    Friend Function Pozovi(Of K As System.ServiceModel.ICommunicationObject)(ByVal ws As K, ByVal Poziv As Func(Of K, String), ByVal Opis As String) As Boolean
        Dim poruka As String
        Try
            SetHourGlass(True)
            poruka = Poziv(ws)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage(Opis, ex.ToString)
            Return False
        Finally
            SetHourGlass(False)
        End Try
        If Not String.IsNullOrWhiteSpace(poruka) Then
            WarningMessage(poruka)
            Return False
        End If
        Return True
    End Function

End Module
