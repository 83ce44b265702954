' Members of classRMZag that its callers use but neither piece declares: document numbers, the
' header lists of each document kind, deletion and the small services around printing. Each one
' calls the service operation of the same purpose, as DajMiNoviBrojIzdatnice does.
Imports System.ServiceModel

Partial Public Class classRMZag

#Region "Klijenti"

    Private Shared Function KlijentRM() As CloudRM.CloudRMClient
        Dim wSVC As New CloudRM.CloudRMClient
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Return wSVC
    End Function

    Private Shared Function KlijentRM4() As CloudRM4.CloudRM4Client
        Dim wSVC As New CloudRM4.CloudRM4Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Return wSVC
    End Function

    Private Shared Function KlijentRMServisi() As CloudRMServisi.CloudRMServisiClient
        Dim wSVC As New CloudRMServisi.CloudRMServisiClient
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Return wSVC
    End Function

#End Region

#Region "Brojevi dokumenata"

    ''' <summary>The number the next invoice of the warehouse and kind gets in that year ("000001" when offline or on error).</summary>
    Friend Function DajMiNoviBrojFakture(ByVal Skladiste As Short, ByVal Godina As Short, ByVal VD As Short, Optional ByVal isFU As Boolean = False, Optional ByVal RRPrefix As String = "") As String
        Dim rez1 As String = "000001"
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
            Try
                rez1 = wSVC.DajMiNoviBrojFakture(gFirmaGUID, Skladiste, Godina, VD, isFU, RRPrefix)
                wSVC.Close()
            Catch ex As Exception
                wSVC.Abort()
                Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
            End Try
        End If
        Return rez1
    End Function

    ''' <summary>The number the next document of the warehouse and kind gets in that year ("000001" when offline or on error).</summary>
    Friend Function DajMiNoviBrojDokumenta(ByVal Skladiste As Short, ByVal Godina As Short, ByVal VD As Short) As String
        Dim rez1 As String = "000001"
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
            Try
                rez1 = wSVC.DajMiNoviBrojDokumenta(gFirmaGUID, Skladiste, Godina, VD)
                wSVC.Close()
            Catch ex As Exception
                wSVC.Abort()
                Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
            End Try
        End If
        Return rez1
    End Function

    ''' <summary>True when another document of the warehouse, kind and year (not the header ZagID) already has this number.</summary>
    Friend Function DaLiFakturaSaOvimBrojemVecPostoji(ByVal Skladiste As Short, ByVal ZagID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short) As Boolean
        Dim cnt As Short = 0
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            cnt = wSVC.DaLiFakturaSaOvimBrojemVecPostoji(gFirmaGUID, Skladiste, ZagID, BrojDokumenta, Godina, VD)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
        Return cnt > 0
    End Function

    ''' <summary>How many documents already carry this supplier invoice number (ZagID excluded).</summary>
    Friend Function DaLiUlaznaFakturaVecPostoji(ByVal Skladiste As Short, ByVal ZagID As Integer, ByVal BrojFakture As String, ByVal Partner As String, ByVal Godina As Short, ByVal VD As Short, ByVal BrojKalk As String) As Short
        Dim cnt As Short = 0
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            cnt = wSVC.DaLiUlaznaFakturaVecPostoji(gFirmaGUID, Skladiste, ZagID, BrojFakture, Partner, Godina, VD, BrojKalk)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
        Return cnt
    End Function

    ''' <summary>How many costings already carry this supplier invoice number (ZagID excluded).</summary>
    Friend Function DaLiKalkulacijaOveFaktureVecPostoji(ByVal Skladiste As Short, ByVal ZagID As Integer, ByVal BrojFakture As String, ByVal Dobavljac As String, ByVal Godina As Short, ByVal VD As Short, ByVal BrojKalk As String) As Short
        Dim cnt As Short = 0
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            cnt = wSVC.DaLiKalkulacijaOveFaktureVecPostoji(gFirmaGUID, Skladiste, ZagID, BrojFakture, Dobavljac, Godina, VD, BrojKalk)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
        Return cnt
    End Function

#End Region

    ''' <summary>
    ''' Hands a result to the callback the constructor bound for the calling form, on that form's
    ''' thread; a closed form or an unknown form name is ignored.
    ''' </summary>
    Private Sub CallClient(ByVal returnDT As DataTable, ByVal msg As String)
        Try
            _ClientForm.Invoke(_callClientFinal, returnDT, msg)
        Catch ex As Exception
        End Try
        Threading.Thread.Sleep(1)
    End Sub

#Region "Godine"

    ''' <summary>
    ''' Reads the years that hold documents of kind P09_RMZ_VD (DD, Naziv) and hands the table to
    ''' CallClientCallback on ClientForm's thread; runs on a background thread.
    ''' </summary>
    Friend Sub PopulateCBOGodina()
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            Dim ds As DataSet = wSVC.PopulateCBOGodina(gFirmaGUID, gLanguage, P09_RMZ_VD)
            wSVC.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then VratiGodine(ds.Tables(0))
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
    End Sub

    ''' <summary>As PopulateCBOGodina, with the years only.</summary>
    Friend Sub PopulateCBOGodinaSamoGodine()
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            Dim ds As DataSet = wSVC.PopulateCBOGodinaSamoGodine(gFirmaGUID, gLanguage, P09_RMZ_VD)
            wSVC.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then VratiGodine(ds.Tables(0))
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
    End Sub

    Private Sub VratiGodine(ByVal dt As DataTable)
        If _CallCallback Is Nothing Then Exit Sub
        If _ClientForm IsNot Nothing Then
            _ClientForm.Invoke(_CallCallback, dt)
        Else
            _CallCallback.Invoke(dt)
        End If
    End Sub

#End Region

#Region "Zaglavlja po vrstama"

    ''' <summary>
    ''' The headers of one document kind of the warehouse Konto: Vrsta 0 the journal, otherwise
    ''' the period in Godina/Mjesec, as the screens pass them. An answer from the service is shown
    ''' as an error; an empty table comes back then.
    ''' </summary>
    Friend Shared Function PopulateGridZagFakt(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As New DataTable("Zaglavlja")
        Dim IsZip As Boolean = False
        Dim Odgovor As String = ""
        Dim wSVC As CloudRM4.CloudRM4Client = KlijentRM4()
        Try
            Dim bajtovi() As Byte = wSVC.PopulateGridFaktZagByte(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, "", IsZip, Odgovor)
            wSVC.Close()
            If Not String.IsNullOrWhiteSpace(Odgovor) Then
                ErrorMessage(Odgovor)
            ElseIf bajtovi IsNot Nothing AndAlso bajtovi.Length > 0 Then
                Dim ds As DataSet
                If IsZip Then
                    ds = UnZip_MS_HDD(New IO.MemoryStream(bajtovi))
                Else
                    ds = New DataSet
                    ds.ReadXml(New IO.MemoryStream(bajtovi), XmlReadMode.ReadSchema)
                End If
                If ds.Tables.Count > 0 Then dt = ds.Tables(0)
            End If
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagFakt", ex.ToString)
        End Try
        Return dt
    End Function

    Friend Shared Function PopulateGridZagKalk(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            dt = wSVC.PopulateGridKalkZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagKalk", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sMessage)
    End Function

    Friend Shared Function PopulateGridUlazneFaktureZag(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            dt = wSVC.PopulateGridUlazneFaktureZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridUlazneFaktureZag", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sMessage)
    End Function

    Friend Shared Function PopulateGridZagNarKupaca(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            dt = wSVC.PopulateGridNarKupacaZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagNarKupaca", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sMessage)
    End Function

    Friend Shared Function PopulateGridZagRN(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            dt = wSVC.PopulateGridRNZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagRN", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sMessage)
    End Function

    Friend Shared Function PopulateGridZagPrijenosnice(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM4.CloudRM4Client = KlijentRM4()
        Try
            dt = wSVC.PopulateGridPrijenosniceZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, "", sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagPrijenosnice", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sMessage)
    End Function

    Friend Shared Function PopulateGridZagOstali(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = ""
        Dim wSVC As CloudRMServisi.CloudRMServisiClient = KlijentRMServisi()
        Try
            dt = wSVC.PopulateGridOstaliZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, sOdgovor)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagOstali", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sOdgovor)
    End Function

    Friend Shared Function PopulateGridZagNivInv(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = ""
        Dim wSVC As CloudRMServisi.CloudRMServisiClient = KlijentRMServisi()
        Try
            dt = wSVC.PopulateGridNivInvZag(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, sOdgovor)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagNivInv", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sOdgovor)
    End Function

    ''' <summary>The service work orders: they belong to no warehouse, so the service gets an empty one.</summary>
    Friend Shared Function PopulateGridZagRNServisa(ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = ""
        Dim wSVC As CloudRMServisi.CloudRMServisiClient = KlijentRMServisi()
        Try
            dt = wSVC.PopulateGridRNServisiZag(gFirmaGUID, Godina, "", Mjesec, VD, Vrsta, GetUser.UserID, sOdgovor)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridZagRNServisa", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sOdgovor)
    End Function

    ''' <summary>The norm headers of one kind (ID as the caller passes it).</summary>
    Friend Shared Function PopulateGridNormativiZag(ByVal ID As Integer) As DataTable
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = ""
        Dim wSVC As CloudRMServisi.CloudRMServisiClient = KlijentRMServisi()
        Try
            dt = wSVC.PopulateGridNormativiZag(gFirmaGUID, ID, sOdgovor)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridNormativiZag", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sOdgovor)
    End Function

    ''' <summary>A service answer is shown as an error; Nothing becomes an empty table.</summary>
    Private Shared Function ZaglavljaIliPoruka(ByVal dt As DataTable, ByVal poruka As String) As DataTable
        If Not String.IsNullOrWhiteSpace(poruka) Then ErrorMessage(poruka)
        If dt Is Nothing Then dt = New DataTable("Zaglavlja")
        Return dt
    End Function

#End Region

#Region "Fakture"

    ''' <summary>Writes the fiscal receipt number the printer gave into the invoice header FazID.</summary>
    Friend Shared Sub Faktura_UbaciBF(ByVal FazID As Integer, ByVal BF As String)
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            JednosmjerniPoziv(Sub() wSVC.Fakture_UbaciBF(gFirmaGUID, FazID, BF))
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-Faktura_UbaciBF", ex.ToString)
        End Try
    End Sub

    ''' <summary>The payment lines (ways of payment) of the invoice ZagID, for printing.</summary>
    Friend Shared Function Faktura_NP_Direkt(ByVal ZagID As Integer) As DataTable
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            dt = wSVC.Faktura_NP(gFirmaGUID, ZagID, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-Faktura_NP_Direkt", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then ErrorMessage(sMessage)
        Return dt
    End Function

    ''' <summary>
    ''' How many lines the saved document ID has (the caller compares it with the lines on
    ''' screen); Stavke gets the quantity total the service counts.
    ''' </summary>
    Friend Shared Function KontrolaPrinta(ByVal ID As Integer, ByRef Stavke As Decimal) As Integer
        Dim cnt As Integer = 0
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            cnt = wSVC.KontrolaPrinta(gFirmaGUID, ID, Stavke)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-KontrolaPrinta", ex.ToString)
        End Try
        Return cnt
    End Function

    ''' <summary>How many advance invoices the partner has in the warehouse up to that day.</summary>
    Friend Function PostojiLiAvansnaFaktura(ByVal Skladiste As Short, ByVal Partner As String, ByVal NaDan As Date) As Short
        Dim cnt As Short = 0
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            cnt = wSVC.PostojiLiAvansnaFaktura(gFirmaGUID, Skladiste, Partner, NaDan)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
        Return cnt
    End Function

    ''' <summary>The partner's advance invoices in the warehouse up to that day.</summary>
    Friend Shared Function ListaAvansnihFakturaZaPartnera(ByVal Partner As String, ByVal NaDan As Date, ByVal Skladiste As Short) As DataTable
        Dim ds As DataSet = Nothing
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            ds = wSVC.ListaAvansnihFakturaZaPartnera(gFirmaGUID, Skladiste, Partner, NaDan)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-ListaAvansnihFakturaZaPartnera", ex.ToString)
        End Try
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
        Return Nothing
    End Function

#End Region

#Region "Brisanje"

    ''' <summary>Deletes the headers listed in nizID (comma-separated) of kind VD; a refusal from the service is shown.</summary>
    Friend Shared Sub Delete(ByVal nizID As String, ByVal bImaDDC As Boolean, ByVal VD As Short)
        Dim odgovor As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            odgovor = wSVC.DeleteZag(gFirmaGUID, nizID, bImaDDC, VD)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-Delete", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then ErrorMessage(odgovor)
    End Sub

    ''' <summary>Deletes the invoices listed in nizID (comma-separated); a refusal from the service is shown.</summary>
    Friend Shared Sub DeleteFaktVise(ByVal nizID As String, ByVal bImaDDC As Boolean)
        Dim odgovor As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            odgovor = wSVC.DeleteZagFaktVise(gFirmaGUID, nizID, bImaDDC)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-DeleteFaktVise", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then ErrorMessage(odgovor)
    End Sub

#End Region

#Region "Dodatni brojevi"

    ''' <summary>The number the next document of kind VD gets in that year, for kinds kept outside warehouses ("000001" when offline or on error).</summary>
    Friend Function DajMiNoviBrojDokumentaBezSkladista(ByVal Godina As Short, ByVal VD As Short) As String
        Dim rez1 As String = "000001"
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
            Try
                rez1 = wSVC.DajMiNoviBrojDokumentaNarudzbaDob(gFirmaGUID, Godina, VD)
                wSVC.Close()
            Catch ex As Exception
                wSVC.Abort()
                Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
            End Try
        End If
        Return rez1
    End Function

    ''' <summary>True when another work order of the warehouse and year (not ZagID) already has this number.</summary>
    Friend Function DaLiRadniNalogSaOvimBrojemVecPostoji(ByVal Skladiste As Short, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short) As Boolean
        Dim cnt As Short = 0
        Dim wSVC As New CloudRM5.CloudRM5Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            cnt = wSVC.DaLiRadniNalogSaOvimBrojemVecPostoji(gFirmaGUID, Skladiste, ZagID, OtacID, BrojDokumenta, Godina)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try
        Return cnt > 0
    End Function

#End Region

#Region "Prijenosnice i načini plaćanja"

    ''' <summary>Deletes the transfer ZagID; a refusal from the service is shown.</summary>
    Friend Shared Sub DeletePrijenosnicu(ByVal ZagID As Integer, ByVal bImaDDC As Boolean)
        Dim odgovor As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            odgovor = wSVC.DeleteZagPri(gFirmaGUID, ZagID, bImaDDC)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-DeletePrijenosnicu", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then ErrorMessage(odgovor)
    End Sub

    ''' <summary>
    ''' The transfer headers loaded on the caller's (background) thread and handed to the
    ''' screen's PopulateGridZagPrekoKlaseCallBack on the screen's thread; a closed screen is ignored.
    ''' </summary>
    Friend Shared Sub PopulateGridZagPrijenosniceBG(ByVal forma As PrijenosniceForm, ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short)
        Dim dt As DataTable = PopulateGridZagPrijenosnice(Konto, VD, Vrsta, Godina, Mjesec)
        Try
            forma.Invoke(New CallClientFinal(AddressOf forma.PopulateGridZagPrekoKlaseCallBack), dt, String.Empty)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The payment lines (ways of payment) of the invoice ZagID.</summary>
    Friend Shared Function PopulateGridNacinaPlacanjaShared(ByVal ZagID As Integer) As DataTable
        Return Faktura_NP_Direkt(ZagID)
    End Function

    ''' <summary>The payment lines (ways of payment) of the invoice ZagID.</summary>
    Friend Function PopulateGridNacinaPlacanja(ByVal ZagID As Integer) As DataTable
        Return Faktura_NP_Direkt(ZagID)
    End Function

#End Region

#Region "Dopune 2"

    ''' <summary>The delivery-manager headers (kind 9 of classRMAsync); no warehouse.</summary>
    Friend Shared Function PopulateGridMenadzerIsporuka(ByVal VD As Short, ByVal Vrsta As Short, ByVal Godina As Short, ByVal Mjesec As Short) As DataTable
        Dim dt As DataTable = Nothing
        Dim IsZip As Boolean = False
        Dim Odgovor As String = ""
        Dim wSVC As CloudRM4.CloudRM4Client = KlijentRM4()
        Try
            Dim bajtovi() As Byte = wSVC.PopulateGridManagerIsporukaByte(gFirmaGUID, Godina, "", Mjesec, VD, Vrsta, GetUser.UserID, "", IsZip, Odgovor)
            wSVC.Close()
            dt = TablicaIzBajtova(bajtovi, IsZip)
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateGridMenadzerIsporuka", ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, Odgovor)
    End Function

    ''' <summary>The helper-document headers of a year; Realizirani 0 leaves out the realized ones, 1 shows them too.</summary>
    Friend Shared Function PopulateGridZagPomocniDokumenti(ByVal Realizirani As Byte, ByVal Godina As Short) As DataTable
        Return PomDokZaglavlja(Godina, Realizirani, "PopulateGridZagPomocniDokumenti")
    End Function

    ''' <summary>The helper-document headers for the service screen (ID 1 when its "new documents" box is ticked, else 0); PrikaziRealizovane 1 shows the realized ones too.</summary>
    Friend Shared Function PopulateGridServisPomocniDokumenti(ByVal ID As Short, ByVal PrikaziRealizovane As Byte) As DataTable
        Return PomDokZaglavlja(ID, PrikaziRealizovane, "PopulateGridServisPomocniDokumenti")
    End Function

    Private Shared Function PomDokZaglavlja(ByVal ID As Integer, ByVal PrikaziRealizovane As Byte, ByVal Poziv As String) As DataTable
        Dim dt As DataTable = Nothing
        Dim IsZip As Boolean = False
        Dim sMessage As String = ""
        Dim wSVC As New CloudRMServisi3.CloudRMServisi3Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Try
            Dim bajtovi() As Byte = wSVC.PomDok_PopulateGridZag(gFirmaGUID, ID, PrikaziRealizovane, sMessage, IsZip)
            wSVC.Close()
            dt = TablicaIzBajtova(bajtovi, IsZip)
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-" & Poziv, ex.ToString)
        End Try
        Return ZaglavljaIliPoruka(dt, sMessage)
    End Function

    ''' <summary>Moves the lines StaNiz (comma-separated RMS_ID) of document ZagID to a new document; returns its ID (0 on error).</summary>
    Friend Shared Function CijepanjeDokumenta(ByVal ZagID As Integer, ByVal StaNiz As String) As Integer
        Dim NoviID As Integer = 0
        Dim sMessage As String = ""
        Dim wSVC As New CloudRM5.CloudRM5Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            NoviID = wSVC.CijepanjeDokumneta(gFirmaGUID, ZagID, StaNiz, sMessage)
            wSVC.Close()
            If Not String.IsNullOrWhiteSpace(sMessage) Then ErrorMessage(sMessage)
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-CijepanjeDokumenta", ex.ToString)
        End Try
        Return NoviID
    End Function

    ''' <summary>Marks the advance invoice AvansnaID as reversed by the new document NovaStornoID.</summary>
    Friend Sub OznaciAvansnuFakturuStorniranom(ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer)
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            JednosmjerniPoziv(Sub() wSVC.OznaciAvansnuFakturuStorniranom(gFirmaGUID, AvansnaID, NovaStornoID))
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-OznaciAvansnuFakturuStorniranom", ex.ToString)
        End Try
    End Sub

    ''' <summary>The invoices issued to the partner up to NaDan from the warehouse that can still be reversed.</summary>
    Friend Shared Function ListaFakturaZaStorniranjeZaPartnera(ByVal Partner As String, ByVal NaDan As Date, ByVal Skladiste As Short) As DataTable
        Dim ds As DataSet = Nothing
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            ds = wSVC.ListaIzdatihFakturaZaMoguciStornoZaPartnera(gFirmaGUID, Skladiste, Partner, NaDan)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-ListaFakturaZaStorniranjeZaPartnera", ex.ToString)
        End Try
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
        Return Nothing
    End Function

    ''' <summary>The lines of tender zaTender for FaktureForm, handed to the form's StavkeTenderaCallback.</summary>
    Friend Sub PovuciStavkeTendera(ByVal zaTender As Integer)
        StavkeTenderaFormi(zaTender, "PovuciStavkeTendera")
    End Sub

    ''' <summary>The lines of tender zaTender for KalkulacijeForm, handed to the form's StavkeTenderaCallback.</summary>
    Friend Sub NapuniStavkeTendera1(ByVal zaTender As Integer)
        StavkeTenderaFormi(zaTender, "NapuniStavkeTendera1")
    End Sub

    ''' <summary>The lines of tender zaTender for NarudzbeDobavForm, handed to the form's StavkeTenderaCallback.</summary>
    Friend Sub PopulateTenderiStavke2(ByVal zaTender As Integer)
        StavkeTenderaFormi(zaTender, "PopulateTenderiStavke2")
    End Sub

    ''' <summary>Loads the tender's lines on the calling thread and invokes the form's callback with them and the service's message.</summary>
    Private Sub StavkeTenderaFormi(ByVal zaTender As Integer, ByVal Poziv As String)
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = ""
        Dim wSVC As CloudRMServisi.CloudRMServisiClient = KlijentRMServisi()
        Try
            dt = wSVC.Tenderi_PopulateGridSta(gFirmaGUID, zaTender, sOdgovor) ' the contract's lines (Tenderi_LoadSta is one line by its id)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-" & Poziv, ex.ToString)
        End Try
        If dt Is Nothing Then dt = New DataTable("Tenderi")
        Try
            _ClientForm.Invoke(_callClientFinal, New Object() {dt, sOdgovor})
        Catch jkl As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>A service byte answer (zipped, or XML with its schema) as its first table; Nothing when empty.</summary>
    Private Shared Function TablicaIzBajtova(ByVal bajtovi() As Byte, ByVal IsZip As Boolean) As DataTable
        If bajtovi Is Nothing OrElse bajtovi.Length = 0 Then Return Nothing
        Dim ds As DataSet
        If IsZip Then
            ds = UnZip_MS_HDD(New IO.MemoryStream(bajtovi))
        Else
            ds = New DataSet
            ds.ReadXml(New IO.MemoryStream(bajtovi), XmlReadMode.ReadSchema)
        End If
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
        Return Nothing
    End Function

#End Region

#Region "Dopune 3"

    ''' <summary>
    ''' What PopulateGridZagPrekoKlaseThread loads (OstaliForm sets them before the thread runs):
    ''' the document kind, the period mode (0 journal, 1 month-year, 2 year), the year and the
    ''' month. Fields, not properties, so the header's column mapping does not see them.
    ''' </summary>
    Friend P01_RMS_VD As Short
    Friend P06_RMS_DDC As Short
    Friend P10_RMZ_DAT_Datum As Short
    Friend P13_RMZ_DDC As Short

    ''' <summary>
    ''' Reads the header ZagID from the service into the properties (by column name, see
    ''' PopuniSvojstvaIzReda); a service answer is shown, an unknown ID leaves the defaults.
    ''' </summary>
    Private Sub Load(ByVal ZagID As Integer)
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Dim wSVC As CloudRM.CloudRMClient = KlijentRM()
        Try
            ' Niz is the list of header ids; xTip 0 asks for headers by their own id.
            dt = wSVC.LoadZag(gFirmaGUID, ZagID.ToString, 0, sMessage)
            wSVC.Close()
            If Not String.IsNullOrWhiteSpace(sMessage) Then ErrorMessage(sMessage)
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then PopuniSvojstvaIzReda(Me, dt.Rows(0))
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-LoadZag", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The "other documents" headers of kind P01_RMS_VD of the warehouse P02_RMZ_SKLADISTE for
    ''' the period in P06_RMS_DDC (mode), P10_RMZ_DAT_Datum (year) and P13_RMZ_DDC (month), handed
    ''' to CallClientCallback on ClientForm's thread; runs on a background thread.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseThread()
        VratiGodine(PopulateGridZagOstali(CStr(P02_RMZ_SKLADISTE), P01_RMS_VD, P06_RMS_DDC, P10_RMZ_DAT_Datum, P13_RMZ_DDC))
    End Sub

    ''' <summary>
    ''' Posts the documents in DTKnjizi (ID, DATUM, PARTNER, SKLADISTE) of kind VD to the journal
    ''' VN/Nalog of DatumNaloga (Knjizenje_Robno); returns the posted documents, sMessage the
    ''' service's answer (empty when all went well).
    ''' </summary>
    Friend Shared Function Knjizi_Robno(ByVal DTKnjizi As DataTable, ByVal VD As VrsteDokumenata, ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal Opis As String,
                                        ByVal knjiziGK As Boolean, ByVal AzurirajVPCMPC As Boolean, ByVal ZbirnoKnjizenje As Boolean, ByVal IsHotel As Short, ByRef sMessage As String) As DataTable
        Dim proknjizeno As DataTable = Nothing
        Dim wSVC As New CloudRM6.CloudRM6Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM6"))
        Try
            proknjizeno = wSVC.Knjizenje_Robno(gFirmaGUID, DTKnjizi, CShort(VD), VN, Nalog, DatumNaloga, Opis, 0, 0, knjiziGK, "", AzurirajVPCMPC, ZbirnoKnjizenje, IsHotel, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            sMessage = ex.Message
            Call GlobalServiceMessage("classRMZag-Knjizi_Robno", ex.ToString)
        End Try
        Return proknjizeno
    End Function

    ''' <summary>
    ''' The number the next invoice of the warehouse and kind gets in that year, from the POS's
    ''' local database: the highest numeric RMZ_DOK plus one, six digits ("000001" for the first
    ''' or on error). isFU and RRPrefix are taken as DajMiNoviBrojFakture takes them; the local
    ''' database holds only the till's goods invoices, so they do not enter the query.
    ''' </summary>
    Friend Function DajMiNoviBrojFakture_LokalniSQL_POS(ByVal Skladiste As Short, ByVal Godina As Short, ByVal VD As Short, Optional ByVal isFU As Boolean = False, Optional ByVal RRPrefix As String = "") As String
        Dim rez1 As String = "000001"
        Dim cnPos As New SqlClient.SqlConnection(GetDBLokalniPOS())
        Dim sqlQuery As String
        sqlQuery = "SET NOCOUNT ON " & vbNewLine
        ' Only numbers made of digits count; the CASE keeps the cast away from any other text.
        sqlQuery = sqlQuery & "SELECT ISNULL(MAX(CASE WHEN RMZ_DOK <> '' AND RMZ_DOK NOT LIKE '%[^0-9]%' THEN CAST(RMZ_DOK AS INT) END), 0) + 1 FROM dbo.tblRMZag " & vbNewLine
        sqlQuery = sqlQuery & "WHERE (RMZ_SKLADISTE = @Skladiste) AND (RMZ_VD = @VD) AND (YEAR(RMZ_DATDOK) = @Godina) " & vbNewLine
        Dim sqlComm As New SqlClient.SqlCommand(sqlQuery, cnPos)
        sqlComm.CommandType = CommandType.Text
        sqlComm.Parameters.Add("@Skladiste", SqlDbType.SmallInt).Value = Skladiste
        sqlComm.Parameters.Add("@VD", SqlDbType.SmallInt).Value = VD
        sqlComm.Parameters.Add("@Godina", SqlDbType.Int).Value = Godina
        Try
            cnPos.Open()
            rez1 = CInt(sqlComm.ExecuteScalar()).ToString("000000")
            sqlComm.Dispose()
        Catch ex As Exception
            Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        Finally
            If cnPos.State = ConnectionState.Open Then cnPos.Close()
            cnPos.Dispose()
        End Try
        Return rez1
    End Function

    ''' <summary>Writes the fiscal receipt number the printer gave into the invoice header FazID of the POS's local database.</summary>
    Friend Shared Sub Faktura_UbaciBF_LokalniSQL_POS(ByVal FazID As Integer, ByVal BF As String)
        Dim cnPos As New SqlClient.SqlConnection(GetDBLokalniPOS())
        Dim sqlComm As New SqlClient.SqlCommand("SET NOCOUNT ON " & vbNewLine & "UPDATE dbo.tblRMZag SET RMZ_BF = @BF WHERE (RMZ_ID = @ID) ", cnPos)
        sqlComm.CommandType = CommandType.Text
        sqlComm.Parameters.Add("@BF", SqlDbType.NVarChar).Value = BF
        sqlComm.Parameters.Add("@ID", SqlDbType.Int).Value = FazID
        Try
            cnPos.Open()
            sqlComm.ExecuteNonQuery()
            sqlComm.Dispose()
        Catch ex As Exception
            Call GlobalServiceMessage("classRMZag-Faktura_UbaciBF_LokalniSQL_POS", ex.ToString)
        Finally
            If cnPos.State = ConnectionState.Open Then cnPos.Close()
            cnPos.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Carries the helper documents NizPom ("PZ_ID|bit" pairs) into the document ZagID (0: a new
    ''' one) of kind VD in the warehouse; returns "" when the service took it, else its refusal
    ''' or the error. sMessage gets the service's notes.
    ''' </summary>
    Friend Shared Function PomDok_Servis(ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean,
                                         ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByRef sMessage As String) As String
        Dim odgovor As String
        Dim wSVC As New CloudRMServisi3.CloudRMServisi3Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Try
            odgovor = wSVC.PomDok_Servis(gFirmaGUID, ZagID, VD, Sklad, VS, NizPom, IsNovi, isBrisiStavke, isPoBarKodovima, ZagID2, Sklad2, isPotvrdjeno, sMessage)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            odgovor = ex.Message
            Call GlobalServiceMessage("classRMZag-PomDok_Servis", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then ErrorMessage(odgovor)
        Return NullToPrazno(odgovor)
    End Function

    ''' <summary>
    ''' Fills the MRU box with the titles (UG_NASLOV) of the customers' and suppliers' contracts,
    ''' last used first, each once (CloudRMServisi7 UgovoriKupacaDobav_MRU).
    ''' </summary>
    Friend Shared Sub PopulateMRUNaslovaNaUgovorima(ByVal mru As DevExpress.XtraEditors.MRUEdit)
        Dim wSVC As New CloudRMServisi7.CloudRMServisi7Client
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
        Try
            Dim ds As DataSet = wSVC.UgovoriKupacaDobav_MRU(gFirmaGUID)
            wSVC.Close()
            mru.Properties.Items.Clear()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Contains("UG_NASLOV") Then
                For Each r As DataRow In ds.Tables(0).Rows
                    Dim naslov As String = NullToPrazno(r("UG_NASLOV")).Trim
                    If naslov <> "" AndAlso Not mru.Properties.Items.Contains(naslov) Then mru.Properties.Items.Add(naslov)
                Next
            End If
        Catch ex As Exception
            wSVC.Abort()
            Call GlobalServiceMessage("classRMZag-PopulateMRUNaslovaNaUgovorima", ex.ToString)
        End Try
    End Sub

    ''' <summary>The VAT book (KIF) of this header.</summary>
    Friend Function GetKnjigaKIF() As Short
        Return P23_RMZ_PDVKNJIGA
    End Function

    ''' <summary>
    ''' The lines of tender zaTender for RMNarudzbeKupacaForm, loaded on the calling thread and
    ''' handed to the form's StavkeTenderaCallback, which keeps them as its dtTenderi.
    ''' </summary>
    Friend Sub ListStavkeTendera(ByVal Forma As DevExpress.XtraEditors.XtraForm, ByVal Poziv As String, ByVal Tip As Short, ByVal zaTender As Integer, ByVal Partner As String, ByVal PartnerJIB As String,
                                 ByVal BrojKonta As Integer, ByVal KnjigaKIF As Short, ByVal dtTenderi As DataTable)
        StavkeTenderaFormi(zaTender, Poziv)
    End Sub

#End Region

End Class
