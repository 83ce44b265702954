' Members of classPOSKasa that POSForm uses but no piece declares: a reclaimed receipt by its
' fiscal number and a receipt made from a pro-forma, each through its service operation or the
' till's local SQL Server; the pro-forma link; the parked receipt (memory).
Imports System.ServiceModel

Partial Public Class classPOSKasa

    ''' <summary>
    ''' The lines of the fiscal receipt BF of this warehouse and till, to be reclaimed. A service
    ''' answer comes back in sPoruka; the caller reads OPAID_ZaReklamirani from the rows itself.
    ''' </summary>
    Friend Shared Function ReklamiraniRacunPoBFu(ByVal BF As String, ByVal Skladiste As Short, ByVal Kasa As Short, ByRef sPoruka As String, ByRef OPAID As Long) As DataTable
        Dim dt As DataTable = Nothing
        Dim ws As New CloudRMServisi.CloudRMServisiClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Try
            dt = ws.POS_ReklamiraniPrekoBF(gFirmaGUID, Skladiste, Kasa, CInt(BF), sPoruka)
            ws.Close()
        Catch ex1 As System.Net.WebException
            ws.Abort()
            GlobalWebServiceMessage()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try
        If dt Is Nothing Then dt = New DataTable("POSKasa")
        Return dt
    End Function

    ''' <summary>
    ''' The receipt lines made from pro-forma Dok of this warehouse (this year's receipt); a second
    ''' table, when there is one, holds the unreceived material. A service answer comes back in sMsg.
    ''' </summary>
    Friend Shared Function RacunIzPredracunaPOS2(ByVal Dok As String, ByVal Skladiste As Short, ByRef sMsg As String) As DataSet
        Dim ds As New DataSet
        Dim isZip As Boolean = False
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Try
            Dim bajtovi() As Byte = ws.POS_RacuniIzPredracuna2(gFirmaGUID, Skladiste, Dok, Date.Now.Year, sMsg, isZip)
            ws.Close()
            If bajtovi IsNot Nothing AndAlso bajtovi.Length > 0 Then
                If isZip Then
                    ds = UnZip_MS_HDD(New IO.MemoryStream(bajtovi))
                Else
                    ds.ReadXml(New IO.MemoryStream(bajtovi), XmlReadMode.ReadSchema)
                End If
            End If
        Catch ex1 As System.Net.WebException
            ws.Abort()
            GlobalWebServiceMessage()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try
        If ds Is Nothing Then ds = New DataSet
        Return ds
    End Function

    ''' <summary>
    ''' ReklamiraniRacunPoBFu against the till's local SQL Server: the lines of fiscal receipt BF of
    ''' this warehouse and till, with the header fields the caller reads; names and addresses come
    ''' from the article and partner caches, as in UcitajRacun_ZING_LokalniSQL. The local tables keep
    ''' no payment-service id of the original receipt, so OPAID_ZaReklamirani is 0.
    ''' </summary>
    Friend Shared Function ReklamiraniRacunPoBFu_LokalniSQL(ByVal BF As String, ByVal Skladiste As Short, ByVal Kasa As Short, ByRef sPoruka As String, ByRef OPAID As Long) As DataTable
        Dim sqlWhere As String = "WHERE dbo.tblRMZag.RMZ_BF = @BF AND dbo.tblRMZag.RMZ_SKLADISTE = @Skladiste AND dbo.tblRMZag.RMZ_POS_KASA = @Kasa "
        Return StavkeRacuna_LokalniSQL(sqlWhere, sPoruka, New SqlClient.SqlParameter("@BF", BF), New SqlClient.SqlParameter("@Skladiste", Skladiste), New SqlClient.SqlParameter("@Kasa", Kasa))
    End Function

    ''' <summary>
    ''' RacunIzPredracunaPOS2 against the till's local SQL Server: the lines of this year's pro-forma
    ''' Dok of the warehouse. The local server holds no unreceived material, so the set has one table.
    ''' </summary>
    Friend Shared Function RacunIzPredracunaPOS_LokalniSQL(ByVal Dok As String, ByVal Skladiste As Short, ByRef sMsg As String) As DataSet
        Dim ds As New DataSet
        Dim sqlWhere As String = "WHERE dbo.tblRMZag.RMZ_DOK = @Dok AND dbo.tblRMZag.RMZ_SKLADISTE = @Skladiste AND YEAR(dbo.tblRMZag.RMZ_DATDOK) = @Godina " &
            "AND dbo.tblRMZag.RMZ_VD IN (@VD1, @VD2, @VD3) "
        Dim dt As DataTable = StavkeRacuna_LokalniSQL(sqlWhere, sMsg, New SqlClient.SqlParameter("@Dok", Dok), New SqlClient.SqlParameter("@Skladiste", Skladiste), New SqlClient.SqlParameter("@Godina", Date.Now.Year),
                                                     New SqlClient.SqlParameter("@VD1", CShort(VrsteDokumenata.MaloprodajniPredracuni)), New SqlClient.SqlParameter("@VD2", CShort(VrsteDokumenata.ProizvodniPredracuni)),
                                                     New SqlClient.SqlParameter("@VD3", CShort(VrsteDokumenata.VeleprodajniPredracuni)))
        ds.Tables.Add(dt)
        Return ds
    End Function

    ''' <summary>
    ''' The receipt lines (tblRMSta) of the local headers that sqlWhere picks, with the header fields
    ''' the till reads and the article and partner names from the caches. An error comes back in sPoruka.
    ''' </summary>
    Private Shared Function StavkeRacuna_LokalniSQL(ByVal sqlWhere As String, ByRef sPoruka As String, ByVal ParamArray parametri() As SqlClient.SqlParameter) As DataTable
        Dim dtStavke As New DataTable("POSKasa")
        Dim sqlQuery As String = "SET NOCOUNT ON " & vbNewLine &
            " SELECT dbo.tblRMSta.*, dbo.tblRMZag.RMZ_PARTNER, dbo.tblRMZag.RMZ_PDVKNJIGA, dbo.tblRMZag.RMZ_OBRJED, dbo.tblRMZag.RMZ_KONTOPAR, " & vbNewLine &
            " dbo.tblRMZag.RMZ_PRIMALAC, dbo.tblRMZag.RMZ_PRIMALACOPIS, dbo.tblRMZag.RMZ_POS_STOL, CAST(0 AS bigint) AS OPAID_ZaReklamirani, " & vbNewLine &
            " N'' AS ART_NAZIV, N'' AS ART_KATBR, N'' AS ART_JM, 0 AS ART_POS_PLUKASE, 0 AS ART_GRUPA, " & vbNewLine &
            " N'' AS P_NAZIV, N'' AS P_JIB, N'' AS P_PIB_LK, N'' AS P_ZIP, N'' AS G_GRADIME, N'' AS P_ULICA " & vbNewLine &
            " FROM dbo.tblRMSta INNER JOIN dbo.tblRMZag ON dbo.tblRMSta.RMZ_ID = dbo.tblRMZag.RMZ_ID " & vbNewLine & sqlWhere
        Using cnPos As New SqlClient.SqlConnection(GetDBLokalniPOS), da As New SqlClient.SqlDataAdapter(sqlQuery, cnPos)
            da.SelectCommand.Parameters.AddRange(parametri)
            Try
                da.Fill(dtStavke)
            Catch ex As Exception
                sPoruka = ex.Message
                Return dtStavke
            End Try
        End Using
        For Each drS As DataRow In dtStavke.Rows
            PrepisiIzKesa(drS, classArtikal.cacheArtikli.Rows.Find(drS("RMS_SIFRA")), "ART_NAZIV", "ART_KATBR", "ART_JM", "ART_POS_PLUKASE", "ART_GRUPA")
            PrepisiIzKesa(drS, classPartneri.cachePartneri.Rows.Find(drS("RMZ_PARTNER")), "P_NAZIV", "P_JIB", "P_PIB_LK", "P_ZIP", "G_GRADIME", "P_ULICA")
        Next
        dtStavke.AcceptChanges()
        Return dtStavke
    End Function

    ''' <summary>Copies the named columns that the cached row has (and that are not null) into drS.</summary>
    Private Shared Sub PrepisiIzKesa(ByVal drS As DataRow, ByVal drKes As DataRow, ByVal ParamArray kolone() As String)
        If drKes Is Nothing Then Exit Sub
        For Each k As String In kolone
            If drKes.Table.Columns.Contains(k) AndAlso Not IsDBNull(drKes(k)) Then drS(k) = drKes(k)
        Next
    End Sub

    ''' <summary>
    ''' Tells the server that invoice FakID of the till was made from pro-forma PredrID
    ''' (CloudRMPOS2.OznaciPredracunIzPOSa, a one-way call).
    ''' </summary>
    Friend Shared Sub PoveziPredracunIzPOSa(ByVal FakID As Integer, ByVal PredrID As Integer)
        Dim ws As New CloudRMPOS2.CloudRMPOS2Client()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMPOS2"))
        Try
            JednosmjerniPoziv(Sub() ws.OznaciPredracunIzPOSa(New CloudRMPOS2.OznaciPredracunIzPOSa(gFirmaGUID, FakID, PredrID)))
            ws.Close()
        Catch ex1 As System.Net.WebException
            ws.Abort()
            GlobalWebServiceMessage()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Parks the open receipt of warehouse Skladiste and till Kasa: its lines, buyer and consumer
    ''' card go to the "POSM" cache file of the firm, which RacunIzMemorijeProc reads back and then
    ''' deletes (Cache_Delete "POSM"). False, with the reason in sPoruka, when nothing was saved.
    ''' </summary>
    Friend Function SnimiRacunUMemoriju(ByVal Kupac As KupacPrimalacStrukturaPOS, ByVal DTStavke As DataTable, ByVal Skladiste As Short, ByVal Kasa As Short, ByVal IDKartice As Integer, ByRef sPoruka As String) As Boolean
        Dim ds As New DataSet("POSM")
        Dim dtSta As DataTable = DTStavke.Copy()
        dtSta.TableName = "Stavke"
        ds.Tables.Add(dtSta)
        Dim dtZag As DataTable = ds.Tables.Add("Zaglavlje")
        dtZag.Columns.Add("Skladiste", GetType(Short))
        dtZag.Columns.Add("Kasa", GetType(Short))
        dtZag.Columns.Add("IDKartice", GetType(Integer))
        ' The buyer structure is stored field by field, one column each.
        Dim polja() As Reflection.FieldInfo = GetType(KupacPrimalacStrukturaPOS).GetFields()
        For Each f As Reflection.FieldInfo In polja
            dtZag.Columns.Add(f.Name, f.FieldType)
        Next
        Dim dr As DataRow = dtZag.NewRow()
        dr("Skladiste") = Skladiste
        dr("Kasa") = Kasa
        dr("IDKartice") = IDKartice
        For Each f As Reflection.FieldInfo In polja
            If f.GetValue(Kupac) IsNot Nothing Then dr(f.Name) = f.GetValue(Kupac)
        Next
        dtZag.Rows.Add(dr)
        Try
            Cache_Save("POSM", ds)
        Catch ex As Exception
            sPoruka = ex.Message
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The receipt parked by SnimiRacunUMemoriju for this warehouse and till: its lines, and through
    ''' the ByRef arguments its buyer and its consumer card (found in the contacts cache by its id, as
    ''' POSForm.PotrosackaKarticaCallback finds it by code). An empty table when nothing is parked here.
    ''' </summary>
    Friend Function UcitajRacunIzMemorije(ByVal Skladiste As Short, ByVal Kasa As Short, ByRef Kupac As KupacPrimalacStrukturaPOS, ByRef Kontakt As KontaktStruktura) As DataTable
        Dim ds As DataSet = XML_Cache("POSM")
        If ds Is Nothing OrElse Not ds.Tables.Contains("Stavke") OrElse Not ds.Tables.Contains("Zaglavlje") OrElse ds.Tables("Zaglavlje").Rows.Count = 0 Then
            Return New DataTable("POSKasa")
        End If
        Dim dr As DataRow = ds.Tables("Zaglavlje").Rows(0)
        If CShort(dr("Skladiste")) <> Skladiste OrElse CShort(dr("Kasa")) <> Kasa Then Return New DataTable("POSKasa")
        ' Boxed as ValueType, so that FieldInfo.SetValue changes this copy of the structure (VB hands
        ' SetValue a copy of a structure held in an Object variable).
        Dim kupacBox As ValueType = New KupacPrimalacStrukturaPOS
        For Each f As Reflection.FieldInfo In GetType(KupacPrimalacStrukturaPOS).GetFields()
            If ds.Tables("Zaglavlje").Columns.Contains(f.Name) AndAlso Not IsDBNull(dr(f.Name)) Then f.SetValue(kupacBox, dr(f.Name))
        Next
        Kupac = CType(kupacBox, KupacPrimalacStrukturaPOS)
        Kontakt = New KontaktStruktura
        Dim IDKartice As Integer = NullToInt32(dr("IDKartice"))
        If IDKartice <> 0 AndAlso classKontakti.cacheKontakti IsNot Nothing Then
            For Each data As DataRow In classKontakti.cacheKontakti.Select("KontaktID=" & IDKartice)
                Kontakt.kontaktID = IDKartice
                Kontakt.brojKartice = data("BrojKartice")
                Kontakt.kodKartice = NullToPrazno(data("KodKartice"))
                Kontakt.grupaKartice = data("GrupaKartice")
                Kontakt.ime = data("Ime")
                Kontakt.prezime = data("Prezime")
                Kontakt.aktivnaKartica = BitUBoolean(data("Aktivna"))
                Kontakt.vrstaBodoviPopust = 1
                If classEvsazaCard.cacheVrste IsNot Nothing Then
                    Dim row As DataRow = classEvsazaCard.cacheVrste.Rows.Find(New Object() {Skladiste, Kontakt.grupaKartice})
                    If row IsNot Nothing Then Kontakt.vrstaBodoviPopust = row("MKV_VRSTA")
                End If
            Next
        End If
        Dim dt As DataTable = ds.Tables("Stavke")
        ds.Tables.Remove(dt)
        dt.TableName = "POSKasa"
        Return dt
    End Function

End Class
