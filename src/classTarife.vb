' Keeps an in-memory table of Tarife rows, keyed on TAR_BROJ, in step with the CloudSifrarnici and
' CloudRefreshByte services and a local XML cache file. QueueTarife loads or refreshes the table:
' mode 0 reads the file first, mode 1 asks for everything, and mode 2 asks for changes since
' cacheTarife_Datum. Snimi, SnimiCallBack and Brisi send edits to the server and mirror the
' outcome in the cache. A refused save or delete queues QueueTarife on the thread pool to resync.
' The methods that change cacheTarife take cacheTarife_Lock, while GetTarifaPosto and
' PopulateLookUpTarife read it for callers.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.Spreadsheet
Imports LineWin.LWReportServer
Imports System.ServiceModel
Imports LineWin.RemotingObjects.SQL
Imports System.Net.Mail
Imports LineWin.RemotingObjects.DataClass
Imports System.Threading

Public Class classTarife

    ''' <summary>
    ''' Shared table behind every lookup here; QueueTarife can replace the object itself, so a
    ''' reference held elsewhere may go stale.
    ''' </summary>
    Public Shared cacheTarife As New DataTable
    ''' <summary>
    ''' Set by Constructor_Tarife and by the offline path; while False, QueueTarife replaces the
    ''' table with the server's copy instead of merging into it.
    ''' </summary>
    Public Shared cacheTarife_Constructed As Boolean = False
    Public Shared cacheTarife_ExpireInDays As Integer = 2
    ''' <summary>
    ''' Server time of the last sync; mode 2 sends it so that only later changes come back.
    ''' </summary>
    Public Shared cacheTarife_Datum As Date
    ''' <summary>
    ''' Mode of the current refresh: 0 reads the cache file first, 1 is a full reload, 2 is changes
    ''' only.
    ''' </summary>
    Public Shared cacheTarife_Tip As Integer = 0
    Public Shared cacheTarife_IdleMinutes As Integer = 1
    ''' <summary>
    ''' Guards cacheTarife across the UI thread, save callbacks and queued refreshes.
    ''' </summary>
    Private Shared ReadOnly cacheTarife_Lock As New Object

    ''' <summary>
    ''' Deletes one row on the server synchronously and returns True only when the server replies
    ''' with an empty string; the row then leaves the cache and the file is rewritten. Any other
    ''' reply, or an exception, returns False.
    ''' </summary>
    Friend Shared Function Brisi(ByVal ID As String) As Boolean
        Dim nRet As Boolean = True

        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim result As String = ws.Brisi_Tarife(gFirmaGUID, ID)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(result) Then
                nRet = False
                ' An ERROR: reply is shown whole; otherwise the reply is a list of numeric codes
                ' separated by '|'.
                If result.StartsWith("ERROR:") Then
                    ErrorMessage(result)
                Else
                    Dim arr() As String = result.Split("|"c)
                    Dim i As Integer = 0
                    Dim sb As New System.Text.StringBuilder
                    ' For example, a reply "5|7" yields two warning lines; a part that is not a
                    ' number makes CInt throw, which lands in the Catch and returns False.
                    For i = 0 To arr.GetLength(0) - 1
                        ' Only code 2229 gets the extra detail from ProvjeraBrisanjaDetaljiZaRobno
                        ' for this ID.
                        If arr(i).ToString = "2229" Then
                            sb.AppendLine(" - " & LR(CInt(arr(i).ToString)) & " (" & ProvjeraBrisanjaDetaljiZaRobno("TARIFA", ID) & ")")
                        Else
                            sb.AppendLine(" - " & LR(CInt(arr(i).ToString)))
                        End If
                    Next
                    WarningMessage(LR(432) & vbCrLf & sb.ToString & vbCrLf & LR(433))
                End If
                ' A refused delete queues an incremental refresh (mode 2) so the cache matches the
                ' server again.
                ThreadPool.QueueUserWorkItem(AddressOf QueueTarife, 2)
            Else
                SyncLock cacheTarife_Lock
                    Dim drow As DataRow
                    ' Find relies on the primary key set by Constructor_Tarife; a row that is not
                    ' cached is simply skipped.
                    drow = cacheTarife.Rows.Find(ID)
                    If drow IsNot Nothing Then
                        cacheTarife.Rows.Remove(drow)
                    End If
                    ' Commits any pending changes in the whole table before it is written to file.
                    cacheTarife.AcceptChanges()
                    ' The file is rewritten even when the last row is removed, stamped with the last
                    ' sync's server time.
                    WriteCacheXML_Async(cacheTarife, "tblTarife", cacheTarife_Datum)
                End SyncLock
            End If

            Return nRet

        Catch ex As Exception
            nRet = False
            ' Abort rather than Close, because the channel may be faulted after an exception.
            ws.Abort()
            GlobalServiceMessage("classTarife-Brisi", ex.ToString)
            Return nRet
        End Try

    End Function

    ''' <summary>
    ''' Starts an asynchronous save and returns True as soon as the call is sent; the server's
    ''' verdict arrives later in SnimiCallBack. The cache is updated optimistically: a new row is
    ''' added and an edit is committed. False means the call could not be started.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim ac As New AsyncCallback(AddressOf SnimiCallBack)
        Dim result As String
        result = String.Empty
        Try
            ' The client is passed as the async state so the callback can end the call and close
            ' it. The cache is changed under the lock that the reply and the refresh take on their
            ' pool threads.
            SyncLock cacheTarife_Lock
                ws.BeginSnimi_Tarife(gFirmaGUID, isNew, Drow_DS(drow), result, ac, ws)

                ' Adding the row after BeginSnimi_Tarife means a throw from Begin leaves no new
                ' row in the cache.
                If isNew Then
                    cacheTarife.Rows.Add(drow)
                Else
                    drow.AcceptChanges()
                End If
            End SyncLock
            Return True

        Catch ex As Exception
            SyncLock cacheTarife_Lock
                ' An edit goes back to its original values; a new row was never added, so nothing
                ' has to be removed.
                If Not isNew Then drow.RejectChanges()
            End SyncLock
            ws.Abort()
            GlobalServiceMessage("classTarife-Snimi", ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs on a pool thread when the save completes and receives the client that Snimi passed as
    ''' async state.
    ''' </summary>
    Private Shared Sub SnimiCallBack(ByVal resault As IAsyncResult)
        Dim ws As CloudSifrarnici.CloudSifrarniciClient = CType(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Dim result As String
        result = String.Empty
        Try
            ws.EndSnimi_Tarife(result, resault)

            ws.Close()

            ' A non-empty result is a refusal: numeric text is a message code, and anything else
            ' is shown as it is.
            If Not String.IsNullOrWhiteSpace(result) Then
                If IsNumeric(result) Then
                    ErrorMessage(LR(CInt(result)))
                Else
                    ErrorMessage(result)
                End If
                ' A full refresh (mode 1) brings a refused edit back to the server's values.
                ThreadPool.QueueUserWorkItem(AddressOf QueueTarife, 1)
            Else
                ' On success the cache already holds the change, so it is only written to file.
                SyncLock cacheTarife_Lock
                    WriteCacheXML_Async(cacheTarife, "tblTarife", cacheTarife_Datum)
                End SyncLock
            End If

        Catch ex As Exception
            ws.Abort()
            ' A failed call leaves the outcome unknown, so mode 0 reloads the last written file,
            ' which drops the unconfirmed change, and then syncs.
            ThreadPool.QueueUserWorkItem(AddressOf QueueTarife, 0)
            GlobalServiceMessage("classTarife-SnimiEnd", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns TAR_POSTO for a TAR_BROJ key, or 0 when the cache is empty, the key is absent or the
    ''' cell is DBNull. For example, a row with TAR_POSTO 25 returns 25. The value goes through
    ''' ToString before CDec, so it is parsed with the current culture.
    ''' </summary>
    Friend Shared Function GetTarifaPosto(ByVal Tarifa As String) As Decimal
        GetTarifaPosto = 0
        If cacheTarife IsNot Nothing AndAlso cacheTarife.Rows.Count > 0 Then
            Dim foundRow As DataRow = cacheTarife.Rows.Find(Tarifa)
            Dim cellobject As Object = If(foundRow Is Nothing, Nothing, foundRow("TAR_POSTO"))
            If cellobject IsNot Nothing AndAlso Not IsDBNull(cellobject) Then
                GetTarifaPosto = CDec(cellobject.ToString)
            End If
        End If

    End Function

    ''' <summary>
    ''' Builds a separate lookup table from active rows sorted by TAR_BROJ, or returns Nothing when
    ''' the cache is empty. Only TAR_BROJ, TAR_NAZIV and TAR_POSTO remain, with the first two
    ''' renamed VM and DM.
    ''' </summary>
    Friend Shared Function PopulateLookUpTarife() As DataTable
        PopulateLookUpTarife = Nothing
        If Not cacheTarife Is Nothing AndAlso cacheTarife.Rows.Count > 0 Then
            Dim dv As DataView
            dv = New DataView(cacheTarife)
            dv.RowFilter = "TAR_AKTIVNO<>0"
            dv.Sort = "TAR_BROJ"
            PopulateLookUpTarife = dv.ToTable
            Dim i As Integer = 0
            For i = 0 To PopulateLookUpTarife.Rows.Count - 1
                ' For example, TAR_BROJ "3" and TAR_NAZIV "X" give "3 - X"; only the copy made by
                ' ToTable changes, not the cache.
                PopulateLookUpTarife.Rows(i)("TAR_NAZIV") = PopulateLookUpTarife.Rows(i)("TAR_BROJ") & " - " & PopulateLookUpTarife.Rows(i)("TAR_NAZIV")
            Next
            ' Goes backwards because removing a column shifts the indexes of the later ones.
            For i = PopulateLookUpTarife.Columns.Count - 1 To 0 Step -1
                Dim ColumnName As String = PopulateLookUpTarife.Columns(i).ColumnName
                Select Case ColumnName
                    Case "TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"
                    Case Else
                        PopulateLookUpTarife.Columns.Remove(PopulateLookUpTarife.Columns(i).ColumnName)
                End Select
            Next
            PopulateLookUpTarife.Columns("TAR_BROJ").ColumnName = "VM"
            PopulateLookUpTarife.Columns("TAR_NAZIV").ColumnName = "DM"
            dv.Dispose()

        End If
    End Function


    ''' <summary>
    ''' Loads or refreshes cacheTarife, with Tip as the mode kept in cacheTarife_Tip. The whole run
    ''' happens under cacheTarife_Lock, and the save and delete paths queue it on the thread pool.
    ''' </summary>
    Public Shared Sub QueueTarife(ByVal Tip As Integer)
        Dim i As Integer = 0
        Dim tLastDate As Date
        Dim needToWriteCacheXML As Boolean = False
        Dim syncSkipped As Boolean = False
        ' One refresh at a time, and none while Snimi, SnimiCallBack or Brisi change the cache.
        SyncLock cacheTarife_Lock
        cacheTarife_Tip = Tip

        ' Mode 0 tries the cache file. If the file is found, the run continues with changes only
        ' (mode 2). If it is missing, a full load (mode 1) fills an unconstructed table.
        If cacheTarife_Tip = 0 Then
            cacheTarife_Tip = 1
            cacheTarife = ReadCacheXML("tblTarife")
            If cacheTarife IsNot Nothing Then
                cacheTarife_Tip = 2
                Constructor_Tarife()
            Else
                cacheTarife_Constructed = False
            End If
        End If

        ' When offline, the table stays as read from the file, or Nothing if there was no file,
        ' and is marked constructed.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheTarife_Constructed = True
            Return
        End If

        If cacheTarife_Tip = 2 Then
            tLastDate = cacheTarife_Datum
            Del_CheckSum_Create(cacheTarife, "TAR_BROJ", "TAR")
        End If

        Dim ws As New CloudRefreshByte.CloudRefreshByteClient
        ' DODATO CREDENTIALS RADI AUTORIZACIJE
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim result As String = ""
        Dim buffer() As Byte = Nothing
        Dim MasterDataTime As Date
        Try
            ' The server returns a zipped DataSet, its own time in MasterDataTime and an error
            ' text in result; an empty result means success.
            buffer = ws.Refresh_Tarife(gFirmaGUID, tLastDate, cacheTarife_Tip, MasterDataTime, result)
            ws.Close()
            syncSkipped = True
        Catch ex As Exception
            ws.Abort()
            ' A failed call leaves the cache untouched, because the non-empty result skips all the
            ' processing below.
            result = " ws.Refresh - " & ex.Message
        End Try

        If result = "" Then
            ' Table 0 holds the rows to apply and table 1 the keys to keep; both are keyed on
            ' TAR_BROJ so that Contains and Merge match rows by key.
            Dim dsRead As DataSet = UnZip_MS_HDD(New MemoryStream(buffer))
            If dsRead.Tables.Count > 0 Then
                dsRead.Tables(0).PrimaryKey = New DataColumn() {dsRead.Tables(0).Columns("TAR_BROJ")}
            End If
            If dsRead.Tables.Count > 1 Then
                dsRead.Tables(1).PrimaryKey = New DataColumn() {dsRead.Tables(1).Columns("TAR_BROJ")}
            End If

            If cacheTarife_Tip = 2 And dsRead.Tables.Count > 1 Then
                ' Goes backwards so RemoveAt does not skip rows; any cached row whose key is
                ' absent from table 1 is dropped.
                For i = cacheTarife.Rows.Count - 1 To 0 Step -1
                    If Not dsRead.Tables(1).Rows.Contains(cacheTarife.Rows(i)("TAR_BROJ")) Then
                        cacheTarife.Rows.RemoveAt(i)
                        needToWriteCacheXML = True
                    End If
                Next
            End If


            ' There are three cases. A table that was never constructed is replaced by the server
            ' copy. Mode 1 clears the existing table and merges into it, falling back to a
            ' replacement if the schemas clash. Otherwise the changed rows are merged by key.
            If Not cacheTarife_Constructed Then
                cacheTarife = Nothing
                cacheTarife = dsRead.Tables(0).Copy
                Constructor_Tarife()
                needToWriteCacheXML = True
            ElseIf cacheTarife_Tip = 1 Then
                cacheTarife.Rows.Clear()
                Try
                    cacheTarife.Merge(dsRead.Tables(0).Copy)
                    ' Columns the server no longer sends are dropped, so the cached schema follows
                    ' the server's.
                    For i = cacheTarife.Columns.Count - 1 To 0 Step -1
                        If Not dsRead.Tables(0).Columns.Contains(cacheTarife.Columns(i).ColumnName) Then
                            cacheTarife.Columns.RemoveAt(i)
                        End If
                    Next
                Catch ex As Exception
                    cacheTarife = Nothing
                    cacheTarife = dsRead.Tables(0).Copy
                    Constructor_Tarife()
                End Try
                needToWriteCacheXML = True
            ElseIf dsRead.Tables(0).Rows.Count > 0 Then
                Try
                    cacheTarife.Merge(dsRead.Tables(0).Copy)
                Catch ex As Exception
                    ' A failed incremental merge falls back to a full reload; SyncLock re-enters
                    ' on the same thread, and Return skips the rest of this run.
                    QueueTarife(1)
                    Return
                End Try
                For i = cacheTarife.Columns.Count - 1 To 0 Step -1
                    If Not dsRead.Tables(0).Columns.Contains(cacheTarife.Columns(i).ColumnName) Then
                        cacheTarife.Columns.RemoveAt(i)
                    End If
                Next
                needToWriteCacheXML = True
            End If

            Try
                cacheTarife_Datum = MasterDataTime
            Catch
                cacheTarife_Datum = Now
            End Try


            ' If rows changed, the whole file is rewritten; otherwise SamoOsvjeziDatumXMLFajlu is
            ' called with the new server time.
            If needToWriteCacheXML Then
                WriteCacheXML(cacheTarife, "tblTarife", MasterDataTime)
            ElseIf syncSkipped Then
                SamoOsvjeziDatumXMLFajlu("tblTarife", MasterDataTime)
            End If

            dsRead.Dispose()
        End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Sets TAR_BROJ as the primary key, which Rows.Find, Rows.Contains and merging by key depend
    ''' on, and sets defaults for new rows. The TAR_datum_vrijeme default is the time this runs, not
    ''' the time a row is added. A failure is shown in a message box, yet the table is still marked
    ''' constructed.
    ''' </summary>
    Private Shared Sub Constructor_Tarife()

        Try
            cacheTarife.PrimaryKey = New DataColumn() {cacheTarife.Columns("TAR_BROJ")}
            cacheTarife.Columns("TAR_datum_vrijeme").DefaultValue = Now
            cacheTarife.Columns("TAR_Aktivno").DefaultValue = 1
            cacheTarife.Columns("TAR_POSTO").DefaultValue = 0

        Catch ex As Exception
            MsgBox("Construtor Tarife " & ex.Message)
        End Try
        cacheTarife_Constructed = True
    End Sub

End Class
