' Keeps a shared in-memory DataTable of notes in step with a cloud service and a cache file on
' disk. QueueNapomene fills the table: it may first load the file, then asks the refresh service
' for either the whole table or only the changes since the last server time, merges the answer and
' rewrites the file. Snimi puts a row in the cache and sends it to the service asynchronously;
' SnimiCallBack then gives the row the key the server assigned. Brisi deletes on the service first
' and only then from the cache. All of them change the table only while holding one shared lock,
' and a failure reported by the service queues a refresh on the thread pool.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Public Class classNapomene
    ''' <summary>
    ''' Server UTC time of the last successful refresh. An incremental refresh sends it so the
    ''' service returns only later changes, and every cache-file write stores it.
    ''' </summary>
    Public Shared cacheNapomene_Datum As Date
    ''' <summary>
    ''' QueueNapomene reassigns this field to a new table on a load or a full rebuild, so a
    ''' reference taken earlier can point to a table that is no longer cached.
    ''' </summary>
    Public Shared cacheNapomene As New DataTable
    ''' <summary>
    ''' False until Constructor_Napomene has set the key, the defaults and the handler on the
    ''' current table. While it is false, the next successful refresh replaces the table with the
    ''' server's copy.
    ''' </summary>
    Public Shared cacheNapomene_Constructed As Boolean = False
    Public Shared cacheNapomene_ExpireInDays As Integer = 2
    ''' <summary>
    ''' Mode of the refresh in progress: 0 loads the disk file first, 1 asks for the full table, and
    ''' 2 asks for changes since cacheNapomene_Datum. Mode 0 always becomes 1 or 2 before the
    ''' service is called.
    ''' </summary>
    Public Shared cacheNapomene_Tip As Integer = 0
    Public Shared cacheNapomene_IdleMinutes As Integer = 1
    Private Shared ReadOnly cacheNapomene_Lock As New Object

    ''' <summary>
    ''' Returns True once the save has been handed to the service, not when the server accepts it.
    ''' The outcome arrives in SnimiCallBack, which gets the client as its state object so it can
    ''' end the call and close the client.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim RV As Boolean = True
        Dim cl As New CloudSifrarnici.CloudSifrarniciClient()
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim callback As System.AsyncCallback = AddressOf SnimiCallBack
        Try
            Dim dsSnimi = Drow_DS(drow, False)
            ' The cache is changed under the lock that the callback and the refresh take on
            ' their pool threads.
            SyncLock cacheNapomene_Lock
                ' A new row is in the cache before the call starts, so the callback finds it.
                If isNew Then
                    cacheNapomene.Rows.Add(drow)
                End If
                cl.BeginSnimi_Napomene(gFirmaGUID, isNew, dsSnimi, callback, cl)
                ' An edited row is accepted at once, ahead of the server's answer. A failure
                ' reported later is handled by the refresh that the callback queues.
                If Not isNew Then
                    drow.AcceptChanges()
                End If
            End SyncLock
        Catch ex As Exception
            RV = False
            cl.Abort()
            SyncLock cacheNapomene_Lock
                If Not isNew Then
                    ' If the save cannot be sent, an edited row goes back to its last accepted values
                    ' and a new row leaves the cache.
                    drow.RejectChanges()
                ElseIf drow.RowState <> DataRowState.Detached Then
                    cacheNapomene.Rows.Remove(drow)
                End If
            End SyncLock
            GlobalServiceMessage("classNapomene-Snimi", ex.ToString)
        End Try
        Return RV
    End Function

    Private Shared Sub SnimiCallBack(ByVal resault As System.IAsyncResult)
        Dim cl As CloudSifrarnici.CloudSifrarniciClient
        Dim poruka As String = String.Empty
        Dim vRecnum As Integer = 0

        cl = CType(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Try
            ' poruka carries the server's message and vRecnum the key the row was cached under. ID
            ' is the key the server assigned.
            Dim ID As Integer = cl.EndSnimi_Napomene(resault, poruka, vRecnum)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                ' A numeric message is a code that LR turns into text.
                If IsNumeric(poruka) Then
                    ErrorMessage(LR(CInt(poruka), -1))
                Else
                    ErrorMessage(poruka)
                End If
                ' After a failed save, a full refresh brings the cache back in line with the
                ' server.
                ThreadPool.QueueUserWorkItem(AddressOf QueueNapomene, 1)
            Else
                SyncLock cacheNapomene_Lock
                    Try
                        ' For a row cached under NAP_ID 5 and stored as 57, Find(5) locates it and
                        ' its key becomes 57. If no row has that key, Find returns Nothing, the
                        ' assignment throws, and the empty Catch still lets the file be written.
                        cacheNapomene.Rows.Find(vRecnum).Item("NAP_ID") = ID
                        cacheNapomene.AcceptChanges()
                    Catch ex As Exception
                    End Try
                    WriteCacheXML_Async(cacheNapomene, "tblNapomene", cacheNapomene_Datum)
                End SyncLock
            End If
            cl.Close()
        Catch ex As Exception
            ' Any failure here, including one from EndSnimi_Napomene, queues a refresh in mode 0,
            ' which reloads the disk file before asking the service.
            ThreadPool.QueueUserWorkItem(AddressOf QueueNapomene, 0)
            GlobalServiceMessage("classNapomene-SnimiEnd", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes synchronously on the service before touching the cache, so a row leaves the cache
    ''' only after the server agrees. RV is True only when the service returns an empty string.
    ''' </summary>
    Friend Shared Function Brisi(ByVal ID As Integer) As String
        Dim RV As Boolean = True
        Dim cl As New CloudSifrarnici.CloudSifrarniciClient()
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            Dim res As String = cl.Brisi_Napomene(gFirmaGUID, ID)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(res) Then
                RV = False
                ' Only replies starting with ERROR: are shown. Any other non-empty reply still
                ' counts as a failure and triggers an incremental refresh.
                If res.StartsWith("ERROR:") Then
                    ErrorMessage(res)
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueNapomene, 2)
            Else
                SyncLock cacheNapomene_Lock
                    ' Find returns Nothing when no cached row has this key, and then the removal
                    ' is skipped.
                    Dim row As DataRow = cacheNapomene.Rows.Find(ID)
                    If row IsNot Nothing Then
                        cacheNapomene.Rows.Remove(row)
                    End If
                    cacheNapomene.AcceptChanges()
                    ' The cache is written to disk even when it is now empty.
                    WriteCacheXML_Async(cacheNapomene, "tblNapomene", cacheNapomene_Datum)
                End SyncLock
            End If
        Catch ex As Exception
            RV = False
            cl.Abort()
            GlobalServiceMessage("classNapomene-Brisi", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>
    ''' Tip is the starting mode. The method runs on pool threads and is also called directly.
    ''' </summary>
    Friend Shared Sub QueueNapomene(ByVal Tip As Integer)
        Dim i As Integer = 0
        Dim Must_Save As Boolean = False
        ' One refresh at a time, and none while Snimi, SnimiCallBack or Brisi change the cache.
        SyncLock cacheNapomene_Lock
        cacheNapomene_Tip = Tip
        If cacheNapomene_Tip = 0 Then
            cacheNapomene_Tip = 1
            ' When the file yields a table, the refresh continues in mode 2 from its saved date.
            ' Otherwise mode 1 fetches everything and the table is rebuilt.
            cacheNapomene = ReadCacheXML("tblNapomene")
            If cacheNapomene IsNot Nothing Then
                cacheNapomene_Tip = 2
                Constructor_Napomene()
            Else
                cacheNapomene_Constructed = False
            End If
        End If
        ' When offline, the cache stays as loaded and the service is not contacted. It counts as
        ' constructed only if there is a table, so that a later refresh with no file loads it whole.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheNapomene_Constructed = cacheNapomene IsNot Nothing
            Exit Sub
        End If
        ' vDatum stays Nothing unless the mode is 2.
        Dim vDatum As Date = Nothing
        If cacheNapomene_Tip = 2 Then
            vDatum = cacheNapomene_Datum
            Del_CheckSum_Create(cacheNapomene, "NAP_ID", "NAP")
        End If
        Dim cl As New CloudRefreshByte.CloudRefreshByteClient()
        Dim res As String = ""
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim CloudUTC As Date
        Dim Byte_Array() As Byte = Nothing
        Try
            ' Returns a zipped data set, the server's UTC time in CloudUTC and an error text in
            ' res. A thrown exception is folded into res, so the cache is left as it is.
            Byte_Array = cl.Refresh_Napomene(gFirmaGUID, vDatum, cacheNapomene_Tip, CloudUTC, res)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            res = ex.Message
        End Try
        If res = String.Empty Then
            Dim TBL_DS As DataSet = UnZip_MS_HDD(New IO.MemoryStream(Byte_Array))
            ' Keys on NAP_ID let Merge match existing rows and let Rows.Contains test the key
            ' list.
            If TBL_DS.Tables.Contains("tblNapomene") Then
                TBL_DS.Tables("tblNapomene").PrimaryKey = New DataColumn() {TBL_DS.Tables("tblNapomene").Columns("NAP_ID")}
            End If
            If TBL_DS.Tables.Contains("Kljucevi_tblNapomene") Then
                TBL_DS.Tables("Kljucevi_tblNapomene").PrimaryKey = New DataColumn() {TBL_DS.Tables("Kljucevi_tblNapomene").Columns("NAP_ID")}
            End If
            If cacheNapomene_Tip = 2 AndAlso TBL_DS.Tables.Contains("Kljucevi_tblNapomene") Then
                ' Mode 2 drops rows the server no longer lists. For example, with cached keys 1, 2
                ' and 3 and a key list of 1 and 3, row 2 is removed and Must_Save becomes True.
                ' The loop runs backwards so RemoveAt does not shift rows still to be checked.
                For i = cacheNapomene.Rows.Count - 1 To 0 Step -1
                    If Not TBL_DS.Tables("Kljucevi_tblNapomene").Rows.Contains(cacheNapomene.Rows(i).Item("NAP_ID")) Then
                        cacheNapomene.Rows.RemoveAt(i)
                        Must_Save = True
                    End If
                Next
            End If
            ' The server's table replaces the cache whole and then gets its key, defaults and
            ' handler.
            If Not cacheNapomene_Constructed Then
                cacheNapomene = Nothing
                cacheNapomene = TBL_DS.Tables(0).Copy
                Constructor_Napomene()
                Must_Save = True
            Else
                If cacheNapomene_Tip = 1 Then
                    ' Clearing before Merge makes the server's rows the full content, so rows
                    ' deleted on the server disappear.
                    cacheNapomene.Rows.Clear()
                    Try
                        cacheNapomene.Merge(TBL_DS.Tables(0).Copy)
                        '   Strukturalne promjene u tabeli
                        For i = cacheNapomene.Columns.Count - 1 To 0 Step -1
                            ' Columns the server table lacks are dropped, again walking backwards
                            ' so removals keep the indexes still to be visited valid.
                            If Not TBL_DS.Tables(0).Columns.Contains(cacheNapomene.Columns(i).ColumnName) Then
                                cacheNapomene.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        ' If the merge or the column pass throws, the server's table replaces the
                        ' cache whole.
                        cacheNapomene = Nothing
                        cacheNapomene = TBL_DS.Tables(0).Copy
                        Constructor_Napomene()
                    End Try
                    Must_Save = True
                Else
                    ' In mode 2, an empty change set leaves the table as it is, and only the
                    ' deletions found above can force a save.
                    If TBL_DS.Tables("tblNapomene").Rows.Count > 0 Then
                        '   Merge single or multiple row/s
                        Try
                            cacheNapomene.Merge(TBL_DS.Tables("tblNapomene").Copy)
                        Catch ex As Exception
                            ' A failed incremental merge falls back to a full refresh. SyncLock
                            ' re-enters on the same thread, and Exit Sub skips the date and save
                            ' steps, which the nested call handles.
                            QueueNapomene(1)
                            Exit Sub
                        End Try
                        '   Strukturalne promjene u tabeli
                        For i = cacheNapomene.Columns.Count - 1 To 0 Step -1
                            If Not TBL_DS.Tables(0).Columns.Contains(cacheNapomene.Columns(i).ColumnName) Then
                                cacheNapomene.Columns.RemoveAt(i)
                            End If
                        Next
                        Must_Save = True
                    End If
                End If
            End If
            Try
                ' The server's time, not the local clock, becomes the start of the next
                ' incremental refresh.
                cacheNapomene_Datum = CloudUTC
            Catch ex As Exception
                cacheNapomene_Datum = Now
            End Try
            If Must_Save Then
                ' Written synchronously here, unlike the async writes in the save and delete
                ' paths, and only when rows or columns changed.
                WriteCacheXML(cacheNapomene, "tblNapomene", CloudUTC)
            End If
            TBL_DS.Dispose()
        End If
        End SyncLock
    End Sub

    Private Shared Sub Constructor_Napomene()
        '   = PrimaryKeys for DataTable
        Try
            cacheNapomene.PrimaryKey = New DataColumn() {cacheNapomene.Columns("NAP_ID")}
            cacheNapomene.Columns("NAP_Aktivno").DefaultValue = 1
            ' The default holds the setup time; TableNewRow stamps each new row with the time it
            ' is created.
            cacheNapomene.Columns("NAP_datum_vrijeme").DefaultValue = Now
            ' Removing the handler first keeps it from being attached twice when the same table is
            ' constructed again.
            RemoveHandler cacheNapomene.TableNewRow, AddressOf cacheNapomene_TableNewRow
            AddHandler cacheNapomene.TableNewRow, AddressOf cacheNapomene_TableNewRow
        Catch ex As Exception
            MsgBox("Constructor Napomene " & ex.Message)
        End Try
        ' Set even when a step above failed, once the error has been shown.
        cacheNapomene_Constructed = True
    End Sub

    Private Shared Sub cacheNapomene_TableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        e.Row("NAP_datum_vrijeme") = Now
    End Sub

End Class
