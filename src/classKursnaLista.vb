' Exchange rates are held in one shared DataTable keyed on KL_ID, loaded from a local XML file and
' kept in step with a remote service, and rate lookups, grid views and the currency list are
' served from it. QueueKursnaLista fills or refreshes the table, doing a full or incremental
' reload according to cacheKursnaLista_Tip, and saves it to disk when rows changed. Snimi, Brisi
' and ImportCBBH send edits and imports to the service. Their replies update the cache in place or
' queue a refresh on a pool thread. Writes go through cacheKursnaLista_Lock, but the read methods
' take no lock.
Imports System.Threading

Public Class classKursnaLista
    ''' <summary>
    ''' Refreshes can assign a new table object here, so a caller that kept an earlier reference
    ''' goes on seeing the old rows.
    ''' </summary>
    Public Shared cacheKursnaLista As New DataTable
    ''' <summary>
    ''' Version stamp returned by the last successful refresh. An incremental refresh sends it back
    ''' as dbLast so the service returns only later changes.
    ''' </summary>
    Public Shared cacheKursnaLista_Datum As Date
    ''' <summary>
    ''' Set only by Constructor_KursnaLista, or in offline mode. While it is False, the next online
    ''' refresh replaces the whole table with the server copy.
    ''' </summary>
    Public Shared cacheKursnaLista_Constructed As Boolean = False
    Public Shared cacheKursnaLista_ExpireInDays As Integer = 2
    ''' <summary>
    ''' Refresh mode. 0 loads from disk first, 1 asks for a full reload, and 2 asks only for changes
    ''' plus the list of current ids.
    ''' </summary>
    Public Shared cacheKursnaLista_Tip As Integer = 0
    Public Shared cacheKursnaLista_IdleMinutes As Integer = 1
    ''' <summary>
    ''' Private lock object; Monitor is reentrant, so the recursive QueueKursnaLista(1) call can
    ''' take it again on the same thread.
    ''' </summary>
    Private Shared ReadOnly cacheKursnaLista_Lock As New Object

    ''' <summary>
    ''' Returns the rate of the newest row for Valuta dated on or before NaDan. KursNaDan receives
    ''' that row's date with no time part. With EUR rows dated the 1st and the 10th and NaDan on the
    ''' 5th, the 1st's rate is returned. With no match the result is 0 and KursNaDan is left
    ''' unchanged.
    ''' </summary>
    Friend Shared Function GetKursNaDatumLINQ(ByVal Valuta As String, ByVal NaDan As Date, Optional ByRef KursNaDan As Date = Nothing) As Decimal
        Dim Kurs As Decimal = 0

        ' Sorting descending before Take 1 is what makes the single row taken the latest
        ' qualifying date.
        Dim query_kr = From kr In cacheKursnaLista.AsEnumerable
                       Order By kr.Item("KL_DATUMOD") Descending
                       Where kr.Item("KL_VALUTA") = Valuta And kr.Item("KL_DATUMOD") <= NaDan
                       Take 1
                       Select KL_KURS = kr.Item("KL_KURS"), KL_DATUMOD = kr.Item("KL_DATUMOD")

        Dim query_DT As New DataTable

        If query_kr IsNot Nothing Then
            query_DT = query_to_DataTable(query_kr)
        End If

        If Not query_DT Is Nothing AndAlso query_DT.Rows.Count > 0 Then
            Kurs = CDec(query_DT.Rows(0).Item("KL_KURS"))
            ' Formatting as a short date and parsing back drops the time of day, relying on both
            ' steps using the current culture.
            KursNaDan = CDate(FormatDateTime(CDate(query_DT.Rows(0).Item("KL_DATUMOD")), DateFormat.ShortDate))
        End If
        query_DT.Dispose()
        Return Kurs
    End Function

    ''' <summary>
    ''' Fixed currency list: VALUTA is the stored code and DISPLAY is the shown text.
    ''' </summary>
    Friend Shared Function PopulateLookUpValuta() As System.Data.DataTable
        Dim dt As New DataTable
        dt.Columns.Add("VALUTA", Type.GetType("System.String"))
        dt.Columns.Add("DISPLAY", Type.GetType("System.String"))

        dt.Rows.Add("KM", "KM")
        dt.Rows.Add("USD", "USD")
        dt.Rows.Add("EUR", "EUR")
        dt.Rows.Add("GBP", "GBP")
        dt.Rows.Add("HRK", "HRK")
        dt.Rows.Add("CHF", "CHF")
        dt.Rows.Add("CAD", "CAD")
        dt.Rows.Add("AUD", "AUD")
        dt.Rows.Add("JPY", "JPY")
        dt.Rows.Add("RSD", "RSD")
        ' The only row whose stored code and display text differ.
        dt.Rows.Add("SDR", "XDR")
        dt.Rows.Add("CNY", "CNY") ' 2010.5.25 
        dt.Rows.Add("CZK", "CZK") ' 2010.5.26 
        dt.Rows.Add("DKK", "DKK") ' 2010.6.15 
        dt.Rows.Add("HUF", "HUF") '2010.6.16
        dt.Rows.Add("SEK", "SEK") '2010.6.29
        dt.Rows.Add("NOK", "NOK") '2010.6.29
        dt.Rows.Add("RUB", "RUB") '2011.8.25
        dt.Rows.Add("LTL", "LTL") '2014.7.29
        dt.Rows.Add("TRY", "TRY") '2015.8.4
        dt.Rows.Add("ZAR", "ZAR") '2016.2.17
        dt.Rows.Add("BAM", "BAM") '2016.11.29

        Return dt
    End Function

    ''' <summary>
    ''' The filter is a DataView RowFilter expression; the default keeps rows whose K_Aktivno is
    ''' non-zero. Nothing, not an empty table, comes back when the cache is missing or empty, so
    ''' callers must check for it.
    ''' </summary>
    Friend Shared Function PopulateGrid(Optional ByVal sFilter As String = "K_Aktivno<>0") As System.Data.DataTable
        Dim dt As New DataTable
        Dim dw As DataView
        'proba da hit bude brzi
        If Not cacheKursnaLista Is Nothing AndAlso cacheKursnaLista.Rows.Count > 0 Then
            dw = New DataView(cacheKursnaLista)
            dw.RowFilter = sFilter
            dt = dw.ToTable()
            dw.Dispose()
        Else
            dt = Nothing
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Returns one currency's rows as a copy, ordered by KL_DatumOd from oldest to newest, or
    ''' Nothing when the cache is missing or empty.
    ''' </summary>
    Friend Shared Function PopulateGridExt(ByVal Valuta As String) As System.Data.DataTable
        Dim dt As New DataTable
        Dim dw As DataView
        'proba da hit bude brzi
        If Not cacheKursnaLista Is Nothing AndAlso cacheKursnaLista.Rows.Count > 0 Then
            dw = New DataView(cacheKursnaLista)
            dw.RowFilter = "KL_Valuta='" & Valuta & "'"
            dw.Sort = "KL_DatumOd" ' ASC
            dt = dw.ToTable()
            dw.Dispose()
        Else
            dt = Nothing
        End If

        Return dt
    End Function
#Region "Import CBBH"
    '2017.09.04
    Friend Shared Sub ImportCBBH()
        ' Starts the server-side import and returns at once. The client itself is passed as the
        ' async state so that ImportCallBack ends the call on the same channel.
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim cba As New AsyncCallback(AddressOf ImportCallBack)
        Dim sret As String = String.Empty
        Try
            ws.BeginImport_KursnaLista(gFirmaGUID, sret, cba, ws)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classKursna-ImportCBBH", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a completion thread once the import finishes. A False reply shows the service text;
    ''' success or any exception queues an incremental refresh.
    ''' </summary>
    Private Shared Sub ImportCallBack(ByVal resault As IAsyncResult)
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ' The freshly made client is discarded in favour of the one that started the call.
        ws = resault.AsyncState
        Dim sret As String = String.Empty
        Try
            Dim br As Boolean = ws.EndImport_KursnaLista(sret, resault)
            ws.Close()

            If br = False Then
                WarningMessage(sret)
            Else 'need to refresh
                ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf QueueKursnaLista), 2)
                WriteCacheXML_Async(cacheKursnaLista, "tblKursnaLista", Now)
            End If
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classKursna-ImportCallBack", ex.ToString)
            ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf QueueKursnaLista), 2)
        End Try

    End Sub
#End Region
#Region "LW5: Snimi i Brisi i ServiceCallBack"
    ''' <summary>
    ''' True only means the save call was started. The real outcome arrives in SnimiCallBack, which
    ''' fixes ids and commits or forces a reload.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim bret As Boolean = True
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim cbb As New AsyncCallback(AddressOf SnimiCallBack)
        Try
            ' A new row enters the cache before the call, so the reply finds it. If the call
            ' cannot be started, it is taken out again and the edits are rolled back. The cache
            ' is changed under the lock that the reply and the refresh take on their pool threads.
            SyncLock cacheKursnaLista_Lock
                If isNew Then
                    cacheKursnaLista.Rows.Add(drow)
                End If
                ws.BeginSnimi_KursnaLista(gFirmaGUID, isNew, Drow_DS(drow, False), cbb, ws)
                If Not isNew Then
                    ' An edit to an existing row is committed locally at once; the reply later
                    ' decides whether a refresh must correct it.
                    drow.AcceptChanges()
                End If
            End SyncLock
        Catch ex As Exception
            bret = False
            ws.Abort()
            SyncLock cacheKursnaLista_Lock
                If Not isNew Then drow.RejectChanges()
                ' The row may be detached if Rows.Add itself threw, for example on a duplicate
                ' KL_ID, so it is removed only when it actually joined the table.
                If isNew AndAlso drow.RowState <> DataRowState.Detached Then cacheKursnaLista.Rows.Remove(drow)
            End SyncLock
            GlobalServiceMessage("classKursna-Snimi", ex.ToString)
        End Try

        Return bret
    End Function
    ''' <summary>
    ''' A numeric errStr is treated as a message id for LR, other text is shown as is, and either
    ''' case queues a full reload (Tip 1) to drop local changes.
    ''' </summary>
    Private Shared Sub SnimiCallBack(ByVal resault As IAsyncResult)
        Dim ws As CloudSifrarnici.CloudSifrarniciClient = resault.AsyncState
        Dim OldId As Integer = 0
        Dim errStr As String = String.Empty

        Try
            Dim NewId As Integer = ws.EndSnimi_KursnaLista(resault, errStr, OldId)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(errStr) Then
                If IsNumeric(errStr) Then
                    ErrorMessage(LR(CInt(errStr), -1))
                Else
                    ErrorMessage(errStr)
                End If
                ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf QueueKursnaLista), 1)
            Else
                SyncLock cacheKursnaLista_Lock
                    ' A different NewId means the server gave the row its own key, so the cached
                    ' row found under OldId is renumbered.
                    If OldId <> NewId Then
                        ' Rows.Find needs the primary key set by Constructor_KursnaLista.
                        Dim ch As DataRow = cacheKursnaLista.Rows.Find(OldId)
                        ch.Item("KL_ID") = NewId
                        ch.AcceptChanges()
                    End If
                    ' Commits every pending change in the table, not only the saved row.
                    cacheKursnaLista.AcceptChanges()
                    If cacheKursnaLista.Rows.Count > 0 Then
                        WriteCacheXML_Async(cacheKursnaLista, "tblKursnaLista", Now)
                    End If
                End SyncLock
            End If
        Catch ex As Exception
            ws.Abort()
            ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf QueueKursnaLista), 2)
            GlobalServiceMessage("classKursna-SnimiCall", ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Synchronous delete. The Boolean result is returned as its string form. An empty reply means
    ''' deleted, an "ERROR:" prefix is shown as an error, and any other reply is a pipe-separated
    ''' list of message ids. For example, "12|15" gives two LR lines between texts 432 and 433.
    ''' </summary>
    Friend Shared Function Brisi(ByVal ID As Integer) As String
        Dim bret As Boolean = True
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            Dim sret As String = ws.Brisi_KursnaLista(gFirmaGUID, ID)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(sret) Then
                bret = False
                If sret.StartsWith("ERROR:") Then
                    ErrorMessage(sret)
                Else
                    Dim aMsg() As String = sret.Split("|"c)
                    Dim x As Integer = 0
                    Dim sMSG As New Text.StringBuilder
                    For x = 0 To aMsg.GetLength(0) - 1
                        sMSG.AppendLine(LR(CInt(aMsg(x).ToString), -1))
                    Next
                    WarningMessage(LR(432, -1) & vbCrLf & sMSG.ToString & vbCrLf & LR(433, -1))
                End If
                ' After a refused delete the cache is refreshed, so it matches the server again.
                ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf QueueKursnaLista), 2)
            Else
                SyncLock cacheKursnaLista_Lock
                    Dim ch As DataRow = cacheKursnaLista.Rows.Find(ID)
                    ' A row already missing from the cache is ignored, and the file is still
                    ' rewritten.
                    If Not ch Is Nothing Then cacheKursnaLista.Rows.Remove(ch)
                    cacheKursnaLista.AcceptChanges()
                    WriteCacheXML_Async(cacheKursnaLista, "tblKursnaLista", Now)
                End SyncLock
            End If
        Catch ex As Exception
            bret = False
            ws.Abort()
            GlobalServiceMessage("classKursna-Brisi", ex.ToString)
        End Try
        Return bret
    End Function
#End Region
#Region "LW5: Refresh i Construct"
    ''' <summary>
    ''' Takes Integer so it can be a WaitCallback; callers pass 1 or 2 as the state object.
    ''' </summary>
    Public Shared Sub QueueKursnaLista(ByVal Tip As Integer)
        Dim i As Integer = 0
        Dim bChanged As Boolean = False

        ' One refresh at a time, and none while Snimi, SnimiCallBack or Brisi change the cache.
        SyncLock cacheKursnaLista_Lock
        cacheKursnaLista_Tip = Tip
        ' First use: a table read from disk moves to incremental mode, and no file falls back to a
        ' full reload.
        If cacheKursnaLista_Tip = 0 Then
            cacheKursnaLista_Tip = 1
            cacheKursnaLista = ReadCacheXML("tblKursnaLista")
            If Not cacheKursnaLista Is Nothing Then
                cacheKursnaLista_Tip = 2
                Constructor_KursnaLista()
            Else
                cacheKursnaLista_Constructed = False
            End If
        End If
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            ' Only a table counts as constructed, so that a later refresh with no file loads it whole.
            cacheKursnaLista_Constructed = cacheKursnaLista IsNot Nothing
            Exit Sub
        End If

        Dim dbLast As Date = Nothing
        If cacheKursnaLista_Tip = 2 Then
            ' Only incremental mode sends a previous version; the other modes send an empty date.
            dbLast = cacheKursnaLista_Datum
            Del_CheckSum_Create(cacheKursnaLista, "KL_ID", "KL")
        End If
        '2014.7.25 - dodan Tip-> da salje na servis =2 trazi samo promjenu a ne sve
        Dim ws As New CloudRefreshByte.CloudRefreshByteClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim str As String = ""
        Dim lastVersion As Date
        Dim byteResult() As Byte = Nothing
        Try
            ' lastVersion and str are filled by the service; a non-empty str marks failure, and
            ' then the cache is left as it was.
            byteResult = ws.Refresh_KursnaLista(gFirmaGUID, dbLast, cacheKursnaLista_Tip, lastVersion, str)
            ws.Close()
        Catch ex1 As Exception
            ws.Abort()
            str = " ws.Refresh - " & ex1.Message
        End Try

        If str = "" Then
            ' The unzipped set holds changed or full rows in the first table and, when present,
            ' the current server ids in the second. Both are keyed on KL_ID for Contains and
            ' Merge.
            Dim ds As DataSet = UnZip_MS_HDD(New System.IO.MemoryStream(byteResult))
            If ds.Tables.Count > 0 Then
                ds.Tables(0).PrimaryKey = New DataColumn() {ds.Tables(0).Columns("KL_ID")}
            End If
            If ds.Tables.Count > 1 Then
                ds.Tables(1).PrimaryKey = New DataColumn() {ds.Tables(1).Columns("KL_ID")}
            End If

            If cacheKursnaLista_Tip = 2 And ds.Tables.Count > 1 Then
                ' Deletions: any cached row whose KL_ID the server no longer lists is removed. The
                ' loop runs backwards so RemoveAt does not shift rows still to be checked.
                For i = cacheKursnaLista.Rows.Count - 1 To 0 Step -1
                    If Not ds.Tables(1).Rows.Contains(cacheKursnaLista.Rows(i).Item("KL_ID")) Then
                        cacheKursnaLista.Rows.RemoveAt(i)
                        bChanged = True 'ima promjena
                    End If
                Next
            End If
            'provjera da li je prazna onda kreiraj
            If Not cacheKursnaLista_Constructed Then
                cacheKursnaLista = Nothing
                cacheKursnaLista = ds.Tables(0).Copy
                Constructor_KursnaLista()
                bChanged = True
            ElseIf cacheKursnaLista_Tip = 1 Then 'cache ne postoji 
                cacheKursnaLista.Rows.Clear()
                Try
                    cacheKursnaLista.Merge(ds.Tables(0).Copy)
                    For i = cacheKursnaLista.Columns.Count - 1 To 0 Step -1
                        If Not ds.Tables(0).Columns.Contains(cacheKursnaLista.Columns(i).ColumnName) Then
                            cacheKursnaLista.Columns.RemoveAt(i)
                        End If
                    Next
                Catch ex2 As Exception
                    cacheKursnaLista = Nothing
                    cacheKursnaLista = ds.Tables(0).Copy
                    Constructor_KursnaLista()
                End Try
                bChanged = True
            ElseIf ds.Tables("tblKursnaLista").Rows.Count > 0 Then
                Try
                    ' Merge matches on the primary key, updating rows with a known KL_ID and
                    ' adding the rest. If it fails, a full reload runs inside the lock already
                    ' held.
                    cacheKursnaLista.Merge(ds.Tables("tblKursnaLista").Copy)
                Catch ex As Exception
                    QueueKursnaLista(1)
                    Exit Sub
                End Try
                For i = cacheKursnaLista.Columns.Count - 1 To 0 Step -1
                    If Not ds.Tables(0).Columns.Contains(cacheKursnaLista.Columns(i).ColumnName) Then
                        cacheKursnaLista.Columns.RemoveAt(i)
                    End If
                Next
                bChanged = True
            End If

            Try
                cacheKursnaLista_Datum = lastVersion
            Catch ex As Exception
                cacheKursnaLista_Datum = Now
            End Try

            If bChanged Then
                ' Saved synchronously with the server version so the next start can continue
                ' incrementally.
                WriteCacheXML(cacheKursnaLista, "tblKursnaLista", lastVersion)
            End If

            ds.Dispose()
        End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Sets the primary key that Find, Contains and Merge rely on. KL_datum_vrijeme gets a default
    ''' of the time this ran, one fixed value rather than each row's insert time. The table counts
    ''' as constructed even if this step threw.
    ''' </summary>
    Private Shared Sub Constructor_KursnaLista()
        Try
            cacheKursnaLista.PrimaryKey = New DataColumn() {cacheKursnaLista.Columns("KL_ID")}
            cacheKursnaLista.Columns("KL_datum_vrijeme").DefaultValue = Now
        Catch ex As Exception
            MsgBox("Constructor Kursna lista " & ex.Message)
        End Try
        cacheKursnaLista_Constructed = True
    End Sub

#End Region

End Class
