' Resolves a typed or scanned code to an article record from the in-memory caches, and sends
' price-list changes to the CloudRMServisi WCF service. GetArtikalNameEx reads
' classArtikal.cacheArtikli, classArtikal.cacheArtikalBarkodovi and cacheSkladCijene, which must
' already be loaded, and fills one ArtikalStruktura for its caller. The Servisi_ functions send a
' whole DataTable for one bulk price operation and return an Integer that is zeroed whenever the
' service answers with a message, while the CD_ members send a single article update or an import.
' Every service member builds its own client with the auto-login credentials and the configured
' endpoint, closes it after a successful call, aborts it otherwise, and reports problems through
' WarningMessage or GlobalServiceMessage instead of throwing.
Imports LineWin.CloudRMServisi

Partial Public Class classCjenovnik
    Implements IDisposable

#Region "CloudServisi"
    ''' <summary>
    ''' A leading character picks the search: "/" searches by catalogue number, "*" tries barcode,
    ''' then code, then catalogue number, "-" searches by exact name, and anything else tries code,
    ''' catalogue number, then barcode. The code found is then checked against the price row for
    ''' iKonto (or the article's own active flag when iKonto is 0), and the article, price and
    ''' barcode data are copied into the result.
    ''' </summary>
    Friend Shared Function GetArtikalNameEx(Ulaz As String, iKonto As Integer, Optional SamoAktivneSifre As Boolean = False) As ArtikalStruktura

        ' When this is False the lookup is skipped and the result keeps only the empty values set
        ' for blank input.
        Dim nRECORDS As Boolean = True
        Dim iTipBarKoda As Short = 0
        Dim sArtSifra As String = String.Empty
        'Barkod vars
        Dim NadjenPoBarKodu As Boolean = False
        Dim BarKodPronadjeni As String = String.Empty
        Dim Kolicina As Decimal = 0
        ' A barcode row with no multiplier leaves this at 1, so callers can always multiply a
        ' quantity by it.
        Dim multiplikator As Integer = 1
        Dim sTrazeniArtikal As String = String.Empty
        ' The result starts as the default value; any field not assigned on the path taken keeps
        ' that default.
        Dim xArtKolekcija As ArtikalStruktura = Nothing

        ' Set only when the code was matched through the barcode cache; the barcode block near the
        ' end relies on it.
        Dim xArtRED As DataRow = Nothing
        Dim sArtikliFILTER As DataView
        Dim xRed As DataRow
        Dim xRowskolekcija() As DataRow

        Dim sSifraArtikla As String = String.Empty

        ' With VB string comparison, Nothing equals String.Empty, so a null input also takes this
        ' branch.
        If Ulaz = String.Empty Then
            xArtKolekcija.Sifra = String.Empty
            xArtKolekcija.Naziv = String.Empty
            xArtKolekcija.NazivZaLablu = String.Empty
            xArtKolekcija.NadjenPoBarKodu = False
            xArtKolekcija.BarKodPronadjeni = String.Empty
            xArtKolekcija.GrupaID = -1
            xArtKolekcija.GrupaNaziv = String.Empty
            nRECORDS = False
        End If

        If nRECORDS = True Then
            ' Apostrophes are removed because Ulaz is placed inside single quotes in the filter
            ' expressions below; for example, O'Neil becomes ONeil.
            Ulaz = Ulaz.Replace("'", "")
            ' iTipBarKoda records which prefix was used (0 none, 1 "/", 2 "*", 3 "-"), and the
            ' prefix is stripped before searching.
            Select Case Ulaz.Substring(0, 1)
                Case "/"
                    iTipBarKoda = 1
                    Ulaz = Ulaz.Substring(1) 'prvo slovo '/' 
                    'PIC/BRAND/MJ (mailom od 28.09.2012)
                    sArtikliFILTER = New DataView(classArtikal.cacheArtikli, String.Format("ART_KATBR='{0}'", Ulaz), "ART_SIFRA", DataViewRowState.CurrentRows)
                    If Not sArtikliFILTER Is Nothing AndAlso sArtikliFILTER.Count > 0 Then
                        sSifraArtikla = CStr(sArtikliFILTER(0)("ART_SIFRA"))
                    End If

                    ' Dispose runs whether or not a row matched; the view is not needed after the
                    ' code is read.
                    sArtikliFILTER.Dispose() : sArtikliFILTER = Nothing

                Case "*"
                    iTipBarKoda = 2
                    Ulaz = Ulaz.Substring(1)
                    'Iz cacheBarkod
                    xRed = classArtikal.cacheArtikalBarkodovi.Rows.Find(Ulaz)
                    If Not xRed Is Nothing Then
                        sSifraArtikla = CStr(xRed("ART_SIFRA"))
                        xArtRED = classArtikal.cacheArtikalBarkodovi.Rows.Find(Ulaz)
                        Exit Select
                    End If

                    'Iz cacheArtikli po sifri
                    xRed = classArtikal.cacheArtikli.Rows.Find(Ulaz)
                    If Not xRed Is Nothing Then
                        sSifraArtikla = CStr(xRed("ART_SIFRA"))
                        Exit Select
                    End If

                    'Iz cacheArtikli po katbr
                    xRowskolekcija = classArtikal.cacheArtikli.Select(String.Format("ART_KATBR='{0}'", Ulaz))
                    If xRowskolekcija.Length > 0 Then
                        sSifraArtikla = CStr(xRowskolekcija(0)("ART_SIFRA"))
                    End If

                Case "-"
                    iTipBarKoda = 3
                    Ulaz = Ulaz.Substring(1)

                    'PIC/NAZIV/MJ - trazi po nazivu
                    sArtikliFILTER = New DataView(classArtikal.cacheArtikli, String.Format("ART_NAZIV='{0}'", Ulaz), "ART_SIFRA", DataViewRowState.CurrentRows)
                    If Not sArtikliFILTER Is Nothing AndAlso sArtikliFILTER.Count > 0 Then
                        sSifraArtikla = CStr(sArtikliFILTER(0)("ART_SIFRA"))
                    End If

                    sArtikliFILTER.Dispose() : sArtikliFILTER = Nothing

                Case Else
                    ' Without a prefix the order is code, catalogue number, barcode, which is the
                    ' reverse of "*": a value that is both an article code and a barcode resolves
                    ' as the code here, and as the barcode with "*".
                    xRed = classArtikal.cacheArtikli.Rows.Find(Ulaz)
                    If xRed Is Nothing Then
                        'Tražim artikal po katalockom broju
                        xRowskolekcija = classArtikal.cacheArtikli.Select(String.Format("ART_KATBR='{0}'", Ulaz))
                        If xRowskolekcija.Length = 0 Then
                            xRed = classArtikal.cacheArtikalBarkodovi.Rows.Find(Ulaz)
                            If Not xRed Is Nothing Then
                                sSifraArtikla = CStr(xRed("ART_SIFRA"))
                                xArtRED = xRed
                            End If
                        Else
                            sSifraArtikla = CStr(xRowskolekcija(0)("ART_SIFRA"))
                        End If
                    Else
                        sSifraArtikla = CStr(xRed("ART_SIFRA"))

                    End If

            End Select

            ' No search matched, so only empty fields are returned and no price lookup is done.
            If sSifraArtikla = String.Empty Then
                xArtKolekcija.Sifra = String.Empty
                xArtKolekcija.Naziv = String.Empty
                xArtKolekcija.NazivZaLablu = String.Empty
                xArtKolekcija.NadjenPoBarKodu = False
                xArtKolekcija.BarKodPronadjeni = String.Empty
                xArtKolekcija.GrupaID = -1
                xArtKolekcija.GrupaNaziv = String.Empty
                Return xArtKolekcija
            End If

            Dim xCijeneRow As DataRow = Nothing

            Dim xArtRow As DataRow = Nothing
            ' Dim xkey(1) gives two elements, 0 and 1, matching the two-column key of
            ' cacheSkladCijene in konto, code order; swapping them would make Find miss.
            Dim xkey(1) As String

            'TRAZIM ARTIKAL
            xkey(0) = CStr(iKonto)
            xkey(1) = sSifraArtikla
            ' The article row is fetched again by its final code, because the code may have come
            ' from a barcode row or a filtered row, not from the article table.
            xArtRow = classArtikal.cacheArtikli.Rows.Find(sSifraArtikla)

            ' With a non-zero konto, a price row for that konto is required; with konto 0, only
            ' the article's own ART_AKTIVNO flag is checked.
            If iKonto <> 0 Then
                xCijeneRow = cacheSkladCijene.Rows.Find(xkey)

                ' No price row for this konto: the caller gets the code but an empty Naziv.
                If xCijeneRow Is Nothing Then
                    xArtKolekcija.Sifra = sSifraArtikla
                    xArtKolekcija.Naziv = String.Empty
                    xArtKolekcija.NazivZaLablu = String.Empty
                    xArtKolekcija.NadjenPoBarKodu = False
                    xArtKolekcija.BarKodPronadjeni = String.Empty
                    xArtKolekcija.GrupaID = -1
                    xArtKolekcija.GrupaNaziv = String.Empty
                    Return xArtKolekcija
                Else
                    ' Unlike the missing-price return above, this one sets NadjenPoBarKodu to
                    ' True, so a caller can tell an inactive price row from a missing one by that
                    ' flag.
                    If SamoAktivneSifre AndAlso xCijeneRow("SKC_AKTIVNO") = 0 Then
                        xArtKolekcija.Sifra = sSifraArtikla
                        xArtKolekcija.Naziv = String.Empty
                        xArtKolekcija.NazivZaLablu = String.Empty
                        xArtKolekcija.NadjenPoBarKodu = True
                        xArtKolekcija.BarKodPronadjeni = String.Empty
                        xArtKolekcija.GrupaID = -1
                        xArtKolekcija.GrupaNaziv = String.Empty
                        Return xArtKolekcija
                    End If
                End If
            Else
                ' With konto 0, inactive articles are rejected whatever SamoAktivneSifre says.
                If Not xArtRow Is Nothing AndAlso xArtRow("ART_AKTIVNO") = 0 Then
                    xArtKolekcija.Sifra = sSifraArtikla
                    xArtKolekcija.Naziv = String.Empty
                    xArtKolekcija.NazivZaLablu = String.Empty
                    xArtKolekcija.NadjenPoBarKodu = False
                    xArtKolekcija.BarKodPronadjeni = String.Empty
                    xArtKolekcija.GrupaID = -1
                    xArtKolekcija.GrupaNaziv = String.Empty
                    Return xArtKolekcija
                End If
            End If

            ' If the code came from the barcode cache but has no article row, this block is
            ' skipped and the result is returned with Sifra and the other fields left at their
            ' defaults.
            If Not xArtRow Is Nothing Then
                xArtKolekcija.Sifra = sSifraArtikla
                xArtKolekcija.Vrsta = CStr(xArtRow("ART_VRSTA"))
                xArtKolekcija.JM = NullToPrazno(xArtRow("ART_JM"))

                xArtKolekcija.KatBr = NullToPrazno(xArtRow("ART_KATBR"))
                xArtKolekcija.Pakovanje = FMDec(NullToNula(xArtRow("ART_PAKOVANJE")), 0)
                xArtKolekcija.GrupaID = CInt(xArtRow("ART_GRUPA"))

                xArtKolekcija.GrupaNaziv = NullToPrazno(xArtRow("AGP_NAZIV"))

                xArtKolekcija.Zapremina = NullToNula(xArtRow("ART_ZAPREMINA"))
                xArtKolekcija.MasaBruto = NullToNula(xArtRow("ART_MASABRUTO"))
                xArtKolekcija.Masa = NullToNula(xArtRow("ART_MASA"))
                xArtKolekcija.CarinskaTarifa = NullToPrazno(xArtRow("ART_CARINSKATARIFA"))
                xArtKolekcija.Trosarina = NullToNula(xArtRow("ART_TROSARINA"))
                xArtKolekcija.Garancija = NullToPrazno(xArtRow("ART_GARANCIJA"))
                xArtKolekcija.DodatniOpisStavke = NullToPrazno(xArtRow("ART_NAZIV2"))
                xArtKolekcija.DaniTrajanja = NullToInt32(xArtRow("ART_DANITRAJANJA"))

                ' Label example: name Mlijeko, unit L, catalogue number 123, group Mlijecni and
                ' packing 12 give "Mlijeko (L) - 123 (Mlijecni) #12#". Blank parts are left out,
                ' except the packing, which shows as #0# when null.
                sTrazeniArtikal = NullToPrazno(xArtRow("ART_NAZIV"))
                xArtKolekcija.Naziv = sTrazeniArtikal
                If Not String.IsNullOrWhiteSpace(NullToPrazno(xArtRow("ART_JM"))) Then sTrazeniArtikal &= " (" & xArtRow("ART_JM") & ")"
                If Not String.IsNullOrWhiteSpace(NullToPrazno(xArtRow("ART_KATBR"))) Then sTrazeniArtikal &= " - " & xArtRow("ART_KATBR")
                If Not String.IsNullOrWhiteSpace(NullToPrazno(xArtRow("AGP_NAZIV"))) Then sTrazeniArtikal &= " (" & xArtRow("AGP_NAZIV") & ")"
                sTrazeniArtikal &= " #" & FormatNumber(NullToNula(xArtRow("ART_PAKOVANJE")), 0) & "#"

                ' Price and POS fields are filled only for a non-zero konto; the earlier return
                ' guarantees xCijeneRow is not Nothing here.
                If iKonto <> 0 Then


                    If Not String.IsNullOrWhiteSpace(NullToPrazno(xCijeneRow("SKC_OPIS"))) Then sTrazeniArtikal &= " ..:" & xCijeneRow("SKC_OPIS") & ":.."

                    xArtKolekcija.LokacijaOpis = NullToPrazno(xCijeneRow("SKC_OPIS"))
                    ' These three price columns are converted directly, so they must hold values;
                    ' the columns after them go through NullToNula and read as 0 when null.
                    xArtKolekcija.NC = CDec(xCijeneRow("SKC_NC"))
                    xArtKolekcija.VPC = CDec(xCijeneRow("SKC_CIJENABEZ"))
                    xArtKolekcija.MPC = CDec(xCijeneRow("SKC_CIJENASA"))
                    xArtKolekcija.FiksnaCijena = NullToNula(xCijeneRow("SKC_POS_APOTEKACIJENABEZ"))
                    xArtKolekcija.UdioZavoda = NullToNula(xCijeneRow("SKC_POS_UDIOZAVODA"))



                    xArtKolekcija.Tarifa = CStr(xArtRow("ART_TARIFA"))
                    ' The tax rate from classTarife.GetTarifaPosto is stored as text.
                    xArtKolekcija.PorezPos = CStr(classTarife.GetTarifaPosto((CStr(xArtRow("ART_TARIFA")))))
                    'POS
                    xArtKolekcija.Marka = NullToPrazno(xArtRow("ART_MARKA"))
                    xArtKolekcija.Rang = NullToPrazno(xArtRow("ART_RANG"))
                    xArtKolekcija.Brend = NullToPrazno(xArtRow("ART_BREND"))
                    xArtKolekcija.Proizvodjac = NullToPrazno(xArtRow("ART_PROIZVID"))
                    xArtKolekcija.POS_PLUKase = NullToInt32(xArtRow("ART_POS_PLUKASE")) 'ADO.PosAltCode

                    'IZ CIJENE
                    If Not IsDBNull(xCijeneRow("SKC_ROKDATUM")) Then
                        xArtKolekcija.RokTrajanja = CDate(xCijeneRow("SKC_ROKDATUM"))
                    Else
                        xArtKolekcija.RokTrajanja = Nothing
                    End If

                    ' Discount fields are reset only on the konto path; with konto 0 they keep
                    ' their defaults.
                    xArtKolekcija.PopustOpis = String.Empty
                    xArtKolekcija.PopustRacunica = String.Empty
                    xArtKolekcija.PopustPos = 0

                    xArtKolekcija.MinimalnaMarza = FMDec(NullToNula(xCijeneRow("SKC_MINMARZA")), gZ + 1)
                End If
                xArtKolekcija.NazivZaLablu = sTrazeniArtikal

                'Za pronalaženje barkoda postavljeni si iTipBarKoda = 0
                'ili iTipBarKoda = 2 i u slučaju da je iTipBarKoda = 2
                'tek sada se vadi sifra iirgano na osnovu barkoda(samo
                'iirgan barkod, a ne i osnovna šifra).

                If (iTipBarKoda = 0 Or iTipBarKoda = 2) AndAlso xArtRED IsNot Nothing AndAlso NullToPrazno(xArtRED("ART_BARKOD")) = Ulaz Then
                    NadjenPoBarKodu = True
                    BarKodPronadjeni = CStr(xArtRED("ART_BARKOD"))
                    ' The ART_POPUST value of the barcode row is kept in Kolicina and ends up in
                    ' PopustBarKoda.
                    multiplikator = Convert.ToInt32(NullToNula(xArtRED("ART_MULTIPLIKATOR")))
                    Kolicina = NullToNula(xArtRED("ART_POPUST"))
                    ' A stored multiplier of 0 (or null, through NullToNula) is treated as 1.
                    If multiplikator = 0 Then multiplikator = 1
                End If
                ' These four fields are written for every found article; without a barcode match
                ' they are False, empty, 1 and 0.
                xArtKolekcija.NadjenPoBarKodu = NadjenPoBarKodu
                xArtKolekcija.BarKodPronadjeni = BarKodPronadjeni
                xArtKolekcija.Multiplikator = multiplikator
                xArtKolekcija.PopustBarKoda = Kolicina
            End If
        End If
        ' Also reached for blank input, where only the empty fields set at the start are returned.
        Return xArtKolekcija
    End Function

    ''' <summary>
    ''' Sends the table to the service's price-copy operation and returns the Integer result, or 0
    ''' when the service answers with a message or the call fails.
    ''' </summary>
    Friend Function Servisi_KopiranjeCijena(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint is resolved through Get_BL_Service_URI on every call, so a changed
        ' configuration is picked up without restarting.
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            ' iUspject starts at 0 and is passed to the call together with the company GUID and
            ' the table.
            sPoruka = apiServis.SkladCijene_Servis_KopirajCijene(gFirmaGUID, xDT, iUspject)

            ' Any returned message is shown to the user and forces the result to 0, so callers
            ' treat a message as no success.
            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            ' Close is inside the Try so that a failing Close is also caught, leaving bOK False.
            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-Kopiranje Cijena", xerr.ToString)

        Finally
            ' Abort is used when the call or Close failed, because Close on a faulted WCF channel
            ' would throw again.
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Same pattern as Servisi_KopiranjeCijena, calling the margin operation and logging under its
    ''' own label.
    ''' </summary>
    Friend Function Servisi_Marza(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            sPoruka = apiServis.SkladCijene_Servis_Marza(gFirmaGUID, xDT, iUspject)

            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-ServisiMarza", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Same pattern, calling the price-change operation; the log label names the method.
    ''' </summary>
    Friend Function Servisi_PromjenaCijene(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            sPoruka = apiServis.SkladCijene_Servis_PromjenaCijene(gFirmaGUID, xDT, iUspject)

            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-Servisi_PromjenaCijene", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Same pattern, calling the minimum-margin operation.
    ''' </summary>
    Friend Function Servisi_MinMarza(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            sPoruka = apiServis.SkladCijene_Servis_MinMarza(gFirmaGUID, xDT, iUspject)

            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-ServisiMinMarza", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Same pattern, calling the service's Atraktivni operation.
    ''' </summary>
    Friend Function Servisi_Aktraktivni(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            sPoruka = apiServis.SkladCijene_Servis_Atraktivni(gFirmaGUID, xDT, iUspject)

            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-Servisi_Atraktivni", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Same pattern, calling the activate/deactivate operation.
    ''' </summary>
    Friend Function Servisi_AktivirajDeaktiviraj(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            sPoruka = apiServis.SkladCijene_Servis_AktivirajDeaktiviraj(gFirmaGUID, xDT, iUspject)

            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-Servisi_AktivirajDeaktiviraj", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Same pattern, calling the service's Sperovanje operation.
    ''' </summary>
    Friend Function Servisi_Sperovanje(xDT As DataTable) As Integer
        Dim iUspject As Integer = 0
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim bOK As Boolean = False
        Dim sPoruka As String = String.Empty

        Try
            sPoruka = apiServis.SkladCijene_Servis_Sperovanje(gFirmaGUID, xDT, iUspject)

            If Not String.IsNullOrEmpty(sPoruka) Then
                WarningMessage(sPoruka)
                iUspject = 0
            End If

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-Servisi_Sperovanje", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        Return iUspject
    End Function
    ''' <summary>
    ''' Updates one price-list row, identified by iid, with code, status and NC; nothing is
    ''' returned, and any message from the service is only shown to the user.
    ''' </summary>
    Friend Shared Sub CD_AzurirajJedanArtikal_SifraNCStatus(iid As Integer, sifra As String, Status As Short, NC As Decimal)

        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim sPoruka As String = String.Empty
        Dim bOK As Boolean = False

        Try
            ' If this call throws, sPoruka stays empty, so only the logged exception reports the
            ' failure.
            sPoruka = apiServis.CD_AzurirajJedanArtikal_Sifra_NC_status(gFirmaGUID, iid, sifra, Status, NC)

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-CD_AzurirajJedanArtikal_SifraNCStatus", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        ' The message is shown after the Try, so a message the service returned is still shown
        ' even if Close failed afterwards.
        If Not String.IsNullOrEmpty(sPoruka) Then
            WarningMessage(sPoruka)
            Return
        End If
    End Sub
    ''' <summary>
    ''' Updates only the code and status of one price-list row, with the same client handling and
    ''' message rules as the method above.
    ''' </summary>
    Friend Shared Sub CD_AzurirajSamoSifru_i_Status(iID As Integer, Sifra As String, Status As Short)
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim sPoruka As String = String.Empty
        Dim bOK As Boolean = False

        Try
            sPoruka = apiServis.CD_AzurirajSamoSifru_i_Status(gFirmaGUID, iID, Sifra, Status)

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-CD_AzurirajSamoSifru_i_Status", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        If Not String.IsNullOrEmpty(sPoruka) Then
            WarningMessage(sPoruka)
            Return
        End If
    End Sub
    ''' <summary>
    ''' Sends every edited value of one price-list row in one call; failures are logged and messages
    ''' are shown, and the caller gets no result.
    ''' </summary>
    Friend Shared Sub CD_AzurirajSamoJedanArtikalCjenovnika(iId As Integer, Sifra As String, Naziv As String, NCNeto As Decimal, PopustPos As Decimal, Marza As Decimal, VPC As Decimal, MPC As Decimal, status As Short)
        'AZURIRANJE JEDNOG ARTIKLA CIJENOVNIKA
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim sPoruka As String = String.Empty
        Dim bOK As Boolean = False

        Try
            sPoruka = apiServis.CD_AzuriranjeJednogArtikla(gFirmaGUID, iId, Sifra, Naziv, NCNeto, PopustPos, Marza, VPC, MPC, status)

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-AzurirajSamoJedanArtikalCjenovnika", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        If Not String.IsNullOrEmpty(sPoruka) Then
            WarningMessage(sPoruka)
            Return
        End If
    End Sub
    ''' <summary>
    ''' Sends an import table for one supplier and returns the service's message, which is empty
    ''' both on success and when the call threw.
    ''' </summary>
    Friend Shared Function CD_Import(DT As DataTable, SifraDobavljaca As String) As String
        'SPROVODJENJE IMPORTA PROMJENE CIJENA POSTOJEĆIH ŠIFARA U CIJENOVNIKU
        Dim apiServis As New CloudRMServisiClient
        apiServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        apiServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        apiServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))


        Dim sPoruka As String = String.Empty
        Dim bOK As Boolean = False

        Dim xDS As New DataSet("CDImport")
        ' A copy of the caller's table is wrapped in a DataSet named CDImport, because the service
        ' takes a DataSet and a DataTable can belong to only one DataSet; the caller's table is
        ' left untouched.
        xDS.Tables.Add(DT.Copy)

        Try
            sPoruka = apiServis.CD_Import(gFirmaGUID, xDS, SifraDobavljaca) 'TABELA VEĆ POSIJANA SA IMPORT FUNKCIJAMA

            apiServis.Close()
            bOK = True

        Catch xerr As System.Exception
            GlobalServiceMessage("classCjenovnik-CD_Import", xerr.ToString)

        Finally
            If bOK = False Then apiServis.Abort()
        End Try

        ' The wrapper and its copied table are released here, after the call.
        xDS.Clear() : xDS.Dispose()

        ' Callers must read this string themselves; unlike the other members, this one does not
        ' show it in a warning.
        Return sPoruka
    End Function
#End Region


End Class
