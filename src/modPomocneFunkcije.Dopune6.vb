' Module functions that the code of the screens calls and no module declares.

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Previews a screen's grid through its PrintableComponentLink the way the code lists print
    ''' theirs: no header text, and the footer with the copyright, the page numbers and the user
    ''' (with the time when the firm prints dates on its documents).
    ''' </summary>
    Friend Sub PrintajLink(ByVal Link As DevExpress.XtraPrinting.PrintableComponentLink, ByVal Izgled As Object)
        Dim korisnik As String = GetUser.Ime & " " & GetUser.Prezime.Substring(0, 1) & ". "
        If GetFirma.DatumNaDokumentima Then korisnik &= Now
        Dim phf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(Link.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New String() {My.Application.Info.Copyright, "[Page # of Pages #]", korisnik})
        Link.CreateDocument()
        Link.ShowRibbonPreview(Izgled)
    End Sub

    ''' <summary>The client of the payroll service (SolreRel) with the logged-in user.</summary>
    Friend Function SolreRelKlijent() As SolreRel.SolreRelClient
        Dim ws As New SolreRel.SolreRelClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Return ws
    End Function

End Module
