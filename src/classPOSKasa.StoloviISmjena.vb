' Loads a point-of-sale terminal's open table orders, per-table order lines, shift numbers and
' shift turnover, either from the local POS SQL Server database or from the cloud WCF services.
' The local variants build parameterized T-SQL and read it with a SqlDataAdapter or SqlDataReader,
' closing and disposing the connection afterwards. The service variants share one pattern: create
' a client, set the global auto-login credentials, point the endpoint at the URI from
' Get_BL_Service_URI, call it, then Close it and set bClose so that Finally aborts the channel
' only when Close was not reached. Table and order results then fill KONOBAR with the user's first
' and last name from mColUsers, keyed by RMZ_USERID. Most methods report failures through sOdgovor
' or GlobalServiceMessage, or swallow them and return defaults, but the local per-table order
' query lets exceptions reach the caller.
Imports System.Data.SqlClient
Partial Public Class classPOSKasa
    Implements IDisposable

#Region "STOLOVI"
    Friend Shared Function POS_LoadStolova_LokalniSQL(ByVal SkladisteID As Int16, ByVal Kasa As Int16, ByRef sOdgovor As String) As DataTable
        'BEZ REZERVACIJA
        Dim cn As New SqlClient.SqlConnection(GetDBLokalniPOS)
        Dim da As SqlClient.SqlDataAdapter
        Dim dt As New DataTable("Stolovi")
        Dim sSQL As String
        sSQL = "SET NOCOUNT ON " & vbCrLf
        sSQL &= "SELECT dbo.tblRMZag.RMZ_POS_KASA, dbo.tblRMZag.RMZ_POS_STOL AS STOL, COUNT(DISTINCT dbo.tblRMZag.RMZ_ID)  AS BROJNARUDZBI, " & " " & vbCrLf
        sSQL &= " SUM(dbo.tblRMSta.RMS_IZLAZMPV) AS IZNOS, dbo.tblRMZag.RMZ_USERID, N'' AS KONOBAR " & vbCrLf
        sSQL &= "FROM dbo.tblRMZag INNER JOIN " & vbCrLf
        sSQL &= " dbo.tblRMSta ON dbo.tblRMZag.RMZ_ID = dbo.tblRMSta.RMZ_ID " & vbCrLf
        sSQL &= "WHERE (dbo.tblRMZag.RMZ_VD IN (31, 32, 33)) AND (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_OTAC_ID = 0) AND " & " " & vbCrLf
        sSQL &= " (dbo.tblRMZag.RMZ_KNJIZENO = 0) AND (dbo.tblRMZag.RMZ_POS_STATUS = 0) " & vbCrLf
        sSQL &= "GROUP BY dbo.tblRMZag.RMZ_POS_KASA, dbo.tblRMZag.RMZ_POS_STOL, dbo.tblRMZag.RMZ_USERID " & vbCrLf
        ' Terminal is a grouping column, so this HAVING works as a row filter and drops orders
        ' with terminal 0.
        sSQL &= "HAVING (dbo.tblRMZag.RMZ_POS_KASA <> 0) " & vbCrLf

        da = New SqlClient.SqlDataAdapter
        da.SelectCommand = New SqlClient.SqlCommand(sSQL, cn)
        da.SelectCommand.CommandType = CommandType.Text
        da.SelectCommand.Parameters.Add("@Skladiste", SqlDbType.SmallInt).Value = SkladisteID
        Try
            ' Fill opens the closed connection itself and closes it again, so the Finally block
            ' only covers the error path.
            da.Fill(dt)
            da.Dispose()
            ' sOdgovor is cleared only on success; after an exception it holds the full exception
            ' text and the returned table may be empty or partly filled.
            sOdgovor = ""
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' KONOBAR was selected as N'' so that it exists as a writable string column;
                    ' when the user id string (for example "7") is not a key in mColUsers, it
                    ' stays empty.
                    If mColUsers.Contains(dt.Rows.Item(i)("RMZ_USERID").ToString) Then
                        dt.Rows.Item(i)("KONOBAR") = String.Format("{0} {1}", mColUsers.Item(dt.Rows.Item(i)("RMZ_USERID").ToString).Ime, mColUsers.Item(dt.Rows.Item(i)("RMZ_USERID").ToString).Prezime)
                    End If
                Next
            End If
        Catch ex As Exception
            sOdgovor = ex.ToString
        Finally
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
        End Try
        ' The table is returned even on failure, so callers must check sOdgovor rather than rely
        ' on a null result.
        Return dt
    End Function
    'Stolovi sa aktivnim kasnim narudzbama
    Friend Shared Function POS_LoadStolova(ByVal SkladisteID As Int16, ByVal Kasa As Int16, ByRef sOdgovor As String) As DataTable
        'BEZ REZERVACIJA
        Dim bl As New CloudRMServisi.CloudRMServisiClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim dt As New DataTable("Stolovi")
        ' bClose becomes True only after Close succeeds; any earlier exception leaves it False, so
        ' Finally aborts the channel instead of leaving it open.
        Dim bClose As Boolean = False
        Try
            dt = bl.POS_LoadStolova(gFirmaGUID, SkladisteID, Kasa, 0, sOdgovor)
            bl.Close()
            bClose = True
            ' A non-empty service reply is shown as a warning, and the waiter names are then not
            ' filled in.
            If Not String.IsNullOrEmpty(sOdgovor) Then
                WarningMessage(sOdgovor)
            ElseIf dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    If mColUsers.Contains(dt.Rows.Item(i)("RMZ_USERID").ToString) Then
                        dt.Rows.Item(i)("KONOBAR") = String.Format("{0} {1}", mColUsers.Item(dt.Rows.Item(i)("RMZ_USERID").ToString).Ime, mColUsers.Item(dt.Rows.Item(i)("RMZ_USERID").ToString).Prezime)
                    End If
                Next
            End If
        Catch wex As Net.WebException
            ' On a WebException dt keeps its earlier value (the new empty table unless the call
            ' had already returned), and the error goes back to the caller with an "ERROR:"
            ' prefix.
            sOdgovor = "ERROR:" + wex.Message
        Catch ex As Exception
            GlobalServiceMessage($"classServisiRM_{Reflection.MethodBase.GetCurrentMethod().Name}", ex.ToString)
            ' Any other failure returns Nothing, so callers must handle both Nothing and an empty
            ' table.
            dt = Nothing
        Finally
            If Not bClose Then
                bl.Abort()
            End If
        End Try
        Return dt
    End Function
#End Region

#Region "RAČUNI"
    ''' <summary>
    ''' Reads the open, top-level order lines for one table, using the same header filters as the
    ''' table list plus RMS_OTACID = 0, ordered by header id. It then enriches them in memory with
    ''' article name, group name, unit and PLU from classArtikal.cacheArtikli. There is no Try here,
    ''' so database errors propagate to the caller.
    ''' </summary>
    Friend Shared Function POS_NarudzbeZaStol_LokalniSQL_LINQ(ByVal Skladiste As Int16, ByVal Stol As Int16) As DataTable
        Dim cn As New SqlClient.SqlConnection(GetDBLokalniPOS)
        Dim da As SqlClient.SqlDataAdapter
        Dim dtRacuni As New DataTable("Racuni")
        Dim dt As New DataTable("Stolovi")
        Dim iRBR As Integer = 0
        Dim sSQL As String
        sSQL = "SET NOCOUNT ON " & vbCrLf
        sSQL &= "SELECT      dbo.tblRMSta.RMS_ID, dbo.tblRMZag.RMZ_ID, dbo.tblRMSta.RMS_SIFRA, dbo.tblRMSta.RMS_ULAZ, dbo.tblRMSta.RMS_IZLAZ, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_UNESENIBARKOD, dbo.tblRMSta.RMS_FC, dbo.tblRMSta.RMS_ZAVISNI_NIV, dbo.tblRMSta.RMS_NC, dbo.tblRMSta.RMS_MARZA, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_VPC, dbo.tblRMSta.RMS_MPC, dbo.tblRMSta.RMS_POPUSTPOS, dbo.tblRMSta.RMS_POPUSTV, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_POPUSTRACUNICA, dbo.tblRMSta.RMS_POPUSTOPIS, dbo.tblRMSta.RMS_TARIFA, dbo.tblRMSta.RMS_POREZPOS, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_POREZ, dbo.tblRMSta.RMS_ULAZNV, dbo.tblRMSta.RMS_ULAZMARZAV, dbo.tblRMSta.RMS_ULAZVPV, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_ULAZPOREZV, dbo.tblRMSta.RMS_ULAZMPV, dbo.tblRMSta.RMS_IZLAZNV, dbo.tblRMSta.RMS_IZLAZMARZAV, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_IZLAZVPV, dbo.tblRMSta.RMS_IZLAZPOREZV, dbo.tblRMSta.RMS_IZLAZMPV, dbo.tblRMSta.RMS_SERBR, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_GARANCIJA, dbo.tblRMSta.RMS_ROK, dbo.tblRMSta.RMS_DODATNIOPIS, dbo.tblRMSta.RMS_POS_PRINTORDER, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_POS_UDIOZAVODA, dbo.tblRMSta.RMS_POS_DOKTOR, dbo.tblRMSta.RMS_STATUS, dbo.tblRMSta.RMS_OTACID, " & " " & vbCrLf
        sSQL &= "                        dbo.tblRMSta.RMS_USERID, dbo.tblRMSta.RMS_DATUM_VRIJEME, dbo.tblRMZag.RMZ_DOK, dbo.tblRMZag.RMZ_POS_KASA, " & " " & vbCrLf
        ' KONOBAR and RMS_MARZAPOS are constant placeholder columns so that the projection below
        ' can copy them into the result.
        sSQL &= "                        dbo.tblRMZag.RMZ_POS_STOL, dbo.tblRMZag.RMZ_USERID, N'' AS KONOBAR, N'' AS DoktorIme, 0 AS RMS_MARZAPOS " & vbCrLf
        sSQL &= "FROM          dbo.tblRMZag INNER JOIN " & vbCrLf
        sSQL &= "                        dbo.tblRMSta ON dbo.tblRMZag.RMZ_ID = dbo.tblRMSta.RMZ_ID " & vbCrLf
        sSQL &= "WHERE      (dbo.tblRMZag.RMZ_VD IN (31, 32, 33)) AND (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_OTAC_ID = 0) AND " & " " & vbCrLf
        sSQL &= "                        (dbo.tblRMZag.RMZ_KNJIZENO = 0) AND (dbo.tblRMZag.RMZ_POS_STATUS = 0) AND (dbo.tblRMZag.RMZ_POS_KASA <> 0) AND " & " " & vbCrLf
        sSQL &= "                        (dbo.tblRMZag.RMZ_POS_STOL = @STOL) AND (dbo.tblRMSta.RMS_OTACID = 0) " & vbCrLf
        sSQL &= "ORDER BY dbo.tblRMZag.RMZ_ID " & vbCrLf
        da = New SqlClient.SqlDataAdapter
        da.SelectCommand = New SqlClient.SqlCommand(sSQL, cn)
        da.SelectCommand.CommandType = CommandType.Text
        da.SelectCommand.Parameters.Add("@Skladiste", SqlDbType.SmallInt).Value = Skladiste
        da.SelectCommand.Parameters.Add("@STOL", SqlDbType.SmallInt).Value = Stol
        ' Fill opens and closes the connection; the explicit close below then only disposes it.
        da.Fill(dtRacuni)
        da.Dispose()
        If cn.State = ConnectionState.Open Then cn.Close()
        cn.Dispose()
        ' An inner join: a line whose RMS_SIFRA has no match in the article cache is dropped from
        ' the result. Keys are compared with Object.Equals on the boxed field values, so both code
        ' columns must hold the same .NET type for rows to match.
        Dim EnumerableStavkeReports = From tbl In dtRacuni
                                      Join art In classArtikal.cacheArtikli
                                      On tbl("RMS_SIFRA") Equals art("ART_SIFRA")
                                      Select RMS_ID = tbl("RMS_ID"), RMZ_ID = tbl("RMZ_ID"),
                                      RMS_SIFRA = tbl("RMS_SIFRA"), RMS_IZLAZ = tbl("RMS_IZLAZ"), RMS_NC = tbl("RMS_NC"), RMS_MARZA = tbl("RMS_MARZA"), RMS_VPC = tbl("RMS_VPC"),
                                      RMS_MPC = tbl("RMS_MPC"), RMS_POPUSTPOS = tbl("RMS_POPUSTPOS"), RMS_POPUSTV = tbl("RMS_POPUSTV"), RMS_POPUSTRACUNICA = tbl("RMS_POPUSTRACUNICA"),
                                      RMS_POPUSTOPIS = tbl("RMS_POPUSTOPIS"), RMS_TARIFA = tbl("RMS_TARIFA"), RMS_POREZPOS = tbl("RMS_POREZPOS"), RMS_POREZ = tbl("RMS_POREZ"), RMS_IZLAZMPV = tbl("RMS_IZLAZMPV"),
                                      RMS_DODATNIOPIS = tbl("RMS_DODATNIOPIS"), RMS_STATUS = tbl("RMS_STATUS"), RMS_OTACID = tbl("RMS_OTACID"), RMZ_USERID = tbl("RMZ_USERID"), RMZ_DOK = tbl("RMZ_DOK"),
                                      RMZ_POS_KASA = tbl("RMZ_POS_KASA"), RMZ_POS_STOL = tbl("RMZ_POS_STOL"), KONOBAR = tbl("KONOBAR"),
                                      ART_NAZIV = art("ART_NAZIV"), AGP_NAZIV = art("AGP_NAZIV"),
                                      RMS_USERID = tbl("RMS_USERID"), RMS_DATUM_VRIJEME = tbl("RMS_DATUM_VRIJEME"), RMS_POS_DOKTOR = tbl("RMS_POS_DOKTOR"),
                                      RMS_SERBR = tbl("RMS_SERBR"), RMS_GARANCIJA = tbl("RMS_GARANCIJA"), RMS_ROK = tbl("RMS_ROK"),
                                      RMS_UNESENIBARKOD = tbl("RMS_UNESENIBARKOD"),
                                      RMS_IZLAZNV = tbl("RMS_IZLAZNV"), RMS_IZLAZMARZAV = tbl("RMS_IZLAZMARZAV"), RMS_IZLAZVPV = tbl("RMS_IZLAZVPV"), RMS_IZLAZPOREZV = tbl("RMS_IZLAZPOREZV"),
                                      RMS_POS_PRINTORDER = tbl("RMS_POS_PRINTORDER"), RMS_POS_UDIOZAVODA = tbl("RMS_POS_UDIOZAVODA"), ART_JM = art("ART_JM"), ART_POS_PLUKASE = art("ART_POS_PLUKASE"), RMS_MARZAPOS = tbl("RMS_MARZAPOS")
        If EnumerableStavkeReports IsNot Nothing Then
            ' query_to_DataTable materializes the projection, and that table replaces the empty
            ' "Stolovi" table.
            dt = query_to_DataTable(EnumerableStavkeReports)
        End If
        If dt.Rows.Count > 0 Then
            For iRBR = 0 To dt.Rows.Count - 1
                If mColUsers.Contains(dt.Rows.Item(iRBR)("RMZ_USERID").ToString) Then
                    dt.Rows.Item(iRBR)("KONOBAR") = String.Format("{0} {1}", mColUsers.Item(dt.Rows.Item(iRBR)("RMZ_USERID").ToString).Ime, mColUsers.Item(dt.Rows.Item(iRBR)("RMZ_USERID").ToString).Prezime)
                End If
            Next
            ' AcceptChanges commits the KONOBAR edits, so the returned rows carry no pending
            ' modifications.
            dt.AcceptChanges()
        End If
        Return dt
    End Function
    'Stolovi sa aktivnim kasnim narudzbama
    Friend Shared Function POS_NarudzbeZaStol(ByVal Skladiste As Int16, ByVal Stol As Int16) As DataTable
        'BEZ REZERVACIJA
        Dim bl As New CloudRMServisi.CloudRMServisiClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim dt As New DataTable("Stolovi")
        Dim bClose As Boolean = False
        Try
            ' The reply-text argument is a literal String.Empty, so any message the service writes
            ' there is not seen here.
            dt = bl.POS_GridNarudzbiZaSto(gFirmaGUID, Skladiste, Stol, 0, String.Empty)
            bl.Close()
            bClose = True
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    If mColUsers.Contains(dt.Rows.Item(i)("RMZ_USERID").ToString) Then
                        dt.Rows.Item(i)("KONOBAR") = String.Format("{0} {1}", mColUsers.Item(dt.Rows.Item(i)("RMZ_USERID").ToString).Ime, mColUsers.Item(dt.Rows.Item(i)("RMZ_USERID").ToString).Prezime)
                    End If
                Next
                ' As in the local variant, the waiter-name edits are committed so the rows are not
                ' left in a modified state.
                dt.AcceptChanges()
            End If
        Catch wex As Net.WebException
            ' A WebException shows the generic service message and returns dt as it stood, usually
            ' the empty table.
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage($"classServisiRM_{Reflection.MethodBase.GetCurrentMethod().Name}", ex.ToString)
            ' Other failures are logged and return Nothing.
            dt = Nothing
        Finally
            If Not bClose Then
                bl.Abort()
            End If
        End Try
        Return dt
    End Function
#End Region

#Region "ARTIKLI"
    ''' <summary>
    ''' Downloads the article images as one zipped byte array and unpacks it locally under "TS" with
    ''' the archive name ArtikliSlike.zip. A service warning does not stop the unzip; the unzip is
    ''' skipped only when no bytes come back.
    ''' </summary>
    Friend Shared Sub DonesiSLikeArtikala()
        Dim ByteZipDataArtikliSlike As Byte() = Nothing
        Dim bl As New CloudArtikli.CloudArtikliClient
        Dim bClose As Boolean = False
        Dim sOdgovor As String = String.Empty
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try
            ByteZipDataArtikliSlike = bl.OsvjeziSlikeLokalno(gFirmaGUID, "TS", sOdgovor)
            bl.Close()
            bClose = True
            If Not String.IsNullOrEmpty(sOdgovor) Then
                WarningMessage(sOdgovor)
            End If
            If ByteZipDataArtikliSlike IsNot Nothing Then
                Unzip_data_UFolder(ByteZipDataArtikliSlike, "TS", "ArtikliSlike.zip")
            End If
        Catch ex As Exception
            ' Failures, including in the unzip, are only logged; nothing is returned to the
            ' caller.
            GlobalServiceMessage($"{NameOf(classPOSKasa)}_-{Reflection.MethodBase.GetCurrentMethod().Name}", ex.ToString)
        Finally
            If Not bClose Then
                bl.Abort()
            End If
        End Try
    End Sub
#End Region

#Region "SMJENE"
    ''' <summary>
    ''' Fetches the shift data for the store and terminal from the service, in online mode only.
    ''' Offline, or after a logged failure, the caller gets the empty DataSet named "Smjene".
    ''' </summary>
    Friend Shared Function POS_Smjena(ByVal Prodavnica As Int16, ByVal Kasa As Int16, ByVal SmjenaNaNivouProdavnice As Int16) As DataSet
        Dim ds As New DataSet("Smjene")
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim bl As New CloudRMServisi.CloudRMServisiClient
            Dim bClose As Boolean = False
            bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            bl.ClientCredentials.UserName.Password = gAutoLoginPassword
            bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                ds = bl.POS_SmjeneNaKasi(gFirmaGUID, Prodavnica, Kasa, SmjenaNaNivouProdavnice)
                bl.Close()
                bClose = True
            Catch ex As Exception
                GlobalServiceMessage($"classPOSKasa_{Reflection.MethodBase.GetCurrentMethod().Name}", ex.ToString)
            Finally
                If Not bClose Then
                    bl.Abort()
                End If
            End Try
        End If
        Return ds
    End Function
    ''' <summary>
    ''' Runs two queries in one batch over documents of types 21, 22 and 23. The first gets the
    ''' highest shift number and the second counts documents with POS status below 2. When
    ''' SmjenaNaNivouProdavnice is nonzero both queries cover the whole store, otherwise only this
    ''' terminal. It returns the highest shift number and sets isNewSmjena to 255 when the count is
    ''' zero, or 0 otherwise. For example, a maximum of 14 with no open documents returns 14 with
    ''' flag 255.
    ''' </summary>
    Friend Shared Function POS_SmjenaLokalniSQL(ByVal Prodavnica As Int16, ByVal Kasa As Int16, ByVal SmjenaNaNivouProdavnice As Int16, ByRef isNewSmjena As Byte) As Integer
        Dim cn As New SqlClient.SqlConnection(GetDBLokalniPOS)
        Dim cmd As SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataReader
        Dim param As SqlClient.SqlParameter
        Dim sSQL As String
        Dim iSmjena As Integer = 0
        Dim iCount As Integer = 0
        sSQL = "SET NOCOUNT ON  SELECT MAX(DISTINCT RMZ_POS_SMJENA) AS SMJENA " & vbCrLf
        sSQL &= " FROM dbo.tblRMZag " & vbCrLf
        sSQL &= " WHERE (RMZ_VD IN (21, 22, 23)) AND (RMZ_SKLADISTE = @Skladiste) " & vbCrLf
        ' This condition must match the one at the @Kasa parameter below; if the SQL references
        ' @Kasa without the parameter being added, the batch fails.
        If SmjenaNaNivouProdavnice = 0 Then
            sSQL &= " AND (RMZ_POS_KASA = @Kasa) " & vbCrLf
        End If
        sSQL &= " SELECT COUNT(RMZ_ID) AS Kount " & vbCrLf
        sSQL &= " FROM dbo.tblRMZag " & vbCrLf
        sSQL &= " WHERE (RMZ_VD IN (21, 22, 23)) AND (RMZ_POS_STATUS < 2) AND (RMZ_SKLADISTE = @Skladiste) " & vbCrLf
        If SmjenaNaNivouProdavnice = 0 Then
            sSQL &= " AND (RMZ_POS_KASA = @Kasa) " & vbCrLf
        End If

        cmd = New SqlClient.SqlCommand(sSQL, cn)
        cmd.CommandType = CommandType.Text
        param = New SqlClient.SqlParameter("@Skladiste", SqlDbType.SmallInt)
        param.Value = Prodavnica
        cmd.Parameters.Add(param)
        If SmjenaNaNivouProdavnice = 0 Then
            param = New SqlClient.SqlParameter("@Kasa", SqlDbType.SmallInt)
            param.Value = Kasa
            cmd.Parameters.Add(param)
        End If
        Try
            cn.Open()
            ' CloseConnection makes closing the reader also close the connection.
            da = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            cmd.Dispose()
            If da.Read Then
                ' When no document matches, MAX returns NULL and CInt of DBNull throws, so the
                ' Catch returns shift 0 with flag 255.
                iSmjena = CInt(da(0))
            End If
            ' Moves to the second result set, which holds the COUNT.
            da.NextResult()
            If da.Read Then
                iCount = CInt(da(0))
            End If
            da.Close()
            If iCount = 0 Then
                isNewSmjena = 255
            Else
                isNewSmjena = 0
            End If
        Catch ex As Exception
            ' Any error is reported as shift 0 with a new-shift flag, the same result as an empty
            ' table.
            iSmjena = 0
            isNewSmjena = 255
        Finally
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
        End Try
        Return iSmjena
    End Function

    ''' <summary>
    ''' Returns the shift turnover report from the service, either summarized or per receipt as
    ''' Zbirno0_PoRacunima1 selects. Offline it shows the option-unavailable message and returns an
    ''' empty DataSet.
    ''' </summary>
    Friend Shared Function POS_PrometSmjene_DOS(ByVal Zbirno0_PoRacunima1 As Int16, ByVal Prodavnica As Int16, ByVal Kasa As Int16, ByVal Smjena As Integer) As DataSet
        Dim ds As New DataSet("CitavaSmjena")
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim bl As New CloudRMServisi.CloudRMServisiClient
            Dim bClose As Boolean = False
            bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            bl.ClientCredentials.UserName.Password = gAutoLoginPassword
            bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                ds = bl.POS_PrometSmjene_DOS(gFirmaGUID, Zbirno0_PoRacunima1, Prodavnica, Kasa, Smjena)
                bl.Close()
                bClose = True
            Catch ex As Exception
                GlobalServiceMessage($"classPOSKasa_{Reflection.MethodBase.GetCurrentMethod().Name}", ex.ToString)
            Finally
                If Not bClose Then
                    bl.Abort()
                End If
            End Try
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
        Return ds
    End Function
    ''' <summary>
    ''' Sums RMS_IZLAZMPV over all lines whose header matches the warehouse, terminal and shift,
    ''' with no document-type filter. Errors are swallowed and give 0, which cannot be told apart
    ''' from a shift with no turnover.
    ''' </summary>
    Friend Shared Function POS_PrometSmjene_LokalniSQL(ByVal Prodavnica As Int16, ByVal Kasa As Int16, ByVal Smjena As Integer) As Decimal
        Dim iPromet As Decimal = 0.0
        Dim cn As New SqlClient.SqlConnection(GetDBLokalniPOS)
        Dim sSQL As String
        sSQL = "SET NOCOUNT ON " & vbCrLf
        sSQL &= "SELECT      SUM(dbo.tblRMSta.RMS_IZLAZMPV) AS PROMET " & vbCrLf
        sSQL &= "FROM          dbo.tblRMSta INNER JOIN " & vbCrLf
        sSQL &= "                        dbo.tblRMZag ON dbo.tblRMSta.RMZ_ID = dbo.tblRMZag.RMZ_ID " & vbCrLf
        sSQL &= "WHERE      (dbo.tblRMZag.RMZ_SKLADISTE = @Skladiste) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @Smjena) AND (dbo.tblRMZag.RMZ_POS_KASA = @Kasa) " & vbCrLf

        Dim cmd As New SqlClient.SqlCommand(sSQL, cn)
        cmd.CommandType = CommandType.Text
        ' CommandTimeout is in seconds, so this allows a long scan before the query is cancelled.
        cmd.CommandTimeout = 1000
        Dim param As SqlClient.SqlParameter
        param = New SqlClient.SqlParameter("@Skladiste", SqlDbType.Int)
        param.Value = Prodavnica
        cmd.Parameters.Add(param)

        param = New SqlClient.SqlParameter("@Kasa", SqlDbType.SmallInt)
        param.Value = Kasa
        cmd.Parameters.Add(param)

        param = New SqlClient.SqlParameter("@Smjena", SqlDbType.Int)
        param.Value = Smjena
        cmd.Parameters.Add(param)
        Try
            cn.Open()
            Dim drTemp As SqlClient.SqlDataReader
            drTemp = cmd.ExecuteReader()
            cmd.Dispose()
            While drTemp.Read
                ' SUM always yields one row, which is NULL when no lines match; NullToNula
                ' converts that value for the Decimal result.
                iPromet = NullToNula(drTemp("PROMET"))
            End While
            drTemp.Close()
        Catch ex As Exception
        Finally
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
        End Try
        POS_PrometSmjene_LokalniSQL = iPromet
    End Function
    ''' <summary>
    ''' Gets the same shift turnover from the service; offline or after a logged failure it returns
    ''' 0.
    ''' </summary>
    Friend Shared Function POS_PrometSmjene(ByVal Prodavnica As Int16, ByVal Kasa As Int16, ByVal Smjena As Integer) As Decimal
        Dim iProemt As Decimal = 0.0
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim bl As New CloudRMServisi.CloudRMServisiClient
            Dim bClose As Boolean = False
            bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            bl.ClientCredentials.UserName.Password = gAutoLoginPassword
            bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                iProemt = bl.POS_PrometSmjene(gFirmaGUID, Prodavnica, Kasa, Smjena)
                bl.Close()
                bClose = True
            Catch ex As Exception
                GlobalServiceMessage($"classPOSKasa_{Reflection.MethodBase.GetCurrentMethod().Name}", ex.ToString)
            Finally
                If Not bClose Then
                    bl.Abort()
                End If
            End Try
        End If
        POS_PrometSmjene = iProemt
    End Function
#End Region
End Class
