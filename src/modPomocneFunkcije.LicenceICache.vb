' Helpers shared through this partial module. The named licence checks each pass a fixed option
' name to ImaLicencu. Other routines keep a per-company XML cache and fiscal settings file under
' gMyDocFolder plus gFirmaGUID, queue code tables that are not yet loaded, build the local POS
' connection string, and save or remove company settings through the service client. The rest show
' dialogs and load hotel and vehicle-service defaults into module globals. Most results go into
' shared globals (gHotel_*, Fisk*G, gServisiVozilaObjekatID, gInputFormOdogovor) that callers read
' afterwards, so gFirmaGUID and gMyDocFolder must be set before the cache or fiscal routines run.
Imports System.IO
Imports System.ServiceModel
Imports Microsoft.Win32

Partial Module modPomocneFunkcije

#Region " Licence "

    ' Svaka opcija vrijedi samo ako je licenca firme (PostaviLicencu) sadrzi.
    Friend Function ImaLicencuCyteRen() As Boolean
        ' Each wrapper only fixes the option string passed to ImaLicencu, and several strings
        ' differ from the function name: ImaLicencuCjenovnikaSamoAktivni asks for
        ' "CjenovnikSamoAktivni", ImaLicencuSLobodnihUgovora for "SlobodniUgovori" and
        ' ImaLicencuZaPumpe for "Pumpe", so search by the string when tracing an option.
        Return ImaLicencu("CyteRen")
    End Function
    Friend Function ImaLicencuLomPoslova() As Boolean
        Return ImaLicencu("LomPoslova")
    End Function
    Friend Function ImaLicencuElektronskeFakture() As Boolean
        Return ImaLicencu("ElektronskeFakture")
    End Function
    Friend Function ImaLicencuZENDELOR() As Boolean
        Return ImaLicencu("ZENDELOR")
    End Function
    Friend Function ImaLicencuBraravik() As Boolean
        Return ImaLicencu("Braravik")
    End Function
    Friend Function ImaLicencuPotrosackeKartice() As Boolean
        Return ImaLicencu("PotrosackeKartice")
    End Function
    Friend Function ImaLicencuJaldaVan() As Boolean
        Return ImaLicencu("JaldaVan")
    End Function
    Friend Function ImaLicencuSofaMM() As Boolean
        Return ImaLicencu("SofaMM")
    End Function
    Friend Function ImaBeldeliaLicencu() As Boolean
        Return ImaLicencu("Beldelia")
    End Function
    Friend Function ImaLicencuUpravitelja() As Boolean
        Return ImaLicencu("Upravitelj")
    End Function
    Friend Function ImaLicencuSTATPrivate() As Boolean
        Return ImaLicencu("STATPrivate")
    End Function
    Friend Function ImaLicencuPelriTec() As Boolean
        Return ImaLicencu("PelriTec")
    End Function
    Friend Function ImaLicencuLoyaltyTabCO() As Boolean
        Return ImaLicencu("LoyaltyTabCO")
    End Function
    Friend Function ImaLicencuCjenovnikaSamoAktivni() As Boolean
        Return ImaLicencu("CjenovnikSamoAktivni")
    End Function
    Friend Function ImaLicencuCipeleSlobodno() As Boolean
        Return ImaLicencu("CipeleSlobodno")
    End Function
    Friend Function ImaLicencuMABO() As Boolean
        Return ImaLicencu("MABO")
    End Function
    Friend Function ImaLicencuSLobodnihUgovora() As Boolean
        Return ImaLicencu("SlobodniUgovori")
    End Function
    Friend Function ImaLicencuQuararix() As Boolean
        Return ImaLicencu("Quararix")
    End Function
    Friend Function ImaLicencuZaPumpe() As Boolean
        Return ImaLicencu("Pumpe")
    End Function
    Friend Function ImaEnterpriseLicencu() As Boolean
        Return ImaLicencu("Enterprise")
    End Function
    Friend Function ImaLicencuLorretia() As Boolean
        Return ImaLicencu("Lorretia")
    End Function
    Friend Function ImaLicencuPRIBEZA() As Boolean
        Return ImaLicencu("PRIBEZA")
    End Function
    Friend Function ImaLicencuFiskalizacija() As Boolean
        Return ImaLicencu("Fiskalizacija")
    End Function
    Friend Function ImaLicencuEvsazaKartice() As Boolean
        Return ImaLicencu("EvsazaKartice")
    End Function
    Friend Function ImaLicencuPeltaVik() As Boolean
        Return ImaLicencu("PeltaVik")
    End Function

#End Region

#Region " Lokalni kes "

    ''' <summary>
    ''' No separator is inserted between gMyDocFolder and gFirmaGUID, so gMyDocFolder must end with
    ''' a backslash; with "C:\Docs\" and GUID "abc", Ime "RM" gives "C:\Docs\abc\RM.xml".
    ''' </summary>
    Private Function FajlKesa(ByVal Ime As String) As String
        Return String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, Ime)
    End Function

    ''' <summary>
    ''' Snima offline kes (RM, tblGKMaster, tblSSMaster) u folder firme.
    ''' </summary>
    Friend Sub XML_Sync(ByVal Ime As String)
        ' WriteXml does not create missing directories, so the company folder has to exist before
        ' any write below.
        Folder_Structure()
        Try
            ' A name other than the three cases writes nothing and logs nothing.
            Select Case Ime
                Case "RM"
                    ' WriteSchema stores the schema with the data so XML_Cache can reload it with
                    ' ReadSchema and get the same column types back.
                    classRMOffLine.cachoRM.WriteXml(FajlKesa(Ime), XmlWriteMode.WriteSchema)
                Case "tblGKMaster"
                    classGKDnevni.cachoGKMaster.WriteXml(FajlKesa(Ime), XmlWriteMode.WriteSchema)
                Case "tblSSMaster"
                    classSSDnevni.cachoSSMaster.WriteXml(FajlKesa(Ime), XmlWriteMode.WriteSchema)
            End Select
        Catch ex As Exception
            ' Failures are only logged, not rethrown, so the caller cannot tell whether the file
            ' was refreshed and an older file may remain.
            ErrorLog("XML_Sync", Ime, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Cita snimljeni offline kes; Nothing ako ga nema.
    ''' </summary>
    Friend Function XML_Cache(ByVal Ime As String) As DataSet
        Dim fajl As String = FajlKesa(Ime)
        ' Callers must handle Nothing when no cache has been saved for this company and name.
        If Not File.Exists(fajl) Then Return Nothing
        Dim ds As New DataSet
        ' Unlike XML_Sync there is no error handling here, so a damaged or locked file throws to
        ' the caller.
        ds.ReadXml(fajl, XmlReadMode.ReadSchema)
        Return ds
    End Function

    Friend Sub Cache_Delete(ByVal Ime As String, ByVal Obrisi As Boolean)
        ' A False flag makes the call a no-op, letting callers pass their own option straight
        ' through.
        If Not Obrisi Then Exit Sub
        Try
            If File.Exists(FajlKesa(Ime)) Then File.Delete(FajlKesa(Ime))
        Catch ex As Exception
            ' A locked file is logged and left in place; XML_Cache would then still return its old
            ' contents.
            ErrorLog("Cache_Delete", Ime, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Ucitava sifrarnike (tblKonta, tblTarife, ...) koji jos nisu u kesu.
    ''' </summary>
    Friend Sub Check_Available(ByVal Tablice As String)
        ' The list is comma-separated and each entry trimmed, so "tblKonta, tblTarife" queues both
        ' tables; Nothing becomes one empty entry that matches no case.
        For Each t As String In NullToPrazno(Tablice).Split(","c)
            Select Case t.Trim
                Case "tblKonta"
                    ' Each table is queued only while its _Constructed flag is False, so repeated
                    ' calls do not queue a table already built.
                    If Not classKonta.cacheKonta_Constructed Then classKonta.QueueKonta(0)
                Case "tblTarife"
                    If Not classTarife.cacheTarife_Constructed Then classTarife.QueueTarife(0)
                Case "tblObrJed"
                    If Not classObrJed.cacheObrJed_Constructed Then classObrJed.QueueObrJed(0)
                Case "tblVrsteNaloga"
                    If Not classVrsteNaloga.cacheVrsteNaloga_Constructed Then classVrsteNaloga.QueueVrsteNaloga(0)
                Case "tblDrzave"
                    If Not classDrzaveKantoniOpcine.cacheDrzave_Constructed Then classDrzaveKantoniOpcine.QueueDrzave(0)
                Case "tblKantoni"
                    If Not classDrzaveKantoniOpcine.cacheKantoni_Constructed Then classDrzaveKantoniOpcine.QueueKantoni(0)
                Case "tblGradovi"
                    If Not classDrzaveKantoniOpcine.cacheGradovi_Constructed Then classDrzaveKantoniOpcine.QueueGradovi(0)
                Case "tblSkladCijene"
                    ' Prices are the one table here loaded through the stream variant of its queue
                    ' method.
                    If Not classCjenovnik.cacheSkladCijene_Constructed Then classCjenovnik.QueueSkladCijene_Stream(0)
                Case "tblArtikli"
                    If Not classArtikal.cacheArtikli_Constructed Then classArtikal.QueueArtikli(0)
                Case "tblOpisi"
                    If Not classOpisiKnjizenja.cacheOpisi_Constructed Then classOpisiKnjizenja.QueueOpisi(0)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Takes one table name with no splitting or trimming, unlike Check_Available, so a list such
    ''' as "tblNomGrupe,tblSitni" matches nothing.
    ''' </summary>
    Friend Sub OnRequestSifrarnici(ByVal Tablica As String)
        Select Case Tablica
            Case "tblNomGrupe"
                If Not classNomGrupe.cacheNOMGrupe_Constructed Then classNomGrupe.QueueNomGrupe(0)
            Case "tblStalnaSredstva"
                If Not classSSSifrarnik.cacheStalna_Constructed Then classSSSifrarnik.QueueStalna(0)
            Case "tblTroskovi"
                If Not classTroskovi.cacheTroskovi_Constructed Then classTroskovi.QueueTroskovi(0)
            Case "tblSitni"
                If Not classSitni.cacheSitni_Constructed Then classSitni.QueueSitni(0)
        End Select
    End Sub

    ''' <summary>
    ''' Konekcija na lokalnu SQL bazu POS kase (BASEPREFIX + firma) na POSKasa_SQLServer.
    ''' </summary>
    Friend Function GetDBLokalniPOS() As String
        Dim b As New SqlClient.SqlConnectionStringBuilder
        b.DataSource = POSKasa_SQLServer
        ' One database per company: the name is BASEPREFIX followed directly by the company GUID.
        b.InitialCatalog = BASEPREFIX & gFirmaGUID
        ' An empty or missing POS user name switches to Windows integrated authentication;
        ' otherwise a SQL login with POSKasa_SQLLozinka is used.
        If String.IsNullOrEmpty(POSKasa_SQLUID) Then
            b.IntegratedSecurity = True
        Else
            b.UserID = POSKasa_SQLUID
            b.Password = POSKasa_SQLLozinka
        End If
        ' The builder escapes the server, database and credentials, so special characters in them
        ' cannot break the string.
        Return b.ConnectionString
    End Function

#End Region

#Region " Postavke firme "

    ''' <summary>
    ''' Nacin 0 snima postavku Naziv iz FirmaSettings na server, Nacin 1 je brise.
    ''' </summary>
    Friend Sub SnimiPromjeneFirmaSettings(ByVal Nacin As Short, ByVal Naziv As String)
        Try
            ' A new client is made per call and closed at the end; on an exception Close is
            ' skipped and the error goes to GlobalServiceMessage.
            Dim ws = SifrarniciClient()
            If Nacin = 1 Then
                ' The server is updated first, so if that call throws the local entry is kept and
                ' both sides stay consistent.
                ws.RemoveFirmaSettings(gFirmaGUID, Naziv)
                FirmaSettings.Remove(Naziv)
            ElseIf FirmaSettings.Contains(Naziv) Then
                Dim fs As classFirmaSettings = FirmaSettings(Naziv)
                ' The second argument is True while uBazi is 0, meaning the setting is not yet
                ' stored; after the first successful save uBazi becomes 1, so the next save of the
                ' same name passes False.
                ws.SaveFirmaSettings(gFirmaGUID, fs.uBazi = 0, Naziv, fs.Value1, fs.Value2)
                fs.uBazi = 1
            End If
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SnimiPromjeneFirmaSettings", ex.ToString)
        End Try
    End Sub

#End Region

#Region " Dijalozi "

    ''' <summary>
    ''' Dijalog za unos teksta; upisani tekst ostaje u gInputFormOdogovor (prazan kod odustajanja).
    ''' </summary>
    Friend Sub ShowInputForm(ByVal Pitanje As String, ByVal Zasticeno As Boolean, ByVal Naslov As String)
        ' Cleared before the form opens so a cancelled dialog leaves an empty answer, not the
        ' previous one.
        gInputFormOdogovor = String.Empty
        Using f As New InputForma
            f.sPitanje = Pitanje
            f.zasticenOdgovor = Zasticeno
            f.sNaslov = Naslov
            f.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Upozorenje kad datum dokumenta nije u godini u kojoj korisnik radi.
    ''' </summary>
    Friend Sub ProvjeriTekucuGodinu(ByVal Datum As Object)
        ' Null, DBNull or non-date values are ignored without a message.
        If Datum Is Nothing OrElse IsDBNull(Datum) OrElse Not IsDate(Datum) Then Exit Sub
        Dim godina As Integer = GetUser.UserGodina
        ' A user year of 0 falls back to the current calendar year; with year 2024, a date of
        ' 15.12.2023 gives the warning.
        If godina = 0 Then godina = Now.Year
        If CDate(Datum).Year <> godina Then
            WarningMessage(String.Format("Datum {0} nije u godini {1}!", FormatDateTime(CDate(Datum), DateFormat.ShortDate), godina))
        End If
    End Sub

    Friend Sub SetHotelWarining()
        WarningMessage("Hotelski objekat nije izabran. Izaberite objekat u postavkama hotela.")
    End Sub

    ''' <summary>
    ''' Postavke hotelskog objekta (gHotel_*) sa servera.
    ''' </summary>
    Friend Sub GetHotelDefaults(ByVal ObjekatID As String)
        Try
            ' Credentials come from the auto-login globals and the address from
            ' Get_BL_Service_URI, so both must be set before the call.
            Dim ws As New CloudHotel.CloudHotelClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
            Dim ds As DataSet = ws.GetHotelDefaults(gFirmaGUID, ObjekatID)
            ' The client is closed before the result is applied; if the call throws, Close is
            ' skipped and the globals stay unchanged.
            ws.Close()
            ' An empty or missing result leaves every gHotel_* value as it was.
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
            SetHotelDefaults(ds.Tables(0).Rows(0))
        Catch ex As Exception
            GlobalServiceMessage("GetHotelDefaults", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Objekat kao tekuci hotelski objekat (ID ili slog postavki objekta).
    ''' </summary>
    Friend Sub SetHotelDefaults(ByVal Objekat As Object)
        ' A DataRow is mapped by upper-cased column name, with two accepted names each for ID and
        ' name; unknown columns are ignored and absent ones leave their globals unchanged.
        If TypeOf Objekat Is DataRow Then
            Dim r As DataRow = CType(Objekat, DataRow)
            For Each c As DataColumn In r.Table.Columns
                ' Null column values become empty strings, so a null START clears gHotel_Start.
                Dim v As String = NullToPrazno(r(c))
                Select Case c.ColumnName.ToUpper
                    Case "OBJEKATID", "OB_ID" : gHotel_ObjekatID = v
                    Case "OB_NAZIV", "OBJEKATNAZIV" : gHotel_ObjekatNaziv = v
                    Case "SKLADISTEID" : gHotel_SkladisteID = v
                    Case "SKLADISTEMINIID" : gHotel_SkladisteMiniID = v
                    Case "START" : gHotel_Start = v
                    Case "END" : gHotel_End = v
                End Select
            Next
        Else
            ' Anything that is not a DataRow is taken as the object ID alone; the other hotel
            ' globals keep their values.
            gHotel_ObjekatID = NullToPrazno(Objekat)
        End If
    End Sub

    Friend Sub GetServisiVozilaDefaults()
        Try
            ' A missing key or value leaves gServisiVozilaObjekatID unchanged, and a value that
            ' does not convert to Integer is silently ignored.
            Using rk As RegistryKey = Registry.CurrentUser.OpenSubKey(gRegistryName)
                If rk IsNot Nothing AndAlso rk.GetValue("ServisiVozilaObjekatID") IsNot Nothing Then
                    gServisiVozilaObjekatID = CInt(rk.GetValue("ServisiVozilaObjekatID"))
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub SetServisiVozilaDefaults(ByVal ObjekatID As Integer)
        ' The global is set before the registry write, so it still takes effect for this session
        ' if the write fails.
        gServisiVozilaObjekatID = ObjekatID
        Try
            ' CreateSubKey opens the key or creates it if it does not exist yet.
            Using rk As RegistryKey = Registry.CurrentUser.CreateSubKey(gRegistryName)
                rk.SetValue("ServisiVozilaObjekatID", ObjekatID)
            End Using
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Dokumenti "

    ''' <summary>
    ''' Nacini isporuke po indeksu (RMZ_ISPORUKA_NACIN).
    ''' </summary>
    Friend Function Get_nizIsporukeNacin() As String()
        ' Each text starts with its own array index ("3.Prevoznik" at index 3), so a stored index
        ' maps straight to its label.
        Return New String() {"0.Nije odredjeno", "1.Kupac preuzima", "2.Dostava prodavca", "3.Prevoznik", "4.Posta"}
    End Function

    ''' <summary>
    ''' Potpis firme na kraju e-mail poruke.
    ''' </summary>
    Friend Function Get_sBody_Dodatak() As String
        Dim f = GetFirma()
        ' Null firm fields become empty, but the line breaks remain, so missing values leave blank
        ' lines in the signature.
        Return String.Format("<br /><br />{0}<br />{1}<br />{2}", NullToPrazno(f.FirmaIme), NullToPrazno(f.Adresa), NullToPrazno(f.Email))
    End Function

    ''' <summary>
    ''' Ukupna maloprodajna vrijednost stavki racuna (RMS_IZLAZMPV).
    ''' </summary>
    Friend Function PreracunUplateVirman(ByVal Stavke As DataTable) As Decimal
        Dim zbir As Decimal = 0
        ' With no table or no RMS_IZLAZMPV column the result is 0.
        If Stavke Is Nothing OrElse Not Stavke.Columns.Contains("RMS_IZLAZMPV") Then Return 0
        For Each r As DataRow In Stavke.Rows
            ' Deleted rows are skipped because reading values from a deleted DataRow throws.
            If r.RowState <> DataRowState.Deleted Then zbir += NullToNula(r("RMS_IZLAZMPV"))
        Next
        Return FMDec(zbir, 2)
    End Function

    ''' <summary>
    ''' Oznaka poreske grupe fiskalnog uredjaja: tarifa artikla (prazna je E, opca stopa).
    ''' </summary>
    Friend Function NamjestiTarifuNSC_Peldetix(ByVal Tarifa As Object) As String
        ' Input is trimmed and upper-cased, so " a " gives "A", while null or blank gives "E".
        Dim t As String = NullToPrazno(Tarifa).Trim.ToUpper
        If t = "" Then t = "E"
        Return t
    End Function

    ''' <summary>
    ''' Dopuna poruke o zabrani brisanja: gdje je sifra vrsta jos upotrijebljena.
    ''' </summary>
    Friend Function ProvjeraBrisanjaDetaljiZaRobno(ByVal Vrsta As String, ByVal Sifra As String) As String
        Return String.Format("{0}: {1}", Vrsta, Sifra)
    End Function

    Friend Function GetUgovorTemplateTipNaziv(ByVal Tip As Object) As String
        Return NullToPrazno(Tip)
    End Function

    ''' <summary>
    ''' Fiskalne postavke firme na ovoj masini (FiskalnePostavke.xml u folderu firme, kako ih snima
    ''' FiskalnePostavkeForm) u gDTFikalni i Fisk*G; bez fajla nema fiskalnog uredjaja.
    ''' </summary>
    Friend Sub InicijalizacijaFiskalnihUredjaja()
        ' Same folder as FajlKesa, so the settings are per company and per machine.
        Dim fajl As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        ' Values are reset first, so a missing file or a read error leaves no fiscal device, not
        ' the values from a previous company.
        FiskVrstaG = FiskalniPrinter.NEPOSTOJECI
        FiskPeldetixModelG = String.Empty
        FiskIOSAG = String.Empty
        FiskOutG = String.Empty
        FiskInG = String.Empty
        Try
            If Not File.Exists(fajl) Then Exit Sub
            Dim dt As New DataTable
            dt.ReadXml(fajl)
            ' gDTFikalni is replaced even by an empty table, but keeps its previous value when the
            ' file is missing.
            gDTFikalni = dt
            If dt.Rows.Count = 0 Then Exit Sub
            Dim r As DataRow = dt.Rows(0)
            ' Every column is optional; driver is read as Int16 and cast to FiskalniPrinter, and
            ' only the first row is used.
            If dt.Columns.Contains("driver") AndAlso Not IsDBNull(r("driver")) Then FiskVrstaG = CType(NullToInt16(r("driver")), FiskalniPrinter)
            If dt.Columns.Contains("model") Then FiskPeldetixModelG = NullToPrazno(r("model"))
            If dt.Columns.Contains("iosa") Then FiskIOSAG = NullToPrazno(r("iosa"))
            If dt.Columns.Contains("outfolder") Then FiskOutG = NullToPrazno(r("outfolder"))
            If dt.Columns.Contains("infolder") Then FiskInG = NullToPrazno(r("infolder"))
        Catch ex As Exception
            ' Only logged; values assigned before the failure stay set.
            ErrorLog("InicijalizacijaFiskalnihUredjaja", fajl, ex.ToString)
        End Try
    End Sub

#End Region

End Module
