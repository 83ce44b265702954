Imports System.IO

''' <summary>
''' The service jobs of the goods documents (rounding of retail prices, customs declaration exports,
''' FEFO expiry checks, auxiliary documents, splits of transfers, tenders, periodic inventories):
''' each Shared member calls its operation on CloudRM, CloudRM6 or the CloudRMServisi services and
''' hands back what the operation answers. An instance (form, kind, form name) runs the grid loads
''' on a background thread and gives the table to the form's callback on the form's thread.
''' </summary>
Public Class classServisiRM

    Private _clientApp As Windows.Forms.Form
    Private _vrsta As String
    Private _imeForme As String

    Sub New(ByVal ClientApp As Windows.Forms.Form, ByVal Vrsta As String, ByVal ImeForme As String)
        _clientApp = ClientApp
        _vrsta = Vrsta
        _imeForme = ImeForme
    End Sub

#Region " Klijenti "

    Private Shared Function RM() As CloudRM.CloudRMClient
        Dim client As New CloudRM.CloudRMClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Return client
    End Function

    Private Shared Function RM6() As CloudRM6.CloudRM6Client
        Dim client As New CloudRM6.CloudRM6Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM6"))
        Return client
    End Function

    Private Shared Function Servisi() As CloudRMServisi.CloudRMServisiClient
        Dim client As New CloudRMServisi.CloudRMServisiClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Return client
    End Function

    Private Shared Function Servisi2() As CloudRMServisi2.CloudRMServisi2Client
        Dim client As New CloudRMServisi2.CloudRMServisi2Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Return client
    End Function

    Private Shared Function Servisi3() As CloudRMServisi3.CloudRMServisi3Client
        Dim client As New CloudRMServisi3.CloudRMServisi3Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Return client
    End Function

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
        If Bajtovi Is Nothing OrElse Bajtovi.Length = 0 Then Return New DataTable
        Dim ds As DataSet
        If isZip Then
            ds = UnZip_MS_HDD(New MemoryStream(Bajtovi))
        Else
            ds = New DataSet
            ds.ReadXml(New MemoryStream(Bajtovi), XmlReadMode.ReadSchema)
        End If
        If ds.Tables.Count = 0 Then Return New DataTable
        Return ds.Tables(0)
    End Function

    ''' <summary>The operation's message, shown when it is not empty.</summary>
    Private Shared Function Poruka(ByVal sMessage As String) As String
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
        Return FMDec(Cijena, Decimala)
    End Function

#End Region

#Region " Deklaracije "

    ''' <summary>
    ''' Kalkulacije and prijenosnice (whose receiving document the callers pass) are counted as
    ''' goods in, every other document as goods out.
    ''' </summary>
    Private Shared Function BrojimUlaz(ByVal VD As VrsteDokumenata) As Byte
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
        If Bajtovi Is Nothing OrElse Bajtovi.Length = 0 Then Exit Sub
        Using sfd As New SaveFileDialog
            sfd.FileName = Ime & "." & Ekstenzija
            sfd.Filter = Ekstenzija.ToUpper & " (*." & Ekstenzija & ")|*." & Ekstenzija
            If sfd.ShowDialog = DialogResult.OK Then
                File.WriteAllBytes(sfd.FileName, Bajtovi)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The customs declaration (XML) of a document; Kolicinski makes the quantity declaration.
    ''' </summary>
    Friend Shared Sub Servis_ExportDeklaracija(ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal VD As VrsteDokumenata, ByVal TKM As Object)
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        SetHourGlass(True)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim bajtovi As Byte() = client.Servisi_ExportDeklaracija(gFirmaGUID, ZagID, Kolicinski, BrojimUlaz(VD), gZ, NullToPrazno(TKM))
            client.Close()
            SetHourGlass(False)
            SnimiFajl(bajtovi, "Deklaracija" & ZagID, "xml")
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Servis_ExportDeklaracija", ex.ToString)
        End Try
        SetHourGlass(False)
    End Sub

    ''' <summary>The same declaration as CSV; SamoNoveCijene leaves out lines whose price is unchanged.</summary>
    Friend Shared Sub Servis_ExportDeklaracijaCSV(ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal VD As VrsteDokumenata, ByVal TKM As Object, ByVal SamoNoveCijene As Boolean)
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
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI = client.FEFO4_ProvjeraUnesenePomocneEvidencije(gFirmaGUID, ZagID, OtacZagID, CShort(VD))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI", ex.ToString)
            Return ex.Message
        End Try
    End Function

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

    ''' <summary>Joins the invoice's lines of the same article and price; the answer is shown.</summary>
    Friend Shared Function Fakture_SpojiSrodneStavke(ByVal FazID As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Fakture_SpojiSrodneStavke = Poruka(client.Fakture_SpojiSrodneStavke(gFirmaGUID, FazID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_SpojiSrodneStavke", ex.ToString)
            Return ex.Message
        End Try
    End Function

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
            Fakture_SpojiUFokusiranuStavku = Poruka(client.Fakture_SpojiUFokusiranuStavku(gFirmaGUID, FazID, FokusiranaStaID, NizStavki, CInt(VD)))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Fakture_SpojiUFokusiranuStavku", ex.ToString)
            Return ex.Message
        End Try
    End Function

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
            PomDok_NoviBroj = client.PomDok_DajNoviBroj(gFirmaGUID, CShort(Year(Now)))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-PomDok_NoviBroj", ex.ToString)
            Return String.Empty
        End Try
    End Function

    ''' <summary>The lines of an auxiliary document, the realised ones included.</summary>
    Friend Shared Function PopulateStaPomocniDokumenti(ByVal ZagID As Integer) As DataTable
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim sMessage As String = String.Empty
            Dim isZip As Boolean = False
            Dim bajtovi As Byte() = client.PomDok_PopulateGridSta(gFirmaGUID, ZagID, 1, sMessage, isZip)
            client.Close()
            Poruka(sMessage)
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
            ListaPartneraPoTipu = client.RM_Lista_Partnera(gFirmaGUID, Tip, sOdgovor)
            client.Close()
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
            Poruka = NullToPrazno(client.Rascjep_PoPrijenosnici(gFirmaGUID, ZagID, OtacID, Koeficijent, odgovor))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Poruka = ex.Message
        End Try
    End Sub

    ''' <summary>Spreads the dependent costs over a transfer's receiving document.</summary>
    Friend Shared Function PRI_RasporedZavisnihTroskova(ByVal OtacZagID As Integer, ByVal Vrsta As Short) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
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
        Dim dt As New DataTable
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            dt = client.Tenderi_PopulateGridZag(gFirmaGUID, Godina, String.Empty, 0, 0, Tip, CStr(GetUser.UserID.ToString), sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        Javi("PopulateGridZagPrekoKlaseCallBack", dt, sOdgovor)
    End Sub

#End Region

#Region " Inventure periodicne "

    Friend Shared Function InventurePeriodicnePOpulateCboGodina() As DataTable
        Dim client As CloudRM.CloudRMClient = RM()
        Try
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
            Dim sMessage As String = client.PopulateGridInvPeriodicneZag(gFirmaGUID, Godina, Skladiste, bajtovi, isZip)
            client.Close()
            Poruka(sMessage)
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
            InventurePeriodicneBrisiSta = client.InventuraPeriodicna_BrisiSta(gFirmaGUID, StaID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Asinhrono "

    ''' <summary>Gives the table and the message to the form's callback on the form's thread.</summary>
    Private Sub Javi(ByVal Callback As String, ByVal dt As DataTable, ByVal sMsg As String)
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        Dim forma As Object = _clientApp
        _clientApp.Invoke(New MethodInvoker(Sub() CallByName(forma, Callback, CallType.Method, dt, NullToPrazno(sMsg))))
    End Sub

    ''' <summary>
    ''' The sales of articles by code, catalogue number, name and group for the sales query: to the
    ''' form's OsvjeziCallBack(table, message).
    ''' </summary>
    Friend Sub ProdajaArtiklaAsync(ByVal Sifra As String, ByVal Kataloski As String, ByVal Naziv As String, ByVal Grupa As String,
                                   ByVal Knjizeno As Object, ByVal VrstaDok As Object, ByVal SamoValidniPredracuni As Boolean,
                                   ByVal Partner As String, ByVal JeKupac As Boolean, ByVal Zamjenski As String)
        Dim dt As New DataTable
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            dt = client.ProdajaArtiklaInfo(gFirmaGUID, Sifra, Kataloski, Naziv, Grupa, JeKupac, GetUser.UserID, CShort(VrstaDok),
                                           SamoValidniPredracuni, Partner, CByte(Knjizeno), Zamjenski, String.Empty, String.Empty, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        Javi("OsvjeziCallBack", dt, sOdgovor)
    End Sub

    ''' <summary>
    ''' The stock available for the lines of a document (ZagID) in the warehouse on the day: to the
    ''' form's KontrolaRaspolozivostiCallBack(table, message).
    ''' </summary>
    Friend Sub KontrolaRaspolozivosti(ByVal ZagID As Integer, ByVal NaDan As Date, ByVal Skladiste As Integer)
        Dim dt As DataTable = Nothing
        Dim odgovor As String = String.Empty
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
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
            ds = client.ZbirneNar_GridoviNabavka_Cjenovnici(gFirmaGUID, Sifra, OriginalBroj)
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
        End Try
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        Dim forma As Object = _clientApp
        _clientApp.Invoke(New MethodInvoker(Sub() forma.PopulateGridova_Nabavke_Cjenovnik_Callback(ds, poruka)))
    End Sub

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
            ZbirneNar_Narucivanje_Snimi = client.ZbirneNarSta_Narucivanje_Snimi(gFirmaGUID, ZagID, NasID, NasxID, Dobavljac, Sifra, Kolicina, NC, PojedinacnaIzmjena)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

#End Region

End Class
