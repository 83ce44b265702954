' Keeps the process-wide cacheSitni table, keyed on SI_SIFRA, in step with two web services.
' QueueSitni fills it from a local XML cache file and from Refresh_Sitni, while Snimi and Brisi
' send one save or delete and then patch the table in place. All three work on the same shared
' fields: cacheSitni_Constructed decides whether a refresh builds a new table or merges into the
' existing one, and cacheSitni_Datum carries the server time from one refresh to the next
' incremental one. A refused delete queues an incremental QueueSitni on the thread pool. Changes
' are written back to the cache file, which a later start in mode 3 or offline reads.
Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' Small inventory (sitni inventar): the shared cache cacheSitni ("tblSitni", key SI_SIFRA)
''' refreshed through CloudRefreshByte and saved and deleted through CloudSifrarnici.
''' </summary>
Public Class classSitni

    ''' <summary>
    ''' Bookkeeping for the cache. _Constructed tells QueueSitni that the table exists and has its
    ''' key. _Datum is the server time sent as the start of the next incremental refresh. _Tip is
    ''' the mode of the running refresh after QueueSitni has rewritten it. _Nacin is 1 after a
    ''' file-only load, 0 when that file was missing, and 2 once a service refresh has started.
    ''' </summary>
    Public Shared cacheSitni As New DataTable, cacheSitni_Constructed As Boolean = False, cacheSitni_Datum As Date, cacheSitni_Tip As Integer = 0, cacheSitni_Nacin As Int16 = 0

    ''' <summary>
    ''' Saves the row and waits for the answer; a new row joins the cache. A refused save shows
    ''' the service's message and rolls an edit back.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        ' RV starts True, and only the failure paths below set it to False.
        Dim RV As Boolean = True
        ' Each call builds its own client with the auto-login credentials and the endpoint
        ' resolved by service name, so no channel outlives the call.
        Dim cl As New CloudSifrarnici.CloudSifrarniciClient()
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            ' Drow_DS(drow, False) packs the row for the service. An empty reply means saved; a
            ' numeric reply is shown through LR(code, -1); any other text is shown as it is.
            Dim poruka As String = cl.Snimi_Sitni(gFirmaGUID, isNew, Drow_DS(drow, False))
            ' Close is reached only when the call returned; an exception skips it and goes
            ' straight to the handler.
            cl.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                RV = False
                If IsNumeric(poruka) Then
                    ErrorMessage(LR(CInt(poruka), -1))
                Else
                    ErrorMessage(poruka)
                End If
                ' An edited row gets its original values back so the cache keeps matching the
                ' server; a new row has not been added to cacheSitni yet, so nothing needs
                ' undoing.
                If Not isNew Then drow.RejectChanges()
            Else
                ' A new row joins the cache only after the service accepted it; drow must have
                ' been made from cacheSitni's own schema (NewRow) for Rows.Add to take it.
                If isNew Then cacheSitni.Rows.Add(drow)
                ' Marks the added or edited row Unchanged, so a later RejectChanges cannot roll it
                ' back past this saved state.
                cacheSitni.AcceptChanges()
                ' The file is written in the background and stamped with local Now, whereas
                ' QueueSitni stamps it with the server's time.
                WriteCacheXML_Async(cacheSitni, "tblSitni", Now)
            End If
        Catch ex As Exception
            RV = False
            ' Any exception, from the call or from Close, counts as a failed save and rolls an
            ' edit back in the same way.
            If Not isNew Then drow.RejectChanges()
            GlobalServiceMessage("classSitni-Snimi", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>Deletes the item on the service and, when that succeeds, from the cache.</summary>
    Friend Shared Function Brisi(ByVal Sifra As String) As Boolean
        Dim RV As Boolean = True
        Dim cl As New CloudSifrarnici.CloudSifrarniciClient()
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            ' An empty reply means deleted. Text starting with "ERROR:" is shown as it is. Any
            ' other reply is read as numeric codes separated by "|".
            Dim res As String = cl.Brisi_Sitni(gFirmaGUID, Sifra)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(res) Then
                RV = False
                If res.StartsWith("ERROR:") Then
                    ErrorMessage(res)
                Else
                    Dim sb As New Text.StringBuilder
                    ' Each part is passed to CInt. For example, "12|7" builds two lines, " - " &
                    ' LR(12, -1) and " - " & LR(7, -1). A non-numeric part throws, and the catch
                    ' reports it.
                    For Each kod As String In res.Split("|"c)
                        sb.AppendLine(" - " & LR(CInt(kod), -1))
                    Next
                    ' The list sits between the texts for 432 and 433 and is shown as a warning,
                    ' not an error.
                    WarningMessage(LR(432, -1) & vbCrLf & sb.ToString & vbCrLf & LR(433, -1))
                End If
                ' After a refused delete, an incremental refresh (mode 2) runs on a pool thread,
                ' so the caller returns at once while the cache is brought up to date from the
                ' server.
                ThreadPool.QueueUserWorkItem(AddressOf QueueSitni, 2)
            Else
                ' Find depends on the SI_SIFRA key set by Constructor_Sitni; a code that is not
                ' cached is skipped.
                Dim row As DataRow = cacheSitni.Rows.Find(Sifra)
                If row IsNot Nothing Then cacheSitni.Rows.Remove(row)
                cacheSitni.AcceptChanges()
                ' The file is rewritten only while rows remain; removing the last row leaves the
                ' previous file as it was.
                If cacheSitni.Rows.Count > 0 Then WriteCacheXML_Async(cacheSitni, "tblSitni", Now)
            End If
        Catch ex As Exception
            RV = False
            GlobalServiceMessage("classSitni-Brisi", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheSitni_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueSitni(ByVal Tip As Integer)
        ' dfDateTimeTemp is passed to Refresh_Sitni, then stored as cacheSitni_Datum and used as
        ' the file stamp. refetch records that the table changed and the file must be rewritten.
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        ' The shared mode is replaced at once, and the branches below rewrite it step by step.
        cacheSitni_Tip = Tip

        ' With a readable file, mode 3 never calls the service; Nacin = 1 marks a file-only load,
        ' so a later mode 4 still fetches from the server.
        If cacheSitni_Tip = 3 Then
            cacheSitni = ReadCacheXML("tblSitni")
            If cacheSitni IsNot Nothing Then
                Constructor_Sitni()
                cacheSitni_Nacin = 1
                Exit Sub
            Else
                ' No file: continue as a full reload with Constructed False, so the service result
                ' becomes the new table.
                cacheSitni_Tip = 1
                cacheSitni_Nacin = 0
                cacheSitni_Constructed = False
            End If
        End If

        ' Mode 0, or any mode while offline, tries the file first. With a file, the rest becomes
        ' an incremental refresh (mode 2) from cacheSitni_Datum as it stands; without one, it is a
        ' full reload.
        If cacheSitni_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSitni_Tip = 1
            cacheSitni = ReadCacheXML("tblSitni")
            If cacheSitni IsNot Nothing Then
                cacheSitni_Tip = 2
                Constructor_Sitni()
            Else
                cacheSitni_Constructed = False
            End If
        End If

        ' Offline ends here after the file attempt; Constructed is set True even when no file was
        ' found.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSitni_Constructed = True
            Exit Sub
        End If

        ' Example: startup in mode 3 reads the file (Nacin 1), so a later mode 4 becomes a full
        ' reload; once a service refresh has started (Nacin 2), mode 4 returns at once.
        If cacheSitni_Tip = 4 AndAlso cacheSitni_Nacin = 2 Then
            Exit Sub
        ElseIf cacheSitni_Tip = 4 Then
            cacheSitni_Tip = 1
        End If

        ' Set before the call, so a failed service call still counts as started for mode 4.
        cacheSitni_Nacin = 2

        ' Left at the Date default (DateTime.MinValue) for every mode except 2.
        Dim dfDateTime As Date = Nothing
        If cacheSitni_Tip = 2 Then
            dfDateTime = cacheSitni_Datum
            ' Only mode 2 sends the last server time, and it first calls Del_CheckSum_Create on
            ' the current rows' SI_SIFRA keys with prefix "SI".
            Del_CheckSum_Create(cacheSitni, "SI_SIFRA", "SI")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' A service-side error and an exception both end up in Greska, so the single test
            ' below covers both.
            byteResult = proxyRefreshByte.Refresh_Sitni(gFirmaGUID, dfDateTime, cacheSitni_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        ' On any error, the cache, its date and the file stay as they were, and nothing is shown.
        If Greska = "" Then
            ' UnZip_MS_HDD turns the returned bytes back into a DataSet.
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("SI_SIFRA")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("SI_SIFRA")}

            ' Mode 2 pruning: a cached row whose key is not among table 1's keys is removed.
            ' Example: cache A, B, C and table 1 A, C removes B. Walking from the last index keeps
            ' the remaining indexes valid.
            If cacheSitni_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheSitni.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheSitni.Rows(i)("SI_SIFRA")) Then
                        cacheSitni.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' A cache not built yet (first load, or no file) is simply replaced by a keyed copy of
            ' table 0.
            If cacheSitni_Constructed = False Then
                cacheSitni = Nothing
                cacheSitni = dsSet.Tables(0).Copy
                Constructor_Sitni()
                refetch = True
            Else
                If cacheSitni_Tip = 1 Then
                    ' A full reload empties the existing table, merges the returned rows and drops
                    ' the columns the server no longer sends. If that throws, a fresh keyed copy
                    ' replaces the table object.
                    cacheSitni.Rows.Clear()
                    Try
                        cacheSitni.Merge(dsSet.Tables(0).Copy)
                        For i = cacheSitni.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSitni.Columns(i).ColumnName) Then
                                cacheSitni.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheSitni = Nothing
                        cacheSitni = dsSet.Tables(0).Copy
                        Constructor_Sitni()
                    End Try
                    refetch = True
                Else
                    ' Incremental: table 0 holds only new or changed rows, which Merge matches on
                    ' the primary key to overwrite or add. An empty table 0 leaves the cache as
                    ' the pruning left it.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheSitni.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            ' A merge that fails restarts as a full reload in this same thread,
                            ' and this run stops.
                            QueueSitni(1)
                            Exit Sub
                        End Try
                        ' Columns absent from the answer are removed, so the cache's schema
                        ' follows the server's.
                        For i = cacheSitni.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSitni.Columns(i).ColumnName) Then
                                cacheSitni.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            ' The server's time becomes the starting point of the next mode-2 refresh.
            Try
                cacheSitni_Datum = dfDateTimeTemp
            Catch
                cacheSitni_Datum = Now
            End Try

            ' The file is rewritten only when rows were pruned, merged or replaced, and it is
            ' stamped with the server's time.
            If refetch = True Then
                WriteCacheXML(cacheSitni, "tblSitni", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            ' Progress is shown only when the main form exists, since a refresh can run before it
            ' does.
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Sitni inventar")
        End If

    End Sub
    ''' <summary>
    ''' The key on SI_SIFRA is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_Sitni()
        Try
            ' A missing SI_SIFRA column or duplicate codes make this throw. The message box
            ' reports it, but the load goes on.
            cacheSitni.PrimaryKey = New DataColumn() {cacheSitni.Columns("SI_SIFRA")}
        Catch ex As Exception
            MsgBox("Constructor Sitni " & ex.Message)
        End Try
        cacheSitni_Constructed = True
    End Sub
End Class
