' Wraps the goods-document operations of several remote services behind Shared members. Each
' member builds a fresh client through a factory function, with the user name and password from
' the auto-login globals and the endpoint from Get_BL_Service_URI by service name. It calls one
' operation with gFirmaGUID first, closes the client on success and aborts it when the call
' throws. Results come back as the service's text, a DataTable or a DataSet; on an exception most
' members report it through GlobalServiceMessage and return the exception's message or an empty
' result, while some only return the message. Byte payloads become tables through
' TablicaIzBajtova, and Poruka shows a non-empty service message as a warning before passing it
' on. The instance members, built with the calling form, make their call on whatever thread runs
' them and then hand the result to a named callback of that form, marshalled to the form's thread.
Imports System.IO

''' <summary>
''' The service jobs of the goods documents (rounding of retail prices, customs declaration exports,
''' FEFO expiry checks, invoices, calculations, transfers and their splits, work orders, norms,
''' auxiliary documents, tenders, periodic inventories, collective orders): each Shared member
''' calls its operation on CloudRM, CloudRM5, CloudRM6, the CloudRMServisi services or
''' CloudServisiVozila and hands back what the operation answers. An instance (form, kind, form name) runs the grid loads
''' on a background thread and gives the table to the form's callback on the form's thread.
''' </summary>
Public Class classServisiRM

    ''' <summary>
    ''' The form that receives the results of the instance members; when it is Nothing or already
    ''' disposed, the result of a load is dropped without telling anyone.
    ''' </summary>
    Private _clientApp As Windows.Forms.Form
    Private _vrsta As String
    Private _imeForme As String

    ''' <summary>
    ''' Only the instance members (the tender grid, the sales query, the stock check and the
    ''' purchase grids) need an object; every Shared member can be called without one.
    ''' </summary>
    Sub New(ByVal ClientApp As Windows.Forms.Form, ByVal Vrsta As String, ByVal ImeForme As String)
        _clientApp = ClientApp
        _vrsta = Vrsta
        _imeForme = ImeForme
    End Sub

#Region " Klijenti "

    ''' <summary>
    ''' Builds a new client for each call; the caller uses it for one operation and then closes or
    ''' aborts it, so a client is never reused after Close.
    ''' </summary>
    Private Shared Function RM() As CloudRM.CloudRMClient
        Dim client As New CloudRM.CloudRMClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The configured binding is kept and only the address is replaced at run time; the address
        ' has to be set here, before the first operation, because the channel is created when the
        ' client is first used.
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Return client
    End Function

    ''' <summary>
    ''' Same construction as RM for the CloudRM6 endpoint; only the periodic inventory grid loads
    ''' use it.
    ''' </summary>
    Private Shared Function RM6() As CloudRM6.CloudRM6Client
        Dim client As New CloudRM6.CloudRM6Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM6"))
        Return client
    End Function

    ''' <summary>
    ''' Same construction for CloudRMServisi, the endpoint most members here call.
    ''' </summary>
    Private Shared Function Servisi() As CloudRMServisi.CloudRMServisiClient
        Dim client As New CloudRMServisi.CloudRMServisiClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Return client
    End Function

    ''' <summary>
    ''' Same construction for CloudRMServisi2, used by the FEFO check, the supplier order wizard,
    ''' the stock check, the scrap documents and the invoice price check.
    ''' </summary>
    Private Shared Function Servisi2() As CloudRMServisi2.CloudRMServisi2Client
        Dim client As New CloudRMServisi2.CloudRMServisi2Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Return client
    End Function

    ''' <summary>
    ''' Same construction for CloudRMServisi3, used by the FEFO3 calls, the invoice line joins, the
    ''' auxiliary documents and the scanner imports.
    ''' </summary>
    Private Shared Function Servisi3() As CloudRMServisi3.CloudRMServisi3Client
        Dim client As New CloudRMServisi3.CloudRMServisi3Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Return client
    End Function

    ''' <summary>
    ''' Same construction for CloudRMServisi4, used by the FEFO union calls, the wastage and stock
    ''' queries, the invoice wizard and the collective orders.
    ''' </summary>
    Private Shared Function Servisi4() As CloudRMServisi4.CloudRMServisi4Client
        Dim client As New CloudRMServisi4.CloudRMServisi4Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Return client
    End Function

    ''' <summary>
    ''' The first table of a data set the service sends as bytes: zipped, or as the data set's XML.
    ''' </summary>
    Private Shared Function TablicaIzBajtova(ByVal Bajtovi As Byte(), ByVal isZip As Boolean) As DataTable
        ' Nothing or a zero-length payload gives an empty table, so callers can bind the result
        ' without a null check; a data set without tables does the same further down.
        If Bajtovi Is Nothing OrElse Bajtovi.Length = 0 Then Return New DataTable
        Dim ds As DataSet
        If isZip Then
            ' Decompression is left to UnZip_MS_HDD, which gets the whole payload as one stream
            ' and returns the data set.
            ds = UnZip_MS_HDD(New MemoryStream(Bajtovi))
        Else
            ds = New DataSet
            ' ReadSchema takes the column types from the schema written inline with the data, so
            ' numbers and dates arrive typed when the payload carries that schema.
            ds.ReadXml(New MemoryStream(Bajtovi), XmlReadMode.ReadSchema)
        End If
        If ds.Tables.Count = 0 Then Return New DataTable
        ' Only the first table is handed back; any further tables of the data set are dropped.
        Return ds.Tables(0)
    End Function

    ''' <summary>The operation's message, shown when it is not empty.</summary>
    Private Shared Function Poruka(ByVal sMessage As String) As String
        ' A Nothing or empty message shows nothing; the text is returned unchanged, so a caller
        ' can show and pass on an answer in one expression, as Fakture_SpojiSrodneStavke does. A
        ' caller that shows the returned text again shows it twice.
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Return sMessage
    End Function

#End Region

#Region " Cijene "

    ''' <summary>
    ''' A retail price rounded as the firm rounds prices: to the given number of decimals, a half
    ''' away from zero (FMDec). The article's code is passed by every caller; no rule of the firm
    ''' or of an article that would change the rounding for one code is kept anywhere, so the code
    ''' does not change the result.
    ''' </summary>
    Friend Shared Function Zaokruzi(ByVal Cijena As Object, ByVal Decimala As Integer, ByVal Sifra As Object) As Decimal
        ' With Decimala 2, a price of 12.345 comes back as 12.35 and -12.345 as -12.35 under the
        ' half-away-from-zero rule described above.
        Return FMDec(Cijena, Decimala)
    End Function

#End Region

#Region " Deklaracije "

    ''' <summary>
    ''' Kalkulacije and prijenosnice (whose receiving document the callers pass) are counted as
    ''' goods in, every other document as goods out.
    ''' </summary>
    Private Shared Function BrojimUlaz(ByVal VD As VrsteDokumenata) As Byte
        ' The returned byte goes to the declaration export as its direction:
        ' MaloprodajneKalkulacije gives 1, while an invoice or any kind not listed falls to Case
        ' Else and gives 0.
        Select Case VD
            Case VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.MaloprodajneKalkulacije, VrsteDokumenata.ProizvodneKalkulacije,
                 VrsteDokumenata.VeleprodajnePrijenosnice, VrsteDokumenata.MaloprodajnePrijenosnice, VrsteDokumenata.ProizvodnePrijenosnice
                Return 1
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>Saves the file the service made where the user chooses.</summary>
    Private Shared Sub SnimiFajl(ByVal Bajtovi As Byte(), ByVal Ime As String, ByVal Ekstenzija As String)
        ' A missing or empty payload shows no dialog and saves nothing, and the user is not told
        ' that nothing was made.
        If Bajtovi Is Nothing OrElse Bajtovi.Length = 0 Then Exit Sub
        Using sfd As New SaveFileDialog
            ' For Ime "Deklaracija42" and Ekstenzija "xml", the dialog offers "Deklaracija42.xml"
            ' with the filter "XML (*.xml)|*.xml".
            sfd.FileName = Ime & "." & Ekstenzija
            sfd.Filter = Ekstenzija.ToUpper & " (*." & Ekstenzija & ")|*." & Ekstenzija
            ' If the user cancels the dialog, the bytes the service made are discarded.
            If sfd.ShowDialog = DialogResult.OK Then
                ' A write error is not caught here; it reaches the caller's Try, which reports it
                ' like a failed service call.
                File.WriteAllBytes(sfd.FileName, Bajtovi)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The customs declaration (XML) of a document; Kolicinski makes the quantity declaration.
    ''' </summary>
    Friend Shared Sub Servis_ExportDeklaracija(ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal VD As VrsteDokumenata, ByVal TKM As Object)
        ' The export needs the service, so in off-line mode the user is told the option is
        ' unavailable and no client is built.
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        ' The wait cursor covers only the service call; it is turned off before the save dialog
        ' opens, and the later SetHourGlass(False) covers the exception path and repeats
        ' harmlessly after success.
        SetHourGlass(True)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' BrojimUlaz turns the document kind into the direction byte, gZ is passed through
            ' unchanged, and TKM goes through NullToPrazno before it is sent as text.
            Dim bajtovi As Byte() = client.Servisi_ExportDeklaracija(gFirmaGUID, ZagID, Kolicinski, BrojimUlaz(VD), gZ, NullToPrazno(TKM))
            ' The client is closed before the save dialog, so no connection stays open while the
            ' user chooses a file.
            client.Close()
            SetHourGlass(False)
            SnimiFajl(bajtovi, "Deklaracija" & ZagID, "xml")
        Catch ex As Exception
            ' Abort, not Close: after a failed call the channel may be faulted, and Close on a
            ' faulted channel throws, while Abort tears it down without throwing.
            client.Abort()
            GlobalServiceMessage("classServisiRM-Servis_ExportDeklaracija", ex.ToString)
        End Try
        SetHourGlass(False)
    End Sub

    ''' <summary>The same declaration as CSV; SamoNoveCijene leaves out lines whose price is unchanged.</summary>
    Friend Shared Sub Servis_ExportDeklaracijaCSV(ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal VD As VrsteDokumenata, ByVal TKM As Object, ByVal SamoNoveCijene As Boolean)
        ' Same flow as the XML export; only the operation, the extra SamoNoveCijene flag and the
        ' csv extension differ.
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        SetHourGlass(True)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim bajtovi As Byte() = client.Servisi_ExportDeklaracijaCSV(gFirmaGUID, ZagID, Kolicinski, BrojimUlaz(VD), gZ, NullToPrazno(TKM), SamoNoveCijene)
            client.Close()
            SetHourGlass(False)
            SnimiFajl(bajtovi, "Deklaracija" & ZagID, "csv")
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Servis_ExportDeklaracijaCSV", ex.ToString)
        End Try
        SetHourGlass(False)
    End Sub

#End Region

#Region " FEFO "

    ''' <summary>
    ''' The check that every line of a calculation or transfer has its auxiliary records (expiry
    ''' dates, serial numbers): the service's answer, empty when all is entered.
    ''' </summary>
    Friend Shared Function FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(ByVal ZagID As Integer, ByVal OtacZagID As Integer, ByVal VD As VrsteDokumenata) As String
        ' The document kind goes to this operation as a Short, while the invoice join operations
        ' take it as an Integer.
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            ' The answer is stored in the function's return variable rather than returned, so
            ' client.Close() still runs; if Close itself throws, the Catch replaces the answer
            ' with the exception's message.
            FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI = client.FEFO4_ProvjeraUnesenePomocneEvidencije(gFirmaGUID, ZagID, OtacZagID, CShort(VD))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI", ex.ToString)
            ' A failed call returns non-empty text as well as reporting it, so a caller that
            ' treats an empty answer as "all entered" treats a failed call as an unfinished check.
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Same pattern on CloudRMServisi4: the service's answer for invoice ZagID, or the exception's
    ''' message after a failed call has been reported.
    ''' </summary>
    Friend Shared Function Fakture_FEFOUnion(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            Fakture_FEFOUnion = client.FEFOUnion(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_FEFOUnion", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Differs from Fakture_FEFOUnion only in the operation it calls.
    ''' </summary>
    Friend Shared Function Fakture_FEFOUnion_Parcijalno(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            Fakture_FEFOUnion_Parcijalno = client.FEFOUnion_Parcijalno(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_FEFOUnion_Parcijalno", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Differs from Fakture_FEFOUnion only in the operation it calls.
    ''' </summary>
    Friend Shared Function Fakture_FEFOUnion_Prijenosnice(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            Fakture_FEFOUnion_Prijenosnice = client.FEFOUnion_Prijenosnice(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_FEFOUnion_Prijenosnice", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Differs from Fakture_FEFOUnion only in the operation it calls.
    ''' </summary>
    Friend Shared Function Fakture_FEFOUnion_Prijenosnice_Parcijalno(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            Fakture_FEFOUnion_Prijenosnice_Parcijalno = client.FEFOUnion_Prijenosnice_Parcijalno(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_FEFOUnion_Prijenosnice_Parcijalno", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Same return rule as the union calls: the service's answer, or the exception's message after
    ''' the failed call has been reported.
    ''' </summary>
    Friend Shared Function Fakture_DodavanjeRokovaFEFO(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            Fakture_DodavanjeRokovaFEFO = client.DodavanjeRokova_FaktureFEFOMetoda(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_DodavanjeRokovaFEFO", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The CloudRMServisi3 counterpart for invoices, taking only the header id.
    ''' </summary>
    Friend Shared Function Fakture_FEFO3(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Fakture_FEFO3 = client.FEFO3_Fakture(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_FEFO3", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The transfer variant also sends OtacID, the transfer's receiving document, next to its own
    ''' header.
    ''' </summary>
    Friend Shared Function Prijenosnice_FEFO3(ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Prijenosnice_FEFO3 = client.FEFO3_Prijenosnice(gFirmaGUID, ZagID, OtacID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Prijenosnice_FEFO3", ex.ToString)
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Fakture "

    ''' <summary>
    ''' Calls CloudRM; the answer, or the exception's message after the failed call has been
    ''' reported.
    ''' </summary>
    Friend Shared Function AzurirajDodatniTekst(ByVal ZagID As Integer) As String
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            AzurirajDodatniTekst = client.AzurirajDodatniTekst(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-AzurirajDodatniTekst", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>Refreshes the purchase prices of an invoice's lines; empty when done, else the message.</summary>
    Friend Shared Function OsvjeziNCizCjenovnika(ByVal ZagID As Integer) As String
        ' gZ goes with the invoice id, so the prices are refreshed under the application's current
        ' setting.
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            OsvjeziNCizCjenovnika = client.OsvjeziNCnaFakturi(gFirmaGUID, ZagID, gZ)
            client.Close()
        Catch ex As Exception
            client.Abort()
            ' Unlike most members, a failed call is not reported here; the message is only
            ' returned, so the caller has to show it.
            Return ex.Message
        End Try
    End Function

    ''' <summary>Puts another partner (and, PromjeniPrimaoca, receiver) on the listed invoices; the answer.</summary>
    Friend Shared Function PromjeniPartneraNaFakturama(ByVal NoviPartner As String, ByVal NizID As String, ByVal PromjeniPrimaoca As Boolean) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The service takes the list of ids before the new partner, the reverse of this
            ' method's parameter order.
            PromjeniPartneraNaFakturama = client.PromjenaPartneraNaDokumentu(gFirmaGUID, NizID, NoviPartner, PromjeniPrimaoca)
            client.Close()
        Catch ex As Exception
            client.Abort()
            ' A failed call is only returned as its message, not reported.
            Return ex.Message
        End Try
    End Function

    ''' <summary>Joins the invoice's lines of the same article and price; the answer is shown.</summary>
    Friend Shared Function Fakture_SpojiSrodneStavke(ByVal FazID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' Poruka shows the service's answer before Close, and the same text is returned; a
            ' failed call is reported and its message returned but not shown as a warning.
            Fakture_SpojiSrodneStavke = Poruka(client.Fakture_SpojiSrodneStavke(gFirmaGUID, FazID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_SpojiSrodneStavke", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Same flow as Fakture_SpojiSrodneStavke with a different operation; the answer is shown and
    ''' returned.
    ''' </summary>
    Friend Shared Function Fakture_SpojiIsteSifre(ByVal FazID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Fakture_SpojiIsteSifre = Poruka(client.Fakture_SpojiIsteSifre(gFirmaGUID, FazID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_SpojiIsteSifre", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>Joins the listed lines (comma-separated ids) into the focused one.</summary>
    Friend Shared Function Fakture_SpojiUFokusiranuStavku(ByVal FokusiranaStaID As Integer, ByVal NizStavki As String, ByVal FazID As Integer, ByVal VD As VrsteDokumenata) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The service takes the invoice id before the focused line's id, and the document kind
            ' as an Integer; NizStavki goes as text, for example "12,15,20".
            Fakture_SpojiUFokusiranuStavku = Poruka(client.Fakture_SpojiUFokusiranuStavku(gFirmaGUID, FazID, FokusiranaStaID, NizStavki, CInt(VD)))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_SpojiUFokusiranuStavku", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Takes the same arguments as Fakture_SpojiUFokusiranuStavku and differs only in the operation
    ''' called; the answer is shown and returned.
    ''' </summary>
    Friend Shared Function Fakture_SpojiSelektirane(ByVal FokusiranaStaID As Integer, ByVal NizStavki As String, ByVal FazID As Integer, ByVal VD As VrsteDokumenata) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Fakture_SpojiSelektirane = Poruka(client.Fakture_SpojiSelektirane(gFirmaGUID, FazID, FokusiranaStaID, NizStavki, CInt(VD)))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_SpojiSelektirane", ex.ToString)
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Pomocni dokumenti "

    ''' <summary>Makes the auxiliary document of a goods document; the service's answer.</summary>
    Friend Shared Function KreirajPomDok(ByVal ZagID As Integer, ByVal VD As Short) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' gLanguage goes with the request, so the service answers in the user's language; VD
            ' is already a Short and is passed unchanged.
            KreirajPomDok = client.KreirajPomDok(gFirmaGUID, ZagID, VD, gLanguage)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-KreirajPomDok", ex.ToString)
            Return ex.Message
        End Try
    End Function

    Friend Shared Function KreirajPomDokNorm(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The norm variant takes only the header and the language.
            KreirajPomDokNorm = client.KreirajPomDokNorm(gFirmaGUID, ZagID, gLanguage)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-KreirajPomDokNorm", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>The next number of an auxiliary document in the current year.</summary>
    Friend Shared Function PomDok_NoviBroj() As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The year comes from this computer's clock and is sent as a Short.
            PomDok_NoviBroj = client.PomDok_DajNoviBroj(gFirmaGUID, CShort(Year(Now)))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PomDok_NoviBroj", ex.ToString)
            ' On a failed call this returns an empty string rather than the message, so an empty
            ' number means the call failed and has already been reported.
            Return String.Empty
        End Try
    End Function

    ''' <summary>The lines of an auxiliary document, the realised ones included.</summary>
    Friend Shared Function PopulateStaPomocniDokumenti(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim sMessage As String = String.Empty
            Dim isZip As Boolean = False
            ' sMessage and isZip are filled by the service through the call; the fixed 1 is passed
            ' by this member every time.
            Dim bajtovi As Byte() = client.PomDok_PopulateGridSta(gFirmaGUID, ZagID, 1, sMessage, isZip)
            client.Close()
            ' The message is shown before the bytes are turned into a table, and the table is
            ' returned even when a message came back.
            Poruka(sMessage)
            ' A missing payload becomes an empty table here, not Nothing.
            Return TablicaIzBajtova(bajtovi, isZip)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PopulateStaPomocniDokumenti", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function PomDok_DeleteZag(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The service's answer, or the exception's message after the failed call has been
            ' reported.
            PomDok_DeleteZag = client.PomDok_DeleteZag(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PomDok_DeleteZag", ex.ToString)
            Return ex.Message
        End Try
    End Function

    Friend Shared Function PomDok_DeleteSta(ByVal StaID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' Deletes one line; same return rule as the header delete.
            PomDok_DeleteSta = client.PomDok_DeleteSta(gFirmaGUID, StaID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PomDok_DeleteSta", ex.ToString)
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Liste i nalozi "

    ''' <summary>The partners of one account type (152 customers, 153 suppliers) for the goods queries.</summary>
    Friend Shared Function ListaPartneraPoTipu(ByVal Tip As String) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' A Nothing from the service is passed on as it is; only a failed call yields an empty
            ' table.
            ListaPartneraPoTipu = client.RM_Lista_Partnera(gFirmaGUID, Tip, sOdgovor)
            client.Close()
            ' The service's message is shown after Close, and the table is still returned.
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-ListaPartneraPoTipu", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>All receivers (units) of the goods documents.</summary>
    Friend Shared Function ListaPrimalaca() As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' An empty filter is sent, so every receiver comes back.
            ListaPrimalaca = client.RM_Lista_Primalaca(gFirmaGUID, String.Empty, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-ListaPrimalaca", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The goods journals of a period (yyyyMM), by journal type.</summary>
    Friend Shared Function PopulateGridNaloga(ByVal Period As String) As DataSet
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sMessage As String = String.Empty
            ' The whole data set is returned, and the message is shown after Close.
            PopulateGridNaloga = client.PopulateGridNaloga_RobnoVN(gFirmaGUID, Period, sMessage)
            client.Close()
            Poruka(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PopulateGridNaloga", ex.ToString)
            Return New DataSet
        End Try
    End Function

    ''' <summary>The journals of one journal type in the period.</summary>
    Friend Shared Function PopulateGridNaloga_ZaVN(ByVal VN As String, ByVal Period As String) As DataSet
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' This operation has no message argument, so only a failed call is reported.
            PopulateGridNaloga_ZaVN = client.PopulateGridNaloga_Nalozi(gFirmaGUID, VN, Period)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PopulateGridNaloga_ZaVN", ex.ToString)
            Return New DataSet
        End Try
    End Function

    ''' <summary>The purchases of an article.</summary>
    Friend Shared Function ArtikalInfoNabavka(ByVal Sifra As String) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' Same operation as the instance member PopulateGridNabavke, but run on the caller's
            ' thread, with the message shown here instead of passed to a callback.
            ArtikalInfoNabavka = client.ArtikalInfoNabavka(gFirmaGUID, Sifra, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-ArtikalInfoNabavka", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The document kinds of the wastage (kalo) query.</summary>
    Friend Shared Function Kalo_VD() As DataTable
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' The operation answers with a data set; only its first table is used.
            Dim ds As DataSet = client.Kalo_VD(gFirmaGUID)
            client.Close()
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
            Return ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Kalo_VD", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The stock of every article of a warehouse on a day (Knjizeno: 1 posted only).</summary>
    Friend Shared Function StanjeArtikalaSvihNaSkladistu(ByVal Skladiste As Short, ByVal NaDan As Date, ByVal Knjizeno As Object) As DataTable
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' Knjizeno is converted to text before it is sent; an Integer 1 goes as "1".
            Dim ds As DataSet = client.StanjeArtikalaSvihNaSkladistu(gFirmaGUID, Skladiste, NaDan, CStr(Knjizeno))
            client.Close()
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
            Return ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-StanjeArtikalaSvihNaSkladistu", ex.ToString)
            Return New DataTable
        End Try
    End Function

#End Region

#Region " Prijenosnice "

    ''' <summary>
    ''' Splits a transfer by its receiving document; Koeficijent 0 splits by the stock, any other
    ''' by that share. Poruka is left empty on success and holds the service's answer otherwise.
    ''' </summary>
    Friend Shared Sub Prijenosnice_Rascjep(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Koeficijent As Decimal, ByRef Poruka As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            ' The integer output of the operation is not read; Poruka gets the service's text
            ' through NullToPrazno, so a Nothing answer becomes the empty success value.
            Poruka = NullToPrazno(client.Rascjep_PoPrijenosnici(gFirmaGUID, ZagID, OtacID, Koeficijent, odgovor))
            client.Close()
        Catch ex As Exception
            client.Abort()
            ' A failed call is not reported; its message goes into Poruka, so the caller sees a
            ' non-empty Poruka for both a refusal and an exception.
            Poruka = ex.Message
        End Try
    End Sub

    ''' <summary>Spreads the dependent costs over a transfer's receiving document.</summary>
    Friend Shared Function PRI_RasporedZavisnihTroskova(ByVal OtacZagID As Integer, ByVal Vrsta As Short) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The service's answer, or the exception's message after the failed call has been
            ' reported.
            PRI_RasporedZavisnihTroskova = client.PRI_RasporedZavisnihTroskova(gFirmaGUID, OtacZagID, Vrsta)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PRI_RasporedZavisnihTroskova", ex.ToString)
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Tenderi "

    Friend Shared Function Tenderi_PopulateGridSta(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' The message is shown after Close, and the table is returned as the service sent it.
            Tenderi_PopulateGridSta = client.Tenderi_PopulateGridSta(gFirmaGUID, ZagID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Tenderi_PopulateGridSta", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function Tenderi_LoadZag(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' Same flow for a tender's header.
            Tenderi_LoadZag = client.Tenderi_LoadZag(gFirmaGUID, ZagID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Tenderi_LoadZag", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function Tenderi_LoadSta(ByVal StaID As Integer) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' Same flow for one tender line.
            Tenderi_LoadSta = client.Tenderi_LoadSta(gFirmaGUID, StaID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Tenderi_LoadSta", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>Deletes a tender; ImaDDC tells the service that documents are archived with it.</summary>
    Friend Shared Function Tenderi_DeleteZag(ByVal ZagID As Integer, ByVal ImaDDC As Boolean) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The answer is shown by Poruka and returned.
            Tenderi_DeleteZag = Poruka(client.Tenderi_DeleteZag(gFirmaGUID, ZagID, ImaDDC))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Tenderi_DeleteZag", ex.ToString)
            Return ex.Message
        End Try
    End Function

    Friend Shared Function Tenderi_DeleteSta(ByVal StaID As Integer) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' Same flow for one tender line.
            Tenderi_DeleteSta = Poruka(client.Tenderi_DeleteSta(gFirmaGUID, StaID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Tenderi_DeleteSta", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The tenders of a year for the partner kind (Tip), all accounts and months, handed to the
    ''' form's PopulateGridZagPrekoKlaseCallBack(table, message).
    ''' </summary>
    Friend Sub Tenderi_PopulateGridZag(ByVal Godina As Short, ByVal Tip As Short)
        ' dt starts as an empty table, so the callback gets a table even after a failed call.
        Dim dt As New DataTable
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The user id goes as text here, while other members convert it to a Guid; a failed
            ' call only fills sOdgovor and is not reported.
            dt = client.Tenderi_PopulateGridZag(gFirmaGUID, Godina, String.Empty, 0, 0, Tip, GetUser.UserID.ToString, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        ' The callback runs after both success and failure; a non-empty message tells the form the
        ' load did not go through cleanly.
        Javi("PopulateGridZagPrekoKlaseCallBack", dt, sOdgovor)
    End Sub

#End Region

#Region " Inventure periodicne "

    Friend Shared Function InventurePeriodicnePOpulateCboGodina() As DataTable
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            ' The language is sent, so the service can word the year list for the user; the first
            ' table is returned.
            Dim ds As DataSet = client.PopulateCBOGodinaInvPeriodicne(gFirmaGUID, gLanguage)
            client.Close()
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
            Return ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-InventurePeriodicnePOpulateCboGodina", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function InventurePeriodicnePopulateGridZag(ByVal Godina As Short, ByVal Skladiste As Short) As DataTable
        Dim client As CloudRM6.CloudRM6Client = RM6()
        Try
            Dim bajtovi As Byte() = Nothing
            Dim isZip As Boolean = False
            ' Here the message is the operation's return value, and the bytes and zip flag come
            ' back through the arguments, the reverse of the auxiliary document load.
            Dim sMessage As String = client.PopulateGridInvPeriodicneZag(gFirmaGUID, Godina, Skladiste, bajtovi, isZip)
            client.Close()
            Poruka(sMessage)
            ' Nothing or empty bytes give an empty table.
            Return TablicaIzBajtova(bajtovi, isZip)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-InventurePeriodicnePopulateGridZag", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function InventurePeriodicnePopulateGridSta(ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short) As DataTable
        Dim client As CloudRM6.CloudRM6Client = RM6()
        Try
            Dim bajtovi As Byte() = Nothing
            Dim isZip As Boolean = False
            ' Same flow for the lines of one inventory, found by document number, date and
            ' warehouse.
            Dim sMessage As String = client.PopulateGridInvPeriodicneSta(gFirmaGUID, Dok, DatDok, Skladiste, bajtovi, isZip)
            client.Close()
            Poruka(sMessage)
            Return TablicaIzBajtova(bajtovi, isZip)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-InventurePeriodicnePopulateGridSta", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function InventurePeriodicneSnimiSve(ByVal DS As DataSet) As String
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            ' The whole data set goes to the service in one call; a failed call only returns its
            ' message.
            InventurePeriodicneSnimiSve = client.InventuraPeriodicna_SnimiSve(gFirmaGUID, DS)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    Friend Shared Function InventurePeriodicneBrisiZag(ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short) As String
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            ' The header is found by document number, date and warehouse, not by an id.
            InventurePeriodicneBrisiZag = client.InventuraPeriodicna_BrisiZag(gFirmaGUID, Dok, DatDok, Skladiste)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    Friend Shared Function InventurePeriodicneBrisiSta(ByVal StaID As Integer) As String
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            ' Deletes one line by its id; a failed call only returns its message.
            InventurePeriodicneBrisiSta = client.InventuraPeriodicna_BrisiSta(gFirmaGUID, StaID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Upiti i zakljucivanje "
    ''' <summary>
    ''' The sales of articles between two dates for the article query. JeZbirno sums over the
    ''' warehouses. Without the right to see customers the customer filter is not sent. The other
    ''' filters of the service stay at what the other callers pass: all kinds of document, only
    ''' valid pro-formas, any posting status.
    ''' </summary>
    Friend Shared Function ArtikalInfo_Datumi(ByVal Sifra As String, ByVal Kataloski As String, ByVal Naziv As String, ByVal Grupa As String,
                                              ByVal JeZbirno As Boolean, ByVal Zamjenski As String, ByVal Kupac As Object, ByVal Proizvodjac As Object,
                                              ByVal Brend As String, ByVal PravoKupci As Boolean, ByVal OdDat As Date, ByVal DoDat As Date) As DataTable
        ' dt stays Nothing when the call fails, so the caller gets Nothing after a reported
        ' failure.
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The user id is converted to a Guid inside the Try, so a value that does not convert
            ' is reported like a failed call.
            dt = client.ArtikalInfo_Datumi(gFirmaGUID, Sifra, Kataloski, Naziv, Grupa, JeZbirno, New Guid(GetUser.UserID), 0, True,
                                           If(PravoKupci, NullToPrazno(Kupac), String.Empty), 0, Zamjenski, NullToPrazno(Proizvodjac), Brend, OdDat, DoDat, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-ArtikalInfo_Datumi", ex.ToString)
        End Try
        ' A message from the service is shown as an error, not as a warning; text that is only
        ' white space is ignored, unlike Poruka, which shows any non-empty text.
        If Not String.IsNullOrWhiteSpace(sOdgovor) Then ErrorMessage(sOdgovor)
        Return dt
    End Function

    ''' <summary>
    ''' The sales of the articles of a document (PLUovi, the codes the document passed) for the
    ''' article query. JeZbirno sums over the warehouses; the service takes no customer filter, so
    ''' PravoKupci changes nothing here.
    ''' </summary>
    Friend Shared Function ArtikalInfo_ZaDokument(ByVal PLUovi As String, ByVal JeZbirno As Boolean, ByVal PravoKupci As Boolean) As DataTable
        ' Same pattern as ArtikalInfo_Datumi: Nothing after a failed call, and a non-blank service
        ' message is shown as an error.
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            dt = client.ArtikalInfoPoDokumentu(gFirmaGUID, PLUovi, JeZbirno, New Guid(GetUser.UserID), sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-ArtikalInfo_ZaDokument", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(sOdgovor) Then ErrorMessage(sOdgovor)
        Return dt
    End Function

    ''' <summary>
    ''' The production orders that can go onto a transfer into the warehouse Sklad on the day, for
    ''' the order split dialog; the first table of the service's answer.
    ''' </summary>
    Friend Shared Function PopulateGridRN_zaPrijenosnicu(ByVal Sklad As Integer, ByVal NaDan As Date) As DataTable
        ' Nothing remains when the call fails.
        Dim ds As DataSet = Nothing
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ds = client.PopulateGridRadnihnalogaZaPrijenosnicu(gFirmaGUID, CShort(Sklad), NaDan)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PopulateGridRN_zaPrijenosnicu", ex.ToString)
        End Try
        ' Nothing, not an empty table, comes back when the call fails or the data set has no
        ' tables, so callers must check before binding.
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
        Return ds.Tables(0)
    End Function

    ''' <summary>Refreshes the purchase prices of the material lines of a production order (all the lines in dt).</summary>
    Friend Shared Sub RadniNalozi_OsvjeziNC_SveStavke(ByVal dt As DataTable)
        ' Zero ids with SamoStavka 0 ask the service to refresh every line of the table.
        OsvjeziNCMaterijala(0, 0, dt, 0)
    End Sub

    ''' <summary>Refreshes the purchase price of one material line (StaID, of the order line OtacID).</summary>
    Friend Shared Sub RadniNalozi_OsvjeziNC_Stavka(ByVal StaID As Integer, ByVal OtacID As Integer, ByVal dt As DataTable)
        ' SamoStavka 1 limits the refresh to the line StaID of the order line OtacID.
        OsvjeziNCMaterijala(StaID, OtacID, dt, 1)
    End Sub

    ''' <summary>
    ''' Shared worker of the two refresh members; the table goes to the service, which answers with
    ''' a response object.
    ''' </summary>
    Private Shared Sub OsvjeziNCMaterijala(ByVal StaID As Integer, ByVal OtacID As Integer, ByVal dt As DataTable, ByVal SamoStavka As Byte)
        ' This member builds its CloudRM7 client inline, with the same credentials and address
        ' rule as the factories.
        Dim client As New CloudRM7.CloudRM7Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM7"))
        Dim odgovor As CloudRM7.RobnoSnimiResponse = Nothing
        Try
            ' The operation takes a single request object that wraps all its parameters, and
            ' answers with RobnoSnimiResponse.
            odgovor = client.RadniNalozi_OsvjeziNCMaterijala(New CloudRM7.RNRequest(gFirmaGUID, StaID, OtacID, dt, SamoStavka))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-RadniNalozi_OsvjeziNCMaterijala", ex.ToString)
        End Try
        ' A failed call leaves odgovor Nothing and is reported once by GlobalServiceMessage; only
        ' a received response with a non-blank sOdgovor is shown as an error.
        If odgovor IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(odgovor.sOdgovor) Then ErrorMessage(odgovor.sOdgovor)
    End Sub

    ''' <summary>Closes a service work order on the service; Knjizeno is the status it gets (1 closed).</summary>
    Friend Shared Sub RadniNaloziServisiranja_Zakljuci(ByVal ZagID As Integer, ByVal Knjizeno As Integer)
        ' The CloudRM5 client is built inline here, with the same credentials and address rule as
        ' RM5.
        Dim client As New CloudRM5.CloudRM5Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            ' The caller gets nothing back; a failed call is only reported.
            client.RadniNaloziServisiranja_Zakljuci(gFirmaGUID, ZagID, Knjizeno)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-RadniNaloziServisiranja_Zakljuci", ex.ToString)
        End Try
    End Sub
#End Region

#Region " Mobilni citaci "
    ' Lines read by a handheld scanner, written into a document on the service. The answer is the
    ' service's text (empty when all went in); a fault comes back as its message.

    ''' <summary>Scanner lines into a calculation; the callers give no date, so today is sent.</summary>
    Friend Shared Function MobilniCitaci_Kalkulacija(ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal VS As Short,
                                                     ByVal DTStavke As DataTable, ByVal NoviDok As Boolean) As String
        ' The integer output of the operation is not read.
        Dim odgovor As Integer = 0
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' Today's date is sent; the three zeros fill the positions where the transfer import
            ' puts OtacID, Skladiste2 and VS2.
            MobilniCitaci_Kalkulacija = client.Kalkulacije_MobilniCitaci(gFirmaGUID, ZagID, Skladiste, Today, VS, DTStavke, NoviDok, 0, 0, 0, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            ' A failed call is not reported; its message is returned in place of the service's
            ' text.
            MobilniCitaci_Kalkulacija = ex.Message
        End Try
    End Function

    ''' <summary>Scanner lines into an inventory on its date.</summary>
    Friend Shared Function MobilniCitaci_Inventura(ByVal ZagID As Integer, ByVal Datum As Date, ByVal Skladiste As Integer, ByVal VS As Short,
                                                   ByVal DTStavke As DataTable, ByVal NoviDok As Boolean) As String
        Dim odgovor As Integer = 0
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The inventory import sends the caller's date, and its trailing zeros fill the same
            ' transfer-only positions.
            MobilniCitaci_Inventura = client.Inventure_MobilniCitaci(gFirmaGUID, ZagID, Skladiste, Datum, VS, DTStavke, NoviDok, 0, 0, 0, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            MobilniCitaci_Inventura = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Scanner lines into a transfer: ZagID and OtacID are its two headers, Skladiste/VS the source
    ''' and Skladiste2/VS2 the destination warehouse; the callers give no date, so today is sent.
    ''' </summary>
    Friend Shared Function MobilniCitaci_Prijenosnica(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Skladiste As Integer, ByVal VS As Short,
                                                      ByVal Skladiste2 As Integer, ByVal VS2 As Short, ByVal DTStavke As DataTable, ByVal NoviDok As Boolean) As String
        Dim odgovor As Integer = 0
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' OtacID, Skladiste2 and VS2 fill the three positions where the calculation and
            ' inventory imports send zeros.
            MobilniCitaci_Prijenosnica = client.Prijenosnice_MobilniCitaci(gFirmaGUID, ZagID, Skladiste, Today, VS, DTStavke, NoviDok, OtacID, Skladiste2, VS2, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            MobilniCitaci_Prijenosnica = ex.Message
        End Try
    End Function
#End Region

#Region " Wizardi "
    ''' <summary>
    ''' The articles offered for a supplier order: supplier, warehouse, lists (CSV) of producers,
    ''' importers, groups, makes and brands, on the day. The service sends the DataSet as bytes,
    ''' zipped when isZip says so; an empty DataSet on a fault.
    ''' </summary>
    Friend Shared Function NarudzbeDobav_Wizard(ByVal Dobavljac As String, ByVal Proizvodjaci As String, ByVal Skladiste As Short, ByVal Uvoznici As String,
                                                ByVal Grupe As String, ByVal Marke As String, ByVal Brendovi As String, ByVal NaDan As Date) As DataSet
        ' The empty data set is named "Stavke", so a missing payload still gives a data set with
        ' that name.
        Dim ds As New DataSet("Stavke")
        Dim isZip As Boolean = False
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            Dim b As Byte() = client.NarudzbeDobavljaca_WizardStavkiByte(gFirmaGUID, Dobavljac, Skladiste, Proizvodjaci, Uvoznici, Grupe, Marke, Brendovi, NaDan,
                                                                         GetUser.UserID, gNC, gK, gZ, isZip)
            client.Close()
            If b IsNot Nothing Then
                Dim memStr As New IO.MemoryStream(b)
                If isZip Then
                    ' A zipped payload replaces the named data set with the one UnZip_MS_HDD
                    ' returns.
                    ds = UnZip_MS_HDD(memStr)
                Else
                    ' ReadXml without a mode uses XmlReadMode.Auto: an inline schema is read when
                    ' present, otherwise the columns are inferred.
                    ds.ReadXml(memStr)
                    memStr.Dispose()
                End If
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-NarudzbeDobav_Wizard", ex.ToString)
        End Try
        ' A failed call is reported and the data set is returned as it stood at that moment.
        Return ds
    End Function

    ''' <summary>
    ''' Adds to the invoice uZag the articles chosen by the wizard's filters (CSV lists; SamoNjegovi
    ''' only what the customer already bought). Empty when done, else the service's refusal.
    ''' </summary>
    Friend Shared Function Fakture_StavkeWizard(ByVal Kupac As String, ByVal NaDan As Date, ByVal Skladiste As Short, ByVal VS As Short, ByVal VD As Short,
                                                ByVal Proizvodjaci As String, ByVal Uvoznici As String, ByVal Grupe As String, ByVal Marke As String,
                                                ByVal Brendovi As String, ByVal Rang As String, ByVal uZag As Integer, ByVal SamoNjegovi As Boolean) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' The user id goes with the filters, and the wizard's lines are added to invoice uZag.
            Fakture_StavkeWizard = client.Fakture_NoveStavkeWizard(gFirmaGUID, Kupac, NaDan, Skladiste, VS, VD, Proizvodjaci, Uvoznici, Grupe, Marke, Brendovi, Rang,
                                                                   GetUser.UserID, uZag, SamoNjegovi)
            client.Close()
        Catch ex As Exception
            client.Abort()
            ' A failed call is not reported; its message is returned as the refusal text.
            Fakture_StavkeWizard = ex.Message
        End Try
    End Function
#End Region

#Region " Asinhrono "

    ''' <summary>Gives the table and the message to the form's callback on the form's thread.</summary>
    Private Sub Javi(ByVal Callback As String, ByVal dt As DataTable, ByVal sMsg As String)
        ' If the form is gone, the result is dropped and the callback is never called.
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        ' The forms declare some callbacks Friend (UgovoriTenderiForm's), which a late-bound call does not reach.
        Dim metoda = _clientApp.GetType().GetMethod(Callback, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        Try
            ' Invoke is synchronous: the calling thread waits until the callback has run on the
            ' form's thread. The message goes through NullToPrazno first, and a form that closes
            ' between the check above and this call lands in the Catch below.
            _clientApp.Invoke(New MethodInvoker(Sub() metoda.Invoke(_clientApp, New Object() {dt, NullToPrazno(sMsg)})))
        Catch ex As InvalidOperationException When _clientApp.IsDisposed OrElse Not _clientApp.IsHandleCreated
            ' The form was closed while this thread read: there is no one left to tell (the exception would end the program).
        End Try
    End Sub

    ''' <summary>
    ''' The sales of articles by code, catalogue number, name and group for the sales query: to the
    ''' form's OsvjeziCallBack(table, message).
    ''' </summary>
    Friend Sub ProdajaArtiklaAsync(ByVal Sifra As String, ByVal Kataloski As String, ByVal Naziv As String, ByVal Grupa As String,
                                   ByVal Knjizeno As Object, ByVal VrstaDok As Object, ByVal SamoValidniPredracuni As Boolean,
                                   ByVal Partner As String, ByVal JeKupac As Boolean, ByVal Zamjenski As String)
        ' dt starts as an empty table, so the callback always receives a table.
        Dim dt As New DataTable
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' VrstaDok and Knjizeno are converted to Short and Byte inside the Try, so a value
            ' that does not convert ends up as the callback's message instead of throwing.
            dt = client.ProdajaArtiklaInfo(gFirmaGUID, Sifra, Kataloski, Naziv, Grupa, JeKupac, New Guid(GetUser.UserID), CShort(VrstaDok),
                                           SamoValidniPredracuni, Partner, CByte(Knjizeno), Zamjenski, String.Empty, String.Empty, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        ' The callback runs after both success and failure.
        Javi("OsvjeziCallBack", dt, sOdgovor)
    End Sub

    ''' <summary>
    ''' The stock available for the lines of a document (ZagID) in the warehouse on the day: to the
    ''' form's KontrolaRaspolozivostiCallBack(table, message).
    ''' </summary>
    Friend Sub KontrolaRaspolozivosti(ByVal ZagID As Integer, ByVal NaDan As Date, ByVal Skladiste As Integer)
        ' dt starts as Nothing, so after a failed call the callback receives Nothing together with
        ' the exception's message.
        Dim dt As DataTable = Nothing
        Dim odgovor As String = String.Empty
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            ' The service fills odgovor with its message for the stock check of the document's
            ' lines.
            dt = client.Predracuni_KontrolaRaspolozivostiArtikala(gFirmaGUID, ZagID, NaDan, Skladiste, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            odgovor = ex.Message
        End Try
        Javi("KontrolaRaspolozivostiCallBack", dt, odgovor)
    End Sub

    ''' <summary>The purchases of an article: to the form's PopulateGridNabavkeCallback(table, message).</summary>
    Friend Sub PopulateGridNabavke(ByVal Sifra As String)
        ' Same operation as the Shared ArtikalInfoNabavka, but its message goes to the callback
        ' and is not shown here.
        Dim dt As New DataTable
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            dt = client.ArtikalInfoNabavka(gFirmaGUID, Sifra, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        Javi("PopulateGridNabavkeCallback", dt, sOdgovor)
    End Sub

    ''' <summary>
    ''' The purchases and supplier prices of an article (by code and original number): to the
    ''' form's PopulateGridova_Nabavke_Cjenovnik_Callback(data set, message).
    ''' </summary>
    Friend Sub PopulateGridova_Nabavke_Cjenovnik(ByVal Sifra As String, ByVal OriginalBroj As String)
        Dim ds As DataSet = Nothing
        Dim poruka As String = String.Empty
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' This operation has no message argument; only a failed call fills poruka, and ds then
            ' stays Nothing.
            ds = client.ZbirneNar_GridoviNabavka_Cjenovnici(gFirmaGUID, Sifra, OriginalBroj)
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
        End Try
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        ' forma is typed Object, so the callback call is late-bound: it needs Option Strict Off
        ' and reaches only a Public method of the form, and it carries a DataSet, which Javi's
        ' (DataTable, String) call cannot.
        Dim forma As Object = _clientApp
        ' The late-bound call is made on the form's thread, and this thread waits for it to
        ' finish.
        _clientApp.Invoke(New MethodInvoker(Sub() forma.PopulateGridova_Nabavke_Cjenovnik_Callback(ds, poruka)))
    End Sub

#End Region

#Region " Kalkulacije, radni nalozi, normativi "

    ''' <summary>
    ''' Same construction as RM for the CloudRM5 endpoint, used by the supplier file imports.
    ''' </summary>
    Private Shared Function RM5() As CloudRM5.CloudRM5Client
        Dim client As New CloudRM5.CloudRM5Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Return client
    End Function

    ''' <summary>
    ''' Same construction for CloudRMServisi7, used by the import from another firm's invoice.
    ''' </summary>
    Private Shared Function Servisi7() As CloudRMServisi7.CloudRMServisi7Client
        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
        Return client
    End Function

    ''' <summary>The scrap document of a work order (and its parent); the service's answer.</summary>
    Friend Shared Function RadniNalozi_GenerisanjeSkarta(ByVal ZagID As Integer, ByVal OtacZagID As Integer) As String
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            ' The service's answer; a failed call only returns its message.
            RadniNalozi_GenerisanjeSkarta = client.RadniNalozi_GenerisanjeSkarta(gFirmaGUID, ZagID, OtacZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>The scrap of a calculation moved into other documents of the warehouse.</summary>
    Friend Shared Function Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal IzKalkID As Integer, ByVal NaSkladistu As Short, ByVal VS As Short) As String
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            ' The service's answer; a failed call only returns its message.
            Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente = client.Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente(gFirmaGUID, IzKalkID, NaSkladistu, VS)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>New calculations of the document split by customs tariff into the receiving warehouse.</summary>
    Friend Shared Function Kalkulacije_KreiranjePoCarinskimTarifama(ByVal ZagID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DolaznoSkladiste As Short) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' The service's answer; a failed call only returns its message.
            Kalkulacije_KreiranjePoCarinskimTarifama = client.Kalkulacije_KreiranjePoCarinskimTarifama(gFirmaGUID, ZagID, VS, VD, DolaznoSkladiste)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Refreshes the articles of an auxiliary document from the table; empty when done.</summary>
    Friend Shared Function PomDok_OsvjezavanjeArtikala(ByVal Artikli As DataTable) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim oldID As Integer = 0, newID As Integer = 0
            ' The False flag is fixed here, and the two ids the service returns through oldID and
            ' newID are not used.
            PomDok_OsvjezavanjeArtikala = client.PomDok_OsvjezavanjeArtikala(gFirmaGUID, False, Artikli, oldID, newID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>A work order with its lines (the service's data set).</summary>
    Friend Shared Function LoadZagRN(ByVal ZagID As Integer) As DataSet
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Dim ds As New DataSet
        Try
            ' The service fills ds and returns its message, which Poruka shows after the call.
            Poruka(client.LoadZagRN(gFirmaGUID, ZagID, ds))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-LoadZagRN", ex.ToString)
            Return New DataSet
        End Try
        ' A data set the service left as Nothing becomes an empty one, so this member never
        ' returns Nothing.
        If ds Is Nothing Then ds = New DataSet
        Return ds
    End Function

    Friend Shared Function LoadZagNormativi(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' A Nothing from the service is passed on; only a failed call yields an empty table.
            LoadZagNormativi = client.LoadZagNormativi(gFirmaGUID, ZagID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-LoadZagNormativi", ex.ToString)
            Return New DataTable
        End Try
    End Function

    Friend Shared Function LoadStaNormativi(ByVal StaID As Integer) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' Same flow for one norm line.
            LoadStaNormativi = client.LoadStaNormativi(gFirmaGUID, StaID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-LoadStaNormativi", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The lines of a norm (-1 for none: the empty table with the lines' columns).</summary>
    Friend Shared Function PopulateStaNormativi(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            ' The message is shown after Close, and the table is returned as the service sent it.
            PopulateStaNormativi = client.PopulateGridNormativiSta(gFirmaGUID, ZagID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PopulateStaNormativi", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>Deletes the listed norm lines ("12,15,20"); a failure is reported.</summary>
    Friend Shared Sub DeleteStaNorm(ByVal NizStavki As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' Whatever the operation answers is not used; only a failed call is reported.
            client.DeleteStaNorm(gFirmaGUID, NizStavki)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-DeleteStaNorm", ex.ToString)
        End Try
    End Sub

    ''' <summary>Deletes a norm with its lines; the service's answer is shown.</summary>
    Friend Shared Function DeleteZagNorm(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The answer is shown by Poruka and returned.
            DeleteZagNorm = Poruka(client.DeleteZagNorm(gFirmaGUID, ZagID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-DeleteZagNorm", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>The prices of a document's lines against the price list, for the price check.</summary>
    Friend Shared Function KontrolaCijena_PopulateGrid(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            Dim sErr As String = String.Empty
            ' The service fills sErr, and Poruka shows it after Close.
            Dim ds As DataSet = client.KontrolaCijena_PopulateGrid(gFirmaGUID, ZagID, sErr)
            client.Close()
            Poruka(sErr)
            ' Every failure path returns an empty table named "Stavke", never Nothing.
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable("Stavke")
            Return ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-KontrolaCijena_PopulateGrid", ex.ToString)
            Return New DataTable("Stavke")
        End Try
    End Function

    ''' <summary>The same for an invoice.</summary>
    Friend Shared Function KontrolaCijena_PopulateGrid_ZaFakture(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            Dim sErr As String = String.Empty
            ' Same flow on CloudRMServisi2 for an invoice, with the same empty "Stavke" table on
            ' failure.
            Dim ds As DataSet = client.KontrolaCijena_PopulateGrid_ZaFakture(gFirmaGUID, ZagID, sErr)
            client.Close()
            Poruka(sErr)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable("Stavke")
            Return ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-KontrolaCijena_PopulateGrid_ZaFakture", ex.ToString)
            Return New DataTable("Stavke")
        End Try
    End Function

    ''' <summary>Lines of a calculation from a supplier's text file (Zalrario format); the answer.</summary>
    Friend Shared Function ImportKalkulacija_Zalrario(ByVal ZagID As Integer, ByVal Tekst As String, ByVal isZalrario As Boolean, ByVal Sklad As Short, ByVal VS As Short, ByVal mGNC As Short, ByVal mGZ As Short) As String
        Dim client As CloudRM5.CloudRM5Client = RM5()
        Try
            ' The text goes to the service whole, with the warehouse, its kind and the caller's
            ' mGNC and mGZ; a failed call only returns its message.
            ImportKalkulacija_Zalrario = client.ImportKalkulacija_Zalrario(gFirmaGUID, ZagID, Tekst, Sklad, VS, mGNC, mGZ)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    Friend Shared Function ImportKalkulacija_Yamamay(ByVal ZagID As Integer, ByVal Tekst As String, ByVal Sklad As Short, ByVal VS As Short, ByVal mGNC As Short, ByVal mGZ As Short) As String
        Dim client As CloudRM5.CloudRM5Client = RM5()
        Try
            ' Same arguments and return rule as the Zalrario import, for another supplier's
            ' format.
            ImportKalkulacija_Yamamay = client.ImportKalkulacija_Yamamay(gFirmaGUID, ZagID, Tekst, Sklad, VS, mGNC, mGZ)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    Friend Shared Function ImportKalkulacija_TekDok(ByVal ZagID As Integer, ByVal Tekst As String, ByVal Sklad As Short, ByVal VS As Short, ByVal mGNC As Short, ByVal mGZ As Short,
                                                   ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String) As String
        Dim client As CloudRM5.CloudRM5Client = RM5()
        Try
            ' Also sends the producer, the date and the currency for the imported lines.
            ImportKalkulacija_TekDok = client.ImportKalkulacija_TekDok(gFirmaGUID, ZagID, Tekst, Sklad, VS, mGNC, mGZ, ProizvID, Datum, Valuta)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Lines of a calculation from another firm's invoice (its data set).</summary>
    Friend Shared Function ImportKalkulacija_CloudFaktura(ByVal ZagID As Integer, ByVal DS As DataSet, ByVal Sklad As Short, ByVal VS As Short, ByVal mGNC As Short, ByVal mGZ As Short) As String
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Servisi7()
        Try
            ' The invoice's data set goes to CloudRMServisi7 whole; a failed call only returns its
            ' message.
            ImportKalkulacija_CloudFaktura = client.ImportKalkulacija_CloudFaktura(gFirmaGUID, ZagID, DS, Sklad, VS, mGNC, mGZ)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Settles a hotel invoice against the customer's account; the answer is shown.</summary>
    Friend Shared Function Fakture_RazduziHotel(ByVal FazID As Integer, ByVal KontoPartnera As String) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The answer is shown by Poruka and returned.
            Fakture_RazduziHotel = Poruka(client.Fakture_RazduziHotel(gFirmaGUID, FazID, KontoPartnera))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_RazduziHotel", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' An invoice (new for FazID 0) from the listed vehicle work orders; its id, 0 on failure, and
    ''' the service's message in Poruka.
    ''' </summary>
    Friend Shared Function Fakture_IzRadnihNalogaVozila(ByVal NizRN As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short,
                                                        ByVal ObrJed As String, ByVal DPO As Date, ByVal Valuta As String, ByVal SpojiKolicine As Boolean, ByVal VS As Short,
                                                        ByRef Poruka As String) As Integer
        Dim client As CloudRM.CloudRMClient = RM()
        Try
            ' The service fills Poruka through the last argument and returns the invoice id; the
            ' user id goes as a Guid.
            Fakture_IzRadnihNalogaVozila = client.Fakture_IzRadnihNalogaVozila(gFirmaGUID, NizRN, Kupac, FazID, Datum, NacinPlacanja, ObrJed, DPO, Valuta, SpojiKolicine, New Guid(GetUser.UserID), VS, Poruka)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Poruka = ex.Message
            ' A failed call gives id 0 and its message in Poruka; it is not reported.
            Return 0
        End Try
    End Function

#End Region

#Region " Prijenosnice i rascjepi "

    ''' <summary>
    ''' The lines a transfer (ZagID, its receiving document OtacID) gets from one of the transfer
    ''' services; the delivery kind goes as the service's price method. Napomene gets the service's
    ''' notes, "GREŠKA: ..." when it failed.
    ''' </summary>
    Private Shared Sub PrijenosnicaServis(ByVal Servis As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer,
                                          ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal NacinCijena As Short, ByVal Polazno As DataTable,
                                          ByVal NastaloOdZag As Integer, ByRef Napomene As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            ' An unknown service name calls nothing, so Napomene keeps the caller's value and only
            ' goes through NullToPrazno.
            Select Case Servis
                Case "DonosNedostajucih"
                    ' Each case sends the same argument list, including the gNC, gK, gZ globals
                    ' and the language; only the operation differs, and the integer output is not
                    ' read.
                    Napomene = client.Prijenosnice_DonosNedostajucihKolicina(gFirmaGUID, ZagID, OtacID, CShort(Sklad1), CShort(Sklad2), VS1, VS2, Datum, gNC, gK, gZ, NacinCijena, gLanguage, Polazno, NastaloOdZag, odgovor)
                Case "PraznjenjePolaznog"
                    Napomene = client.Prijenosnice_PraznjenjePolaznogSkladista(gFirmaGUID, ZagID, OtacID, CShort(Sklad1), CShort(Sklad2), VS1, VS2, Datum, gNC, gK, gZ, NacinCijena, gLanguage, Polazno, NastaloOdZag, odgovor)
                Case "OdKalkulacije"
                    Napomene = client.Prijenosnice_PravljenjeOdKalkulacije(gFirmaGUID, ZagID, OtacID, CShort(Sklad1), CShort(Sklad2), VS1, VS2, Datum, gNC, gK, gZ, NacinCijena, gLanguage, Polazno, NastaloOdZag, odgovor)
                Case "OdInventure"
                    Napomene = client.Prijenosnice_PravljenjeOdInventure(gFirmaGUID, ZagID, OtacID, CShort(Sklad1), CShort(Sklad2), VS1, VS2, Datum, gNC, gK, gZ, NacinCijena, gLanguage, Polazno, NastaloOdZag, odgovor)
            End Select
            client.Close()
        Catch ex As Exception
            client.Abort()
            ' The "GREŠKA: " prefix lets callers tell a failed call from the service's own notes.
            Napomene = "GREŠKA: " & ex.Message
        End Try
        ' Runs after both paths, so Napomene is never Nothing when this returns.
        Napomene = NullToPrazno(Napomene)
    End Sub

    ''' <summary>Brings to the transfer what the receiving warehouse lacks.</summary>
    Friend Shared Sub PrijenosniceDonosNedostajucih(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer, ByVal VS1 As Short, ByVal VS2 As Short,
                                                   ByVal Datum As Date, ByVal VrstaIsporuke As Short, ByRef Napomene As String)
        ' No starting table and no source header are sent.
        PrijenosnicaServis("DonosNedostajucih", ZagID, OtacID, Sklad1, Sklad2, VS1, VS2, Datum, VrstaIsporuke, Nothing, 0, Napomene)
    End Sub

    ''' <summary>Moves the whole stock of the sending warehouse onto the transfer.</summary>
    Friend Shared Sub PrijenosnicePraznjenjePolaznogSkladista(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer, ByVal VS1 As Short, ByVal VS2 As Short,
                                                             ByVal Datum As Date, ByVal VrstaIsporuke As Short, ByRef Napomene As String)
        ' No starting table and no source header are sent.
        PrijenosnicaServis("PraznjenjePolaznog", ZagID, OtacID, Sklad1, Sklad2, VS1, VS2, Datum, VrstaIsporuke, Nothing, 0, Napomene)
    End Sub

    ''' <summary>The lines of an existing calculation (its lines in Stavke) onto the transfer.</summary>
    Friend Shared Sub PrijenosniceOdPostojeceKalkulacije(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer, ByVal VS1 As Short, ByVal VS2 As Short,
                                                        ByVal Datum As Date, ByVal VrstaIsporuke As Short, ByVal NastaloOdZag As Integer, ByVal Stavke As DataTable, ByRef Napomene As String)
        ' Stavke goes as the starting table and NastaloOdZag as the source header.
        PrijenosnicaServis("OdKalkulacije", ZagID, OtacID, Sklad1, Sklad2, VS1, VS2, Datum, VrstaIsporuke, Stavke, NastaloOdZag, Napomene)
    End Sub

    ''' <summary>The shortages of an inventory (InvID) onto the transfer.</summary>
    Friend Shared Sub PrijenosniceOdInventurnihManjkova(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer, ByVal VS1 As Short, ByVal VS2 As Short,
                                                       ByVal Datum As Date, ByVal VrstaIsporuke As Short, ByVal InvID As Integer, ByRef Napomene As String)
        ' The inventory's id goes in the source-header position.
        PrijenosnicaServis("OdInventure", ZagID, OtacID, Sklad1, Sklad2, VS1, VS2, Datum, VrstaIsporuke, Nothing, InvID, Napomene)
    End Sub

    ''' <summary>The lines of a transfer from the vehicle's service history (CloudServisiVozila).</summary>
    Friend Shared Sub Prijenosnice_StavkeOdIstorijeVozila(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer, ByVal VS1 As Short, ByVal VS2 As Short,
                                                         ByVal Datum As Date, ByVal VrstaIsporuke As Short, ByVal Stavke As DataTable, ByRef Napomene As String)
        ' This member builds its CloudServisiVozila client inline, with the same credentials and
        ' address rule as the factories.
        Dim client As New CloudServisiVozila.CloudServisiVozilaClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))
        Try
            Dim broj As Integer = 0
            ' The integer output is not read; the notes go through NullToPrazno, and a failed call
            ' is marked with the same "GREŠKA: " prefix as the other transfer services.
            Napomene = NullToPrazno(client.Prijenosnica_StavkeOdIstorijeVozila(gFirmaGUID, ZagID, OtacID, CShort(Sklad1), CShort(Sklad2), VS1, VS2, Datum, VrstaIsporuke, Stavke, broj))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Napomene = "GREŠKA: " & ex.Message
        End Try
    End Sub

    ''' <summary>What a substitute code covers, for the supplier order.</summary>
    Friend Shared Function NarudzbeDobav_DetaljiZamjenskog(ByVal ZamjenskaSifra As String) As DataSet
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            ' The data set as the service sent it; an empty one after a reported failure.
            NarudzbeDobav_DetaljiZamjenskog = client.NarudzbeDobavljaca_DetaljiZamjenskog(gFirmaGUID, ZamjenskaSifra)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-NarudzbeDobav_DetaljiZamjenskog", ex.ToString)
            Return New DataSet
        End Try
    End Function

    ''' <summary>Spreads a calculation's dependent costs over its lines; the answer.</summary>
    Friend Shared Function Kalkulacije_RasporedZavisnihTroskova(ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' VS is converted to Byte inside the Try: a VS of 300 overflows and comes back as the
            ' exception's message. The trailing 0 is fixed here.
            Kalkulacije_RasporedZavisnihTroskova = client.Kalkulacija_RasporedZavisnihTroskova(gFirmaGUID, ZagID, Skladiste, CByte(VS), 0)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>The naming (UCD) documents of a calculation for the receiver; the answer.</summary>
    Friend Shared Function Kalkulacije_GenerisanjeNaimenovanje(ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date) As String
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            ' The service's answer; a failed call only returns its message.
            Kalkulacije_GenerisanjeNaimenovanje = client.Kalkulacije_GenerisanjeNaimenovanja(gFirmaGUID, ZagID, UCD, Skladiste, VD, Dok, DatDok)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Gives every article of a calculation its serial number as UCD; the answer.</summary>
    Friend Shared Function DodajSerBr_kaoUCD_naSveArtikleKalkulacije(ByVal ZagID As Integer) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' The id goes as text: ZagID 42 is sent as "42".
            DodajSerBr_kaoUCD_naSveArtikleKalkulacije = client.Kalkulacije_DodajSerBr_kaoUCD_naSveArtikle(gFirmaGUID, CStr(ZagID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Joins the second calculation (IzZagID) into the first (UZagID); the answer.</summary>
    Friend Shared Function Kalkulacije_SpajanjeDvijeKalkulacije(ByVal UZagID As Integer, ByVal IzZagID As Integer) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' UZagID goes first and IzZagID second; the service's answer, or only the message of a
            ' failed call.
            Kalkulacije_SpajanjeDvijeKalkulacije = client.Zaduge_SpajanjeDvijeKalkulacije(gFirmaGUID, UZagID, IzZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Splits an "other" document by its definition; Poruka is empty on success.</summary>
    Friend Shared Sub Ostali_RascjepPoDefiniciji(ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal NaDan As Date, ByRef Poruka As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            ' The integer output is not read; Nothing from the service becomes the empty success
            ' value.
            Poruka = NullToPrazno(client.Rascjep_OstaliPoDefiniciji(gFirmaGUID, ZagID, Skladiste, NaDan, odgovor))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Poruka = ex.Message
        End Try
    End Sub

    ''' <summary>A new split document of the warehouse by the day's sales; Poruka is empty on success.</summary>
    Friend Shared Sub Ostali_RascjepPoProdaji(ByVal Skladiste As Integer, ByVal NaDan As Date, ByRef Poruka As String)
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim odgovor As Integer = 0
            ' A 0 goes in the header position; the same empty-on-success rule holds for Poruka.
            Poruka = NullToPrazno(client.Rascjep_OstaliPoProdaji(gFirmaGUID, 0, Skladiste, NaDan, odgovor))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Poruka = ex.Message
        End Try
    End Sub

#End Region

#Region " Pomocni dokumenti, normativi, inventure, radni nalozi "

    ''' <summary>The years of the auxiliary documents.</summary>
    Friend Shared Function PomDok_PopulateCBOGodine() As DataTable
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            ' The language is sent with the request, and the first table is returned.
            Dim ds As DataSet = client.PomDok_CBOGodina(gFirmaGUID, gLanguage)
            client.Close()
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
            Return ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PomDok_PopulateCBOGodine", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>One auxiliary document's header.</summary>
    Friend Shared Function LoadZagPomDok(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim sMessage As String = String.Empty
            ' The fixed 1 is passed by this member every time; the message is shown after Close.
            LoadZagPomDok = client.PomDok_LoadZag(gFirmaGUID, ZagID, 1, sMessage)
            client.Close()
            Poruka(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-LoadZagPomDok", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>One auxiliary document's line.</summary>
    Friend Shared Function LoadStaPomDok(ByVal StaID As Integer) As DataTable
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim sMessage As String = String.Empty
            ' Same flow for one line, with the same fixed 1.
            LoadStaPomDok = client.PomDok_LoadSta(gFirmaGUID, StaID, 1, sMessage)
            client.Close()
            Poruka(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-LoadStaPomDok", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>Fills the MRU box with the norm types of a norm kind.</summary>
    Friend Shared Sub PopulateMRUTipoviNormativa(ByVal Vrsta As Integer, ByVal mru As DevExpress.XtraEditors.MRUEdit)
        ' The list is cleared first, so after a failed call or an empty answer the box stays
        ' empty.
        mru.Properties.Items.Clear()
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            Dim dt As DataTable = client.Normativi_TipviZaMRU(gFirmaGUID, Vrsta, sOdgovor)
            client.Close()
            ' A table without columns leaves nothing to read from the first column.
            If dt Is Nothing OrElse dt.Columns.Count = 0 Then Exit Sub
            For Each r As DataRow In dt.Rows
                ' Only the first column is read; values are trimmed, and blank ones are skipped.
                If NullToPrazno(r(0)).Trim <> "" Then mru.Properties.Items.Add(NullToPrazno(r(0)).Trim)
            Next
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PopulateMRUTipoviNormativa", ex.ToString)
        End Try
    End Sub

    ''' <summary>Adds to an inventory the codes that are in the books on its day; the answer.</summary>
    Friend Shared Function Inventure_DonosKnjigovodstvenihSifri(ByVal ZagID As Integer, ByVal NaDan As Date, ByVal Skladiste As Short, ByVal VS As Short) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            ' The service takes the warehouse and its kind before the date, unlike this method's
            ' parameter order.
            Inventure_DonosKnjigovodstvenihSifri = client.Inventure_DodavanjeKnjigovodstvenihSifri(gFirmaGUID, ZagID, Skladiste, VS, NaDan)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Splits existing work orders as the table (the grid's rows) says; the answer.</summary>
    Friend Shared Function RadniNalog_CijepanjeServis(ByVal Nalozi As DataTable) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            ' The grid's table goes to the service whole; the integer output is not read, and a
            ' failed call only returns its message.
            RadniNalog_CijepanjeServis = client.RadniNalozi_CijepanjePostojeceg(gFirmaGUID, Nalozi, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Spreads the material over the work orders as the table says; the answer.</summary>
    Friend Shared Function RadniNalog_RasporedMaterijalaServis(ByVal Nalozi As DataTable) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            ' Same flow as the split, with the material spreading operation.
            RadniNalog_RasporedMaterijalaServis = client.RadniNalozi_RasporedMaterijala(gFirmaGUID, Nalozi, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Zbirne narudzbe "

    ''' <summary>
    ''' Orders a quantity of an article from a supplier on a collective order line (new, or the
    ''' change of one already ordered); the service's answer, empty when done.
    ''' </summary>
    Friend Shared Function ZbirneNar_Narucivanje_Snimi(ByVal ZagID As Integer, ByVal NasID As Integer, ByVal NasxID As Integer, ByVal Dobavljac As String,
                                                      ByVal Sifra As String, ByVal Kolicina As Decimal, ByVal NC As Decimal, ByVal PojedinacnaIzmjena As Boolean) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            ' The quantity and price go with the supplier and code; a failed call only returns its
            ' message, and empty text means the order was saved.
            ZbirneNar_Narucivanje_Snimi = client.ZbirneNarSta_Narucivanje_Snimi(gFirmaGUID, ZagID, NasID, NasxID, Dobavljac, Sifra, Kolicina, NC, PojedinacnaIzmjena)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

#End Region

End Class
