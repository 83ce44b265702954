' Builds the point-of-sale end-of-shift data: shift and receipt checks drawn from the local POS
' database and the cloud services, closing or sectioning a shift, and printer routing for kitchen
' coupons. Online service calls share one pattern. A WCF client gets the auto-login credentials
' and an endpoint from Get_BL_Service_URI. It is closed after success and aborted after failure.
' The two fire-and-forget calls close their client in a completion handler through
' ZatvoriKlijenta. Printer routing and receipt loading read the in-memory caches of articles,
' groups, partners and store/register printer settings.
Imports System.Data.SqlClient
Imports LineWin.ModPomocneFunkcije

Partial Public Class classPOSKasa
    Implements IDisposable

    ''' <summary>
    ''' On-Line Varijanta
    ''' </summary>
    ''' <param name="Prodavnica">Id Prodavnice</param>
    ''' <param name="Kasa">Id Kase 0 - sve kase, >0 tacno odredjena kasa</param>
    ''' <param name="Smjena">Id smjene na nivou prodavnice, 0- citava smjena >0 tacno odredjena smjena</param>
    ''' <param name="saNarudzbama">True/False</param>
    ''' <returns>citav dataset</returns>
    Friend Shared Function POS_PregledSmjeneTouch(ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal Smjena As Short, saNarudzbama As Boolean) As DataSet

        ' Offline, this empty DataSet is what the caller gets back, never Nothing. Online, Nothing
        ' is returned when the service sends no tables or an empty first table.
        Dim DS As New DataSet("CitavaSmjena")
        Dim sMsg As String = ""

        If (gOnlineOffLine = OnlineOffLine.OnLine) Then
            Dim RM As New CloudRMServisi.CloudRMServisiClient
            Dim RM_Succes As Boolean = False
            RM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            RM.ClientCredentials.UserName.Password = gAutoLoginPassword
            RM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                ' A non-empty returned string is a service-side message. It is shown as a warning
                ' and the DataSet is returned without the waiter names filled in.
                sMsg = RM.POS_PregledSmjeneTouch(gFirmaGUID, Prodavnica, Kasa, Smjena, BooleanUBit(saNarudzbama), DS)
                RM.Close()

                If String.IsNullOrEmpty(sMsg) = False Then
                    WarningMessage(sMsg)
                ElseIf DS IsNot Nothing Then
                    If DS.Tables.Count > 0 Then
                        If DS.Tables(0).Rows.Count > 0 Then
                            'Dodavanje Konobara
                            For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                                ' Each shift row whose RMZ_USERID is a key in mColUsers gets
                                ' KONOBAR set to first and last name. For example, user "5" with
                                ' Ime "Ana" and Prezime "Kos" gives "Ana Kos". Rows with unknown
                                ' users keep whatever KONOBAR the service sent.
                                If mColUsers.Contains(DS.Tables(0).Rows(i)("RMZ_USERID").ToString()) Then
                                    DS.Tables(0).Rows(i)("KONOBAR") = String.Format("{0} {1}", mColUsers(DS.Tables(0).Rows(i)("RMZ_USERID").ToString()).Ime, mColUsers(DS.Tables(0).Rows(i)("RMZ_USERID").ToString()).Prezime)
                                End If
                            Next
                        Else
                            DS = Nothing
                        End If
                    Else
                        DS = Nothing
                    End If
                End If
                ' Reached only when the call and the row processing did not throw, so the Finally
                ' aborts the client only after an exception.
                RM_Succes = True
            Catch ex As Exception
                ' After an exception, DS is still returned in whatever state it had reached.
                GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If (RM_Succes = False) Then
                    RM.Abort()
                End If
            End Try
        End If
        Return DS
    End Function

    ''' <summary>
    ''' Returns a plain-text report: per-register receipt counts from the local database for this
    ''' shift and store, followed by the cloud service's own answer. Local query errors are not
    ''' caught here, so they end the method before the service is asked.
    ''' </summary>
    Friend Shared Function POS_ProvjeraRacuna_KrajSmjene(ByVal Prodavnica As Short, ByVal zaSmjenu As Integer) As String
        Dim sMSGReturn As New System.Text.StringBuilder

        'Provjera stanja lokalna baze
        Dim oParam As SqlParameter

        Dim cnPos As New SqlConnection(GetDBLokalniPOS())
        Dim sqlQuery As String
        sqlQuery = "SET NOCOUNT ON " & vbNewLine
        sqlQuery = sqlQuery & "SELECT      COUNT(RMZ_ID) AS Broj, RMZ_POS_KASA " & vbNewLine
        sqlQuery = sqlQuery & "FROM          dbo.tblRMZag " & vbNewLine
        ' Counts headers of document types 21, 22 and 23 for the given shift and store, with one
        ' result row per register.
        sqlQuery = sqlQuery & "WHERE      (RMZ_VD IN (21, 22, 23)) AND (RMZ_POS_SMJENA = @SMJENA) AND (RMZ_SKLADISTE = @SKLADISTE) " & vbNewLine
        sqlQuery = sqlQuery & "GROUP BY RMZ_POS_KASA " & vbNewLine
        Dim sqlComm As New SqlCommand(sqlQuery, cnPos) With {.CommandType = CommandType.Text, .CommandTimeout = 90}

        oParam = New SqlParameter("@SMJENA", SqlDbType.Int) : oParam.Value = zaSmjenu : sqlComm.Parameters.Add(oParam)
        oParam = New SqlParameter("@SKLADISTE", SqlDbType.SmallInt) : oParam.Value = Prodavnica : sqlComm.Parameters.Add(oParam)

        Dim R As SqlDataReader = Nothing
        Try
            cnPos.Open()
            ' CloseConnection makes closing the reader in the Finally also close the connection.
            ' The command is no longer needed once the reader exists.
            R = sqlComm.ExecuteReader(CommandBehavior.CloseConnection)
            sqlComm.Dispose()

            Dim Broj As String = ""
            sMSGReturn.AppendLine("PODACI IZ LOKALNE BAZE:")
            While R.Read
                Broj = "Broj računa: " & R.Item("Broj")
                ' The count text is right-aligned in 20 characters. "Broj računa: 7" has 14
                ' characters, so 6 spaces go in front of it.
                sMSGReturn.AppendLine("Kasa: " & R("RMZ_POS_KASA") & Broj.PadLeft(20, " "c))
            End While
        Finally
            If R IsNot Nothing Then R.Close()

            cnPos.Dispose()
        End Try

        Dim RM As New CloudRMPOS2.CloudRMPOS2Client

        RM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RM.ClientCredentials.UserName.Password = gAutoLoginPassword
        RM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMPOS2"))
        Dim Req As New CloudRMPOS2.RacuniReq
        Dim Resp As New CloudRMPOS2.RacuniResp
        Req.FirmaID = gFirmaGUID
        Req.ProdavnicaID = Prodavnica
        Req.zaSmjenu = zaSmjenu
        Try
            ' If the service call fails, the client is aborted and the local part of the report is
            ' still returned.
            Resp = RM.POS_ProvjeraRacuna_KrajSmjene(Req)
            RM.Close()
            sMSGReturn.Append(Resp.sOdgovor)
        Catch ex As Exception
            RM.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        End Try

        Return sMSGReturn.ToString
    End Function

    ''' <summary>
    ''' Marks local headers of the store with RMZ_POS_STATUS 2. When SmjenaNaNivouProdavnice is 0
    ''' the update is limited to one register. Otherwise every header of the store is updated, and
    ''' the shift number itself is not used in the filter.
    ''' </summary>
    Friend Shared Sub POS_KrajSmjene_LokalniSQL_POS(ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short)
        'update
        Dim cnPos As New SqlConnection(GetDBLokalniPOS())
        Dim sqlQuery As String
        sqlQuery = "SET NOCOUNT ON " & vbNewLine
        sqlQuery = sqlQuery & "UPDATE dbo.tblRMZag " & vbNewLine
        sqlQuery = sqlQuery & "SET RMZ_POS_STATUS = 2 " & vbNewLine
        sqlQuery = sqlQuery & "WHERE (RMZ_SKLADISTE = @Skladiste)  " & vbNewLine
        ' The @Kasa clause and its parameter are added under the same condition, so the SQL and
        ' the parameter list always match.
        If SmjenaNaNivouProdavnice = 0 Then
            sqlQuery = sqlQuery & " AND (RMZ_POS_KASA = @Kasa) " & vbNewLine
        End If
        Dim sqlComm As New SqlCommand(sqlQuery, cnPos)
        sqlComm.CommandType = CommandType.Text
        sqlComm.CommandTimeout = 1000

        Dim oParam As SqlParameter
        'Prodavnica pa Skladiste
        oParam = New SqlParameter("@Skladiste", SqlDbType.Int)
        oParam.Value = Prodavnica
        sqlComm.Parameters.Add(oParam)

        If SmjenaNaNivouProdavnice = 0 Then
            oParam = New SqlParameter("@Kasa", SqlDbType.SmallInt)
            oParam.Value = Kasa
            sqlComm.Parameters.Add(oParam)
        End If
        ' Open and execute failures are caught and not reported. The Finally still closes and
        ' disposes the connection.
        Try
            cnPos.Open()
            sqlComm.ExecuteNonQuery()
            sqlComm.Dispose()
        Catch
        Finally
            If cnPos.State = ConnectionState.Open Then cnPos.Close()
            cnPos.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Online, the shift close is handed to the cloud service. Offline, only a warning is shown and
    ''' nothing is closed.
    ''' </summary>
    Friend Shared Sub POS_KrajSmjene(ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenanaNivouProdavnice As Short)

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim RM As New CloudRMServisi.CloudRMServisiClient
            RM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            RM.ClientCredentials.UserName.Password = gAutoLoginPassword
            RM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                ' The call is started without waiting for it, so only errors raised while starting
                ' it reach the warning below. The client is closed once the call completes: a close
                ' right after the start would cancel the call still in flight.
                AddHandler RM.POS_KrajSmjeneCompleted, Sub(s, e) ZatvoriKlijenta(RM)
                RM.POS_KrajSmjeneAsync(gFirmaGUID, Prodavnica, Kasa, SmjenanaNivouProdavnice)
            Catch ex As Exception
                RM.Abort()
                WarningMessage("Došlo je do greške u komunikaciji prilikom zaključenja dana u programu!" & vbNewLine & _
                               "Današnji promet će se prikazivati i u narednoj smjeni dok ponovo ne odštampate dnevni izvještaj u OnLine modu.")
            End Try
        Else
            WarningMessage("U OffLine načinu rada ne možete otvoriti novu smjenu ili zaključiti dan na kasi!" & vbNewLine & _
                            "Promet će se prikazivati i u narednoj smjeni dok ponovo ne odštampate presjek stanja ili dnevni izvještaj u OnLine modu.")
        End If
    End Sub

    ''' <summary>
    ''' Online, asks the cloud service to record a section report for the register without closing
    ''' the shift. The request also carries the auto-login user. Offline it does nothing.
    ''' </summary>
    Friend Shared Sub POS_PresjekUradjenBezZakljucenjaSMjene(ByVal Prodavnica As Short, ByVal Kasa As Short)

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim RM As New CloudRMPOS.CloudRMPOSClient
            RM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            RM.ClientCredentials.UserName.Password = gAutoLoginPassword
            RM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMPOS"))
            Dim REQ As New CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja
            REQ.FirmaID = gFirmaGUID
            REQ.Kasa = Kasa
            REQ.Prodavnica = Prodavnica
            REQ.Korisnik = gAutoLoginKorisnik
            Try
                ' The handler closes the client after the async call completes, the same way
                ' POS_KrajSmjene does.
                AddHandler RM.POS_ZaPumpePresjekBezZakljucenjaCompleted, Sub(s, e) ZatvoriKlijenta(RM)
                RM.POS_ZaPumpePresjekBezZakljucenjaAsync(REQ)
            Catch ex As Exception
                RM.Abort()
                GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            End Try
        Else
            'Nista ne radimo u offline modu
        End If
    End Sub

    ''' <summary>
    ''' Returns one row per cached article group with the printer settings this store and register
    ''' use for it. The settings come from a left join, so groups with no setting still appear.
    ''' </summary>
    Friend Shared Function POS_PomocniPrinteriGrupeLista_LINQ(ByVal Skladiste As Short, ByVal Kasa As Short) As DataTable
        Dim dtReturn As New DataTable("Print")

        ' Working on a copy keeps the filter and the later Dispose from touching the shared cache
        ' table.
        dtReturn = classSklad.cacheSkladKasaGrupaPrint.Copy()

        Dim dv As DataView = New DataView(dtReturn)

        ' With an empty cache the filter is skipped. The empty copy is joined, so every group gets
        ' the default values.
        If (dtReturn.Rows.Count > 0) Then
            ' Both values are numbers, so the concatenated filter reads for example "SKG_KASA=2
            ' AND SKG_SKLADISTE=10".
            dv.RowFilter = "SKG_KASA=" & Kasa & " AND SKG_SKLADISTE=" & Skladiste

            dtReturn.Dispose()
            dtReturn = dv.ToTable()
            dv.Dispose()
        End If

        Dim dtGrupe As New DataTable("GrupePrint")

        '--------------- LINQ --------------------

        Dim query = From grp In classArtikliKategorije.cacheGrupeArtikala _
                    Group Join prn In dtReturn On grp("AGP_ID") Equals prn("SKG_GRUPA") Into skgp = Group _
                    From prn In skgp.DefaultIfEmpty _
                    Select AGP_NAZIV = grp("AGP_NAZIV"), _
                           POS1 = If(prn Is Nothing, String.Empty, prn("SKG_POS1")), _
                           POS2 = If(prn Is Nothing, String.Empty, prn("SKG_POS2")), _
                           KOPIJE1 = If(prn Is Nothing, 0, prn("SKG_KOPIJE1")), _
                           KOPIJE2 = If(prn Is Nothing, 0, prn("SKG_KOPIJE2")), _
                           KUHINJA = If(prn Is Nothing, 0, prn("SKG_KUHINJSKINACIN")), _
                           AGP_ID = grp("AGP_ID")

        If query IsNot Nothing Then
            dtGrupe = query_to_DataTable(query)
        End If

        Return dtGrupe

    End Function

    ''' <summary>
    ''' Sends the edited group/printer table to the cloud service and returns its message. Offline,
    ''' or after a failed call, the result is an empty string.
    ''' </summary>
    Friend Shared Function POS_SnimiKasaGrupaPrint(ByVal DT As DataTable) As String
        Dim sMSG As String = ""
        Dim newID As Integer = 0

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim RM As New CloudRMServisi.CloudRMServisiClient
            Dim RM_Succes As Boolean = False
            RM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            RM.ClientCredentials.UserName.Password = gAutoLoginPassword
            RM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                Dim iBroj As Integer = DT.Rows.Count
                sMSG = RM.POS_SnimiGrupaPrint(gFirmaGUID, DT, newID)
                RM.Close()
                RM_Succes = True
            Catch ex As Exception
                GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If (RM_Succes = False) Then
                    RM.Abort()
                End If
            End Try
        Else
            ' Offline, nothing is saved and the user gets the feature-unavailable notice.
            OpcijaNijeDostupnaUOffLine()
        End If

        Return sMSG
    End Function

    ''' <summary>
    ''' Expands receipt lines with article data and the printer settings of the article's group for
    ''' this store and register. The rows are ordered so that lines going to the same printers come
    ''' together.
    ''' </summary>
    Friend Shared Function POS_VratiRedosljedPrintanjaKupona(ByVal DT As DataTable, ByVal Skladiste As Short, ByVal Kasa As Short) As DataTable

        Dim dtPrintOrder As New DataTable("PrintOrder")

        '------------------------ LINQ ---------------------
        Dim query = From a1 In DT _
                    Join art In classArtikal.cacheArtikli On a1("RMS_SIFRA") Equals art("ART_SIFRA") _
                    Join prn In classSklad.cacheSkladKasaGrupaPrint On art("ART_GRUPA") Equals prn("SKG_GRUPA") _
                    Where prn("SKG_SKLADISTE") = Skladiste And prn("SKG_KASA") = Kasa _
                    Order By prn("SKG_POS1"), prn("SKG_KOPIJE1"), prn("SKG_POS2"), prn("SKG_KOPIJE2") _
                    Select ART_SIFRA = art("ART_SIFRA"), ART_NAZIV = art("ART_NAZIV"), RMS_IZLAZ = a1("RMS_IZLAZ"), RMS_DODATNIOPIS = a1("RMS_DODATNIOPIS"), _
                           SKG_GRUPA = prn("SKG_GRUPA"), SKG_POS1 = prn("SKG_POS1"), SKG_POS2 = prn("SKG_POS2"), SKG_KOPIJE1 = prn("SKG_KOPIJE1"), SKG_KOPIJE2 = prn("SKG_KOPIJE2"), _
                           SKG_KUHINJSKINACIN = prn("SKG_KUHINJSKINACIN"), PRINTORDER = CShort(0)

        If query IsNot Nothing Then
            dtPrintOrder = query_to_DataTable(query)
        End If

        Return dtPrintOrder
    End Function

    ''' <summary>
    ''' Loads the lines of one local receipt with its header's partner and document fields. Names,
    ''' units and partner address come from the article and partner caches, not from SQL.
    ''' </summary>
    Friend Shared Function UcitajRacun_ZING_LokalniSQL(ByVal RMZID As Integer) As DataTable
        Dim dtStavke As New DataTable("StavkeRacuna")

        Dim cnPos As New SqlConnection(GetDBLokalniPOS)
        Dim sqlQuery As String


        sqlQuery = "SET NOCOUNT ON " & vbNewLine
        ' The empty N'' columns reserve string columns in the filled table so the cache values
        ' below can be written into them.
        sqlQuery = sqlQuery & " SELECT dbo.tblRMSta.RMS_ID, dbo.tblRMSta.RMS_SIFRA, dbo.tblRMSta.RMS_IZLAZ, dbo.tblRMSta.RMS_MPC, dbo.tblRMSta.RMS_POPUSTPOS, dbo.tblRMSta.RMS_IZLAZMPV, dbo.tblRMSta.RMS_IZLAZPOREZV, N'' AS ART_NAZIV,  " & vbNewLine
        sqlQuery = sqlQuery & " N'' AS AGP_NAZIV, N'' AS ART_JM, dbo.tblRMSta.RMS_POREZPOS, dbo.tblRMSta.RMS_POREZ, dbo.tblRMSta.RMS_POPUSTV, dbo.tblRMSta.RMS_DODATNIOPIS, dbo.tblRMZag.RMZ_PARTNER, dbo.tblRMZag.RMZ_DOK, " & vbNewLine
        sqlQuery = sqlQuery & " N'' AS P_NAZIV, N'' AS G_GRADIME, N'' AS DrzavaIme, N'' AS P_ULICA, N'' AS P_ZIP " & vbNewLine
        sqlQuery = sqlQuery & " FROM dbo.tblRMSta INNER JOIN " & vbNewLine
        sqlQuery = sqlQuery & " dbo.tblRMZag ON dbo.tblRMSta.RMZ_ID = dbo.tblRMZag.RMZ_ID WHERE dbo.tblRMZag.RMZ_ID=@RMZ_ID " & vbNewLine

        Dim sqlRmStaAdptr As New SqlDataAdapter
        sqlRmStaAdptr.SelectCommand = New SqlCommand(sqlQuery, cnPos)
        sqlRmStaAdptr.SelectCommand.CommandType = CommandType.Text
        sqlRmStaAdptr.SelectCommand.Parameters.Add("@RMZ_ID", SqlDbType.Int).Value = RMZID
        ' Fill opens and closes the connection itself when it is closed.
        sqlRmStaAdptr.Fill(dtStavke)
        sqlRmStaAdptr.Dispose()

        For Each drS As DataRow In dtStavke.Rows
            'Nadji ime artikla
            Dim drA As DataRow = classArtikal.cacheArtikli.Rows.Find(drS("RMS_SIFRA"))
            If Not drA Is Nothing Then
                drS("ART_NAZIV") = drA("ART_NAZIV")
                drS("AGP_NAZIV") = drA("AGP_NAZIV")
                drS("ART_JM") = NullToPrazno(drA("ART_JM"))
                drS.AcceptChanges()
            End If
            'Nađi partnera
            Dim drP As DataRow = classPartneri.cachePartneri.Rows.Find(drS("RMZ_PARTNER"))
            If Not drP Is Nothing Then
                drS("P_NAZIV") = drP("P_NAZIV")
                drS("G_GRADIME") = drP("G_GRADIME")
                drS("DrzavaIme") = drP("DrzavaIme")
                drS("P_ULICA") = drP("P_ULICA")
                drS("P_ZIP") = drP("P_ZIP")

            End If


        Next

        ' After this call the filled-in values count as original data, so the rows carry no
        ' pending changes for the caller.
        dtStavke.AcceptChanges()
        cnPos.Dispose()

        Return dtStavke
    End Function

    ''' <summary>
    ''' Close can throw when the channel has faulted or timed out. Abort then releases the client
    ''' without raising an error, so the completion handlers never throw.
    ''' </summary>
    Private Shared Sub ZatvoriKlijenta(ByVal Klijent As System.ServiceModel.ICommunicationObject)
        Try
            Klijent.Close()
        Catch
            Klijent.Abort()
        End Try
    End Sub

End Class
