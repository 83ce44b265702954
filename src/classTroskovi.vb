' Keeps the Troskovi rows, keyed on an integer TRO_ID, in a shared table synced with the
' CloudSifrarnici and CloudRefreshByte services and an XML cache file. QueueTroskovi loads the
' file or the server copy and applies full or incremental refreshes. Snimi adds or commits a row
' in the cache and sends it asynchronously. SnimiCallBack then swaps in the server's ID and saves
' the file. Brisi deletes on the server and mirrors the delete locally, and
' PopulateLookupRepository serves the cached rows to lookups.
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

Public Class classTroskovi
    ''' <summary>
    ''' Shared table that QueueTroskovi replaces outright when it first loads or when a merge fails.
    ''' </summary>
    Public Shared cacheTroskovi As New DataTable
    ''' <summary>
    ''' While False, QueueTroskovi takes the server's table whole instead of merging into it.
    ''' </summary>
    Public Shared cacheTroskovi_Constructed As Boolean = False
    Public Shared cacheTroskovi_ExpireInDays As Integer = 2
    Public Shared cacheTroskovi_Datum As Date
    ''' <summary>
    ''' Refresh mode: 0 reads the cache file first, 1 is a full reload, 2 is changes since
    ''' cacheTroskovi_Datum.
    ''' </summary>
    Public Shared cacheTroskovi_Tip As Integer = 0
    Public Shared cacheTroskovi_IdleMinutes As Integer = 1

    ''' <summary>
    ''' Returns True once the save is sent; the server outcome is handled in SnimiCallBack. A new
    ''' row is added to the cache before the call so that the callback can find it by the tempID the
    ''' server hands back.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim nRet As Boolean = True

        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim ac As New AsyncCallback(AddressOf SnimiCallBack)
        Try
            If isNew Then
                cacheTroskovi.Rows.Add(drow)
            End If
            ws.BeginSnimi_Troskovi(gFirmaGUID, isNew, Drow_DS(drow), ac, ws)
            If Not isNew Then
                drow.AcceptChanges()
            End If
        Catch ex As Exception
            nRet = False
            ws.Abort()
            If Not isNew Then drow.RejectChanges()
            ' Rolls back: an edit returns to its original values, and a new row is removed if Add
            ' had attached it.
            If isNew AndAlso drow.RowState <> DataRowState.Detached Then cacheTroskovi.Rows.Remove(drow)
            GlobalServiceMessage("classTroskovi-Snimi", ex.ToString)
        End Try

        Return nRet

    End Function

    ''' <summary>
    ''' Completes the save on a pool thread; EndSnimi_Troskovi returns the server's ID, the key the
    ''' row was sent under, and any refusal text.
    ''' </summary>
    Private Shared Sub SnimiCallBack(ByVal resault As IAsyncResult)
        Dim ws As CloudSifrarnici.CloudSifrarniciClient = CType(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Dim tempID As Integer = 0
        Dim result As String = String.Empty
        Try
            Dim newID As Integer = ws.EndSnimi_Troskovi(resault, result, tempID)
            ws.Close()

            If Not String.IsNullOrWhiteSpace(result) Then
                If IsNumeric(result) Then
                    ErrorMessage(LR(CInt(result)))
                Else
                    ErrorMessage(result)
                End If
                ' A refused save triggers a full reload (mode 1), which replaces the optimistic
                ' row or edit with the server's data.
                ThreadPool.QueueUserWorkItem(AddressOf QueueTroskovi, 1)
            Else
                ' Rekeys the row: for example, tempID 5 and newID 120 leave the cached row under
                ' TRO_ID 120.
                cacheTroskovi.Rows.Find(tempID)("TRO_ID") = newID
                cacheTroskovi.AcceptChanges()
                ' The file is stamped with the local time Now, not the server time that
                ' QueueTroskovi uses.
                WriteCacheXML_Async(cacheTroskovi, "tblTroskovi", Now)
            End If

        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classTroskovi-SnimiEnd", ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Deletes one row on the server and returns the Boolean outcome as text, "True" or "False",
    ''' via CStr. An empty reply means deleted. An ERROR: reply is shown whole; otherwise the
    ''' '|'-separated message codes are listed in a warning and a mode 2 refresh is queued.
    ''' </summary>
    Friend Shared Function Brisi(ByVal ID As Integer) As String
        Dim nRet As Boolean = True

        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim result As String = ws.Brisi_Troskovi(gFirmaGUID, CStr(ID))
            ws.Close()
            If Not String.IsNullOrWhiteSpace(result) Then
                nRet = False
                If result.StartsWith("ERROR:") Then
                    ErrorMessage(result)
                Else
                    Dim arr() As String = result.Split("|"c)
                    Dim i As Integer = 0
                    Dim sb As New System.Text.StringBuilder
                    For i = 0 To arr.GetLength(0) - 1
                        sb.AppendLine(" - " & LR(CInt(arr(i).ToString)))
                    Next
                    WarningMessage(LR(432) & vbCrLf & sb.ToString & vbCrLf & LR(433))
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueTroskovi, 2)
            Else
                Dim drow As DataRow
                drow = cacheTroskovi.Rows.Find(ID)
                If drow IsNot Nothing Then
                    cacheTroskovi.Rows.Remove(drow)
                End If
                cacheTroskovi.AcceptChanges()
                ' The file is rewritten only while rows remain, so deleting the last row leaves
                ' the previous file as it was.
                If cacheTroskovi.Rows.Count > 0 Then
                    WriteCacheXML_Async(cacheTroskovi, "tblTroskovi", Now)
                End If
            End If

        Catch ex As Exception
            nRet = False
            ws.Abort()
            GlobalServiceMessage("classTroskovi-Brisi", ex.ToString)
        End Try

        Return CStr(nRet)

    End Function

    ''' <summary>
    ''' Returns a copy of the active rows sorted by TRO_NAZIV, with TRO_ID renamed VM and TRO_NAZIV
    ''' renamed DM; all other columns stay. It returns Nothing only when cacheTroskovi is Nothing.
    ''' </summary>
    Friend Shared Function PopulateLookupRepository() As DataTable
        PopulateLookupRepository = Nothing
        If Not cacheTroskovi Is Nothing Then
            Dim dv As DataView
            dv = New DataView(cacheTroskovi)
            If Not dv Is Nothing Then
                dv.RowFilter = "TRO_AKTIVNO <> 0"
                dv.Sort = "TRO_NAZIV"
                PopulateLookupRepository = dv.ToTable
                dv.Dispose()
                PopulateLookupRepository.Columns("TRO_ID").ColumnName = "VM"
                PopulateLookupRepository.Columns("TRO_NAZIV").ColumnName = "DM"
            End If
        End If

    End Function

    ''' <summary>
    ''' Loads or refreshes cacheTroskovi in the mode given by Tip. Mode 0 reads the file and
    ''' continues as mode 2 if the file is found, or as mode 1 if it is not. Unlike the Tarife
    ''' refresh, it sends CheckSumCreate, built from the cached TRO_ID keys, with the request.
    ''' </summary>
    Friend Shared Sub QueueTroskovi(ByVal Tip As Integer)
        Dim i As Integer = 0
        Dim CheckSumCreate As String = ""
        Dim needToWriteCacheXML As Boolean = False

        cacheTroskovi_Tip = Tip
        If cacheTroskovi_Tip = 0 Then
            cacheTroskovi_Tip = 1
            cacheTroskovi = ReadCacheXML("tblTroskovi")
            If cacheTroskovi IsNot Nothing Then
                cacheTroskovi_Tip = 2
                Constructor_Troskovi()
            Else
                cacheTroskovi_Constructed = False
            End If
        End If

        ' When offline, the table stays as read from the file, or Nothing if there was no file,
        ' and is marked constructed.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheTroskovi_Constructed = True
            Return
        End If

        Dim tLastDate As Date = Nothing
        If cacheTroskovi_Tip = 2 Then
            tLastDate = cacheTroskovi_Datum
            CheckSumCreate = Del_CheckSum_Create(cacheTroskovi, "TRO_ID", "TRO")
        End If

        Dim ws As New CloudRefreshByte.CloudRefreshByteClient
        Dim result As String = ""
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim buffer() As Byte = Nothing
        Dim MasterDataTime As Date
        Try
            buffer = ws.Refresh_Troskovi(gFirmaGUID, tLastDate, cacheTroskovi_Tip, CheckSumCreate, MasterDataTime, result)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            ' The exception's message becomes result, so the block below is skipped and the cache
            ' stays as it was.
            result = ex.Message
        End Try

        If result = String.Empty Then
            Dim dsRead As DataSet = UnZip_MS_HDD(New MemoryStream(buffer))

            ' Tables are found by name: tblTroskovi carries the rows and Kljucevi_tblTroskovi the
            ' keys to keep. Both are keyed on TRO_ID so that Contains and Merge match rows by key.
            If dsRead.Tables.Contains("tblTroskovi") Then
                dsRead.Tables("tblTroskovi").PrimaryKey = New DataColumn() {dsRead.Tables("tblTroskovi").Columns("TRO_ID")}
            End If
            If dsRead.Tables.Contains("Kljucevi_tblTroskovi") Then
                dsRead.Tables("Kljucevi_tblTroskovi").PrimaryKey = New DataColumn() {dsRead.Tables("Kljucevi_tblTroskovi").Columns("TRO_ID")}
            End If

            If cacheTroskovi_Tip = 2 AndAlso dsRead.Tables.Contains("Kljucevi_tblTroskovi") Then
                ' Goes backwards so RemoveAt does not skip rows; cached rows whose key the server
                ' no longer lists are dropped.
                For i = cacheTroskovi.Rows.Count - 1 To 0 Step -1
                    If Not dsRead.Tables("Kljucevi_tblTroskovi").Rows.Contains(cacheTroskovi.Rows(i)("TRO_ID")) Then
                        cacheTroskovi.Rows.RemoveAt(i)
                        needToWriteCacheXML = True
                    End If
                Next
            End If

            ' A first load and a full reload take Tables(0), while the incremental branch reads
            ' tblTroskovi by name.
            If Not cacheTroskovi_Constructed Then
                cacheTroskovi = Nothing
                cacheTroskovi = dsRead.Tables(0).Copy
                Constructor_Troskovi()
                needToWriteCacheXML = True
            ElseIf cacheTroskovi_Tip = 1 Then
                cacheTroskovi.Rows.Clear()
                Try
                    cacheTroskovi.Merge(dsRead.Tables(0).Copy)
                    For i = cacheTroskovi.Columns.Count - 1 To 0 Step -1
                        If Not dsRead.Tables(0).Columns.Contains(cacheTroskovi.Columns(i).ColumnName) Then
                            cacheTroskovi.Columns.RemoveAt(i)
                        End If
                    Next
                Catch ex As Exception
                    cacheTroskovi = Nothing
                    cacheTroskovi = dsRead.Tables(0).Copy
                    Constructor_Troskovi()
                End Try
                needToWriteCacheXML = True
            ElseIf dsRead.Tables("tblTroskovi").Rows.Count > 0 Then
                Try
                    cacheTroskovi.Merge(dsRead.Tables("tblTroskovi").Copy)
                Catch ex As Exception
                    ' A failed incremental merge restarts as a full reload and ends this run.
                    QueueTroskovi(1)
                    Return
                End Try
                For i = cacheTroskovi.Columns.Count - 1 To 0 Step -1
                    ' Compares against Tables(0) and drops cached columns that the server did not
                    ' send.
                    If Not dsRead.Tables(0).Columns.Contains(cacheTroskovi.Columns(i).ColumnName) Then
                        cacheTroskovi.Columns.RemoveAt(i)
                    End If
                Next
                needToWriteCacheXML = True
            End If

            Try
                cacheTroskovi_Datum = MasterDataTime
            Catch
                cacheTroskovi_Datum = Now
            End Try

            ' A run with no changes writes nothing to the file, not even the new server time.
            If needToWriteCacheXML Then
                WriteCacheXML(cacheTroskovi, "tblTroskovi", MasterDataTime)
            End If
            dsRead.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sets TRO_ID as the primary key, which Find, Contains and merging by key depend on, plus
    ''' defaults for new rows; TRO_DATUM_VRIJEME defaults to the time this runs. A failure shows a
    ''' message box but still marks the table constructed.
    ''' </summary>
    Private Shared Sub Constructor_Troskovi()
        Try
            cacheTroskovi.PrimaryKey = New DataColumn() {cacheTroskovi.Columns("TRO_ID")}
            cacheTroskovi.Columns("TRO_AKTIVNO").DefaultValue = 1
            cacheTroskovi.Columns("TRO_DATUM_VRIJEME").DefaultValue = Now
        Catch ex As Exception
            MsgBox("Constructor Troskovi " & ex.Message)
        End Try
        cacheTroskovi_Constructed = True
    End Sub
End Class
