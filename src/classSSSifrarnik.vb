' Keeps a shared in-memory table of records keyed by SS_SIFRA. The table is first loaded from a
' local XML cache and then refreshed from a remote service. Grid queries, next-code generation,
' save, delete and code-change operations call WCF services and then adjust that same table.
' QueueStalna must run first, because its Constructor_Stalna step sets the primary key that every
' Rows.Find call below depends on. Failed or rejected saves and deletes queue another
' QueueStalna(2) on the thread pool to bring the cache back in line with the server. The grid
' joins also read the classNomGrupe and classObrJed caches.
Imports System.IO
Imports System.ServiceModel
Imports System.Threading
Imports LineWin.modPomocneFunkcije
Imports LineWin.modZipUnzip
Imports LineWin.modConstants
Public Class classSSSifrarnik

    ''' <summary>
    ''' Shared by every method here. QueueStalna can replace this instance outright, so a reference
    ''' to the old table held elsewhere stops seeing updates.
    ''' </summary>
    Public Shared cacheStalna As New DataTable
    ''' <summary>
    ''' The server's last-update time from the latest successful refresh. It is sent as ClientDate
    ''' on incremental (mode 2) refreshes.
    ''' </summary>
    Public Shared cacheStalna_Datum As Date
    ''' <summary>
    ''' Once True, refreshes merge into the existing table; while False, the next refresh replaces
    ''' the table with the server copy. It is also set True when offline, even if nothing was
    ''' loaded.
    ''' </summary>
    Public Shared cacheStalna_Constructed As Boolean = False
    Public Shared cacheStalna_ExpireInDays As Integer = 2

    ''' <summary>
    ''' Refresh mode. 0 means read local XML first; 1 means full reload, used when no local cache
    ''' exists or after a failed merge; 2 means incremental changes since cacheStalna_Datum.
    ''' </summary>
    Public Shared cacheStalna_Tip As Integer = 0
    Public Shared cacheStalna_IdleMinutes As Integer = 1


    ''' <summary>
    ''' Uses an inner join on SS_NOMGRUPA = NG_GRUPA, so rows whose group is absent from the
    ''' classNomGrupe cache do not appear in the result.
    ''' </summary>
    Friend Shared Function PopulateGridLINQ() As DataTable
        Dim dt As New DataTable("Stalna")

        Dim TableStalna = cacheStalna.AsEnumerable
        Dim TableNomGrupe = classNomGrupe.cacheNomGrupe.AsEnumerable
        'spajanje dvaju tablica

        Dim query = From stalna In TableStalna
                    Join nom In TableNomGrupe On stalna.Field(Of String)("SS_NOMGRUPA") Equals nom.Field(Of String)("NG_GRUPA")
                    Select P_SIFRA = stalna.Item("SS_SIFRA"), P_NAZIV = stalna.Item("SS_NAZIV"), P_NAPOMENA = stalna.Item("SS_TEXT"),
                        P_JIB = stalna.Item("SS_NOMGRUPA"), G_GRADIME = nom.Item("NG_NAZIV")

        If query IsNot Nothing Then
            Dim table = modPomocneFunkcije.query_to_DataTable(query)
            dt = table
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Chains two inner joins, by group and then by SS_OBRJED = OJ_ID. A row appears only if both
    ''' lookups find a match in their caches.
    ''' </summary>
    Friend Shared Function PopulateGridPlocice() As DataTable
        Dim dt As New DataTable("Stalna")

        Dim TableStalna = cacheStalna.AsEnumerable
        Dim TableNomGrupe = classNomGrupe.cacheNomGrupe.AsEnumerable
        'spajanje dvaju tablica

        Dim query = From stalna In TableStalna
                    Join nom In TableNomGrupe On stalna.Field(Of String)("SS_NOMGRUPA") Equals nom.Field(Of String)("NG_GRUPA")
                    Select New With {.stalna = stalna, .nom = nom}

        Dim TableObrJed = classObrJed.cacheObrJed.AsEnumerable

        Dim query1 = From a In query
                     Join oj In TableObrJed On a.stalna.Field(Of String)("SS_OBRJED") Equals oj.Field(Of String)("OJ_ID")
                     Select SS_SIFRA = a.stalna.Item("SS_SIFRA"), SS_NAZIV = a.stalna.Item("SS_NAZIV"), SS_DATUMNAB = a.stalna.Item("SS_DATUMNAB"),
                         SS_NOMGRUPA = a.stalna.Item("SS_NOMGRUPA"), NG_NAZIV = a.nom.Item("NG_NAZIV"), OBRJED = oj("OJ_NAZIV"), SS_TEXT = a.stalna.Item("SS_TEXT")

        If query1 IsNot Nothing Then
            Dim table = modPomocneFunkcije.query_to_DataTable(query1)
            dt = table
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Asks the service to build the grid instead of joining locally. Any failure is logged and
    ''' yields an empty table named "Stalna", so callers always receive a table.
    ''' </summary>
    Friend Shared Function PopulateGridPlociceSQL() As DataTable

        Dim myREF As New CloudGK.CloudGKClient()

        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim tab = New DataSet
        Try
            tab = myREF.PopulateGridPlociceSQL(gFirmaGUID)
            myREF.Close()
        Catch ex As Exception
            myREF.Abort()
            GlobalServiceMessage("clasSSIfraranik-UpdateFlagRashod", ex.ToString)
            tab = Nothing
        End Try

        If tab Is Nothing Then Return New DataTable("Stalna")
        Return tab.Tables(0)
    End Function

    ''' <summary>
    ''' Returns the highest numeric code plus one. For example, codes "7", "12" and "A3" give 13,
    ''' since "A3" is skipped and 12 sorts first. It returns 1 for an empty table, when no code is
    ''' numeric, or when any conversion throws.
    ''' </summary>
    Friend Shared Function DajSljedeciBroj() As Long
        Dim myVal As Long = 1
        Try
            Dim retVal As Object = Nothing
            If cacheStalna IsNot Nothing Then
                If cacheStalna.Rows.Count > 0 Then
                    Dim vrRows = cacheStalna.AsEnumerable
                    ' Filtering with IsNumeric before CLng keeps non-numeric codes out of the
                    ' numeric sort. Take 1 leaves at most one row, so the loop below assigns
                    ' retVal once at most.
                    Dim numberRows = From ss In vrRows Select ss, mySif = CStr(ss.Item("SS_SIFRA")) _
                                     Where IsNumeric(mySif) Order By CLng(mySif) Descending _
                                     Select New With {.SS_SIFRA = ss.Item("SS_SIFRA")} Take 1
                    For Each drow In numberRows
                        retVal = drow.SS_SIFRA
                    Next
                    Try
                        If retVal IsNot Nothing Then
                            myVal = CLng(retVal) + 1
                        Else
                            myVal = 1
                        End If
                    Catch ex As Exception
                        myVal = 1
                    End Try
                End If
            End If
        Catch ex As Exception
            myVal = 1
        End Try
        Return myVal
    End Function

    ''' <summary>
    ''' Starts the save asynchronously and updates the local table right away, without waiting for
    ''' the server's answer. True means only that the request was sent; a server rejection is
    ''' handled later in SnimiCallBack.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim retValue As Boolean = True

        Dim myREF As New CloudSifrarnici.CloudSifrarniciClient()
        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))


        Dim requestCallBack As AsyncCallback = New System.AsyncCallback(AddressOf SnimiCallBack)
        Try
            ' The client is passed as the async state so that SnimiCallBack can finish the call on
            ' this same instance.
            myREF.BeginSnimi_Stalna(gFirmaGUID, isNew, Drow_DS(drow, False), requestCallBack, myREF)
            If isNew Then
                ' The request has already gone out by this point. If a row with the same SS_SIFRA
                ' is already cached, Add throws and the catch reports False.
                cacheStalna.Rows.Add(drow)
            Else
                drow.AcceptChanges()
            End If
        Catch ex As Exception
            retValue = False
            If Not isNew Then
                ' Only edits are rolled back to their original values; a new row that failed is
                ' left untouched.
                drow.RejectChanges()
            End If
            GlobalServiceMessage("clasSSIfraranik-Snimi", ex.ToString)
        End Try
        Return retValue
    End Function


    Private Shared Sub SnimiCallBack(ByVal resault As IAsyncResult)
        Dim myRef As New CloudSifrarnici.CloudSifrarniciClient

        myRef.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myRef.ClientCredentials.UserName.Password = gAutoLoginPassword
        myRef.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        ' The client configured just above is discarded. Only the instance that began the call can
        ' complete it.
        myRef = CType(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Try
            Dim customerID As String = myRef.EndSnimi_Stalna(resault)
            myRef.Close()
            ' Any non-empty reply means failure. Numeric text is treated as a text id passed to
            ' LR, other text is shown as it is, and a refresh is then queued to reconcile the
            ' cache with the server.
            If Not String.IsNullOrWhiteSpace(customerID) Then
                If IsNumeric(customerID) Then
                    ErrorMessage(LR(CInt(customerID), -1))
                Else
                    ErrorMessage(customerID)
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueStalna, 2)
            Else
                ' On success, the optimistic local change is written to the XML cache, stamped
                ' with local time.
                WriteCacheXML_Async(cacheStalna, "tblStalnaSredstva", Now)
            End If
        Catch ex As Exception
            myRef.Abort()
            GlobalServiceMessage("clasSSIfraranik-SnimiCallBack", ex.ToString)
            ThreadPool.QueueUserWorkItem(AddressOf QueueStalna, 2)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes synchronously, and the local row is removed only after an empty reply. Any non-empty
    ''' reply returns False and queues a refresh.
    ''' </summary>
    Friend Shared Function Brisi(ByVal Sifra As String) As Boolean
        Dim retValue As Boolean = True

        Dim myREF As New CloudSifrarnici.CloudSifrarniciClient()
        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim Mess As String = myREF.Brisi_Stalna(gFirmaGUID, Sifra)
            myREF.Close()
            If Not String.IsNullOrWhiteSpace(Mess) Then
                retValue = False
                If Mess.StartsWith("ERROR:") Then
                    ErrorMessage(Mess)
                Else
                    ' The reply lists text ids separated by "|". For example, "12|40" shows LR(12)
                    ' and LR(40) on separate lines between LR(432) and LR(433). A non-numeric
                    ' piece makes CInt throw, which the outer catch handles.
                    Dim g() As String = Mess.Split("|"c)
                    Dim i As Integer = 0
                    Dim Brojevi As New System.Text.StringBuilder
                    For i = 0 To g.GetLength(0) - 1
                        Brojevi.AppendLine(LR(CInt(g(i).ToString), -1))
                    Next
                    WarningMessage(LR(432, -1) + vbCrLf + Brojevi.ToString + vbCrLf + LR(433, -1))
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueStalna, 2)
            Else
                ' Only after the server confirms is the row removed locally. The file is
                ' rewritten, even when the table is now empty.
                Dim foundRow As DataRow = cacheStalna.Rows.Find(Sifra)
                ' If the code is not cached, nothing is removed and the XML file is not rewritten.
                If foundRow IsNot Nothing Then
                    cacheStalna.Rows.Remove(foundRow)
                    cacheStalna.AcceptChanges()
                    WriteCacheXML_Async(cacheStalna, "tblStalnaSredstva", Now)
                End If
            End If
        Catch ex As Exception
            retValue = False
            myREF.Abort()
            GlobalServiceMessage("clasSSIfraranik-Brisi", ex.ToString)
        End Try
        Return retValue
    End Function

    ''' <summary>
    ''' Returns an empty string when the code is not in the cache. Like every Find here, it depends
    ''' on the primary key set by Constructor_Stalna.
    ''' </summary>
    Friend Shared Function GetName(ByVal Sifra As String) As String
        GetName = String.Empty
        Dim sur As DataRow = cacheStalna.Rows.Find(Sifra)
        If sur IsNot Nothing Then
            GetName = CStr(sur.Item("SS_OPIS"))
        End If
    End Function

    ''' <summary>
    ''' Changes the flag only on the server and leaves the local cache unchanged. Any non-empty
    ''' reply is shown as it is.
    ''' </summary>
    Friend Shared Sub UpdateFlagRashod(ByVal Sifra As String, ByVal Rashod As Short)

        Dim myREF As New CloudGK.CloudGKClient()

        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim OutMess As String = String.Empty
        Try
            OutMess = myREF.UpdateFlagRashod(gFirmaGUID, Sifra, Rashod)
            myREF.Close()
            If OutMess <> String.Empty Then
                MsgBox(OutMess)
            End If
        Catch ex As Exception
            myREF.Abort()
            GlobalServiceMessage("clasSSIfraranik-UpdateFlagRashod", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' OutMess is filled by the service. On an exception it carries the exception text instead, so
    ''' any failure leaves the cache untouched and is shown as a warning. The returned value is the
    ''' service's result, or 0 if the call threw.
    ''' </summary>
    Friend Shared Function PromjenaSifre(ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short) As Integer
        Dim RetValue As Integer = 0
        Dim myREF As New CloudSifrarnici2.CloudSifrarnici2Client()

        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

        Dim OutMess As String = String.Empty
        Try
            RetValue = myREF.PromjenaSifre_Stalna(gFirmaGUID, NovaSifra, StaraSifra, UpdatePostojeceg, OutMess)
            myREF.Close()
        Catch ex As Exception
            myREF.Abort()
            OutMess = ex.ToString
        End Try

        If OutMess = "" Then
            Dim foundRow As DataRow
            ' With 0, the cached row is renamed in place, which changes its primary key. Otherwise
            ' the row for the new code is expected to be cached already: it gets a fresh timestamp
            ' and the old row is removed.
            If UpdatePostojeceg = 0 Then
                foundRow = cacheStalna.Rows.Find(StaraSifra)
                foundRow.Item("SS_SIFRA") = NovaSifra
                Try
                    ' Falls back to local time if the server date cannot be obtained.
                    foundRow.Item("SS_DATUM_VRIJEME") = GetSQLDate()
                Catch ex As Exception
                    foundRow.Item("SS_DATUM_VRIJEME") = Now()
                End Try
                cacheStalna.AcceptChanges()
            Else
                foundRow = cacheStalna.Rows.Find(NovaSifra)
                Try
                    foundRow.Item("SS_DATUM_VRIJEME") = GetSQLDate()
                Catch ex As Exception
                    foundRow.Item("SS_DATUM_VRIJEME") = Now()
                End Try
                foundRow = cacheStalna.Rows.Find(StaraSifra)
                If foundRow IsNot Nothing Then
                    ' Calling Delete and then AcceptChanges detaches the row, so it is gone from
                    ' the table for good.
                    foundRow.Delete()
                End If
                cacheStalna.AcceptChanges()
            End If
        Else
            WarningMessage(OutMess)
        End If
        Return RetValue

    End Function

#Region "SYNC STALNA"

    ''' <summary>
    ''' The primary key is what lets Rows.Find, Rows.Contains and Merge match rows by SS_SIFRA. The
    ''' default time is fixed when this method runs, not when a row is added. The flag is set even
    ''' if this setup threw.
    ''' </summary>
    Private Shared Sub Constructor_Stalna()
        Try
            cacheStalna.PrimaryKey = New DataColumn() {cacheStalna.Columns("SS_SIFRA")}
            cacheStalna.Columns("SS_DATUM_VRIJEME").DefaultValue = Now()
        Catch ex As Exception
            MsgBox("Constructor Stalna " + ex.Message)
        End Try
        cacheStalna_Constructed = True
    End Sub

    ''' <summary>
    ''' Brings the shared table up to date, reading local XML first when Tip is 0. Rows.Clear,
    ''' RemoveAt and Merge below act on the live shared table, so other readers can see it partway
    ''' through an update.
    ''' </summary>
    Public Shared Sub QueueStalna(ByVal Tip As Integer)
        Dim i As Integer = 0
        Dim isDataChanged As Boolean = False
        cacheStalna_Tip = Tip

        If cacheStalna_Tip = 0 Then
            cacheStalna_Tip = 1
            ' When no cached table comes back, the mode stays at 1 and the flag is cleared, so the
            ' server copy will replace the table.
            cacheStalna = ReadCacheXML("tblStalnaSredstva")
            If cacheStalna IsNot Nothing Then
                cacheStalna_Tip = 2
                Constructor_Stalna()
            Else
                cacheStalna_Constructed = False
            End If
        End If

        ' Offline mode stops here with whatever the local XML provided, which may be nothing.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheStalna_Constructed = True
            Return
        End If

        Dim ClientDate As Date = Date.MinValue
        If cacheStalna_Tip = 2 Then
            ClientDate = cacheStalna_Datum
            Del_CheckSum_Create(cacheStalna, "SS_SIFRA", "SS")
        End If
        Dim myREF As New CloudRefreshByte.CloudRefreshByteClient()
        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim OutMsg As String = ""
        Dim ServerLastUpdate As Date
        Dim vrCache As DataSet

        Dim bytes_Compressed As Byte() = Nothing

        Try
            ' The mode and ClientDate tell the server what to send. ServerLastUpdate and OutMsg
            ' come back as outputs.
            bytes_Compressed = myREF.Refresh_StalnaSredstva(gFirmaGUID, ClientDate, cacheStalna_Tip,
                                                            ServerLastUpdate, OutMsg)
            myREF.Close()
        Catch ex As Exception
            myREF.Abort()
            OutMsg = ex.ToString
        End Try
        ' Any server message or exception text skips the whole update without notice.
        If OutMsg = "" Then
            vrCache = UnZip_MS_HDD(New MemoryStream(bytes_Compressed))
            ' Table 0 holds the rows to take in; table 1, when present, lists every code that
            ' still exists. Keying both tables lets Contains and Merge match rows by SS_SIFRA.
            If vrCache.Tables.Count > 0 Then vrCache.Tables(0).PrimaryKey = New DataColumn() {vrCache.Tables(0).Columns("SS_SIFRA")}
            If vrCache.Tables.Count > 1 Then vrCache.Tables(1).PrimaryKey = New DataColumn() {vrCache.Tables(1).Columns("SS_SIFRA")}

            If cacheStalna_Tip = 2 And vrCache.Tables.Count > 1 Then
                ' Iterates backwards so RemoveAt does not shift rows not yet visited. For example,
                ' with cached codes 1, 2 and 3 and a server list of 1 and 3, only row 2 is
                ' removed.
                For i = cacheStalna.Rows.Count - 1 To 0 Step -1
                    If Not vrCache.Tables(1).Rows.Contains(cacheStalna.Rows(i).Item("SS_SIFRA")) Then
                        cacheStalna.Rows.RemoveAt(i)
                        isDataChanged = True
                    End If
                Next
            End If
            ' With no constructed table, the server copy replaces the cache completely and is then
            ' keyed.
            If Not cacheStalna_Constructed Then
                cacheStalna = Nothing
                cacheStalna = vrCache.Tables(0).Copy()
                Constructor_Stalna()
                isDataChanged = True
            Else
                'provjera strukture tabele
                If cacheStalna_Tip = 1 Then
                    ' A full reload empties the table but keeps its key and schema, then merges
                    ' the server rows. Columns the server no longer sends are dropped. If the
                    ' merge fails, the table falls back to a fresh server copy.
                    cacheStalna.Rows.Clear()
                    Try
                        cacheStalna.Merge(vrCache.Tables(0).Copy())
                        'provjera prvo da ne postoje kolone koje su prestale postojati
                        For i = cacheStalna.Columns.Count - 1 To 0 Step -1
                            If Not vrCache.Tables(0).Columns.Contains(cacheStalna.Columns(i).ColumnName) Then
                                cacheStalna.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch Ex As Exception
                        cacheStalna = Nothing
                        cacheStalna = vrCache.Tables(0).Copy()
                        Constructor_Stalna()
                    End Try
                    isDataChanged = True
                Else
                    If vrCache.Tables(0).Rows.Count > 0 Then
                        Try
                            ' The merge updates rows with matching keys and adds new ones. If it
                            ' fails, a full reload runs recursively, and this pass exits without
                            ' saving.
                            cacheStalna.Merge(vrCache.Tables(0).Copy())
                        Catch ex As Exception
                            QueueStalna(1)
                            Exit Sub
                        End Try
                        'provjera prvo da ne postoje kolone koje su prestale postojati
                        For i = cacheStalna.Columns.Count - 1 To 0 Step -1
                            If Not vrCache.Tables(0).Columns.Contains(cacheStalna.Columns(i).ColumnName) Then
                                cacheStalna.Columns.RemoveAt(i)
                            End If
                        Next
                        isDataChanged = True
                    End If
                End If
            End If
            Try
                cacheStalna_Datum = ServerLastUpdate
            Catch ex As Exception
                cacheStalna_Datum = Now()
            End Try
            If isDataChanged Then
                ' The XML file is rewritten only when rows changed, stamped with the server's time
                ' rather than local time.
                WriteCacheXML(cacheStalna, "tblStalnaSredstva", ServerLastUpdate)
            End If
            vrCache.Dispose()
        End If
    End Sub

#End Region

End Class
