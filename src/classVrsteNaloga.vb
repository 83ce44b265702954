' Keeps a shared cache of order kinds keyed by VN, loads it from a local XML file, refreshes it
' from a cloud service and reshapes it into lookup tables. QueueVrsteNaloga does all loading under
' one lock: Tip 0 reads the disk file and then asks the server for changes, Tip 1 pulls the whole
' table, and Tip 2 pulls only changes since the last refresh. Snimi and Brisi send saves and
' deletes to the server and edit the cache directly. Depending on the server's reply, they then
' either persist the cache or queue a refresh. The two PopulateLookUp functions read the cache
' without taking the lock and return reshaped copies, or Nothing while it is empty.
Imports System.IO
Imports System.ServiceModel
Imports System.Threading
Imports ICSharpCode.SharpZipLib.Zip
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class classVrsteNaloga

#Region "Cache Vrste Naloga"

    ''' <summary>
    ''' QueueVrsteNaloga may replace this object entirely, so a reference kept elsewhere can go
    ''' stale after a load.
    ''' </summary>
    Public Shared cacheVrsteNaloga As New DataTable
    ''' <summary>
    ''' Server time of the last refresh; sent back as the "since" date for Tip 2 and used to stamp
    ''' the XML file.
    ''' </summary>
    Public Shared cacheVrsteNaloga_Datum As DateTime
    ''' <summary>
    ''' While False, the next successful refresh replaces the table instead of merging into it.
    ''' </summary>
    Public Shared cacheVrsteNaloga_Constructed As Boolean = False
    Public Shared cacheVrsteNaloga_ExpireInDays As Integer = 2
    ''' <summary>
    ''' Refresh mode: 0 loads the disk file first, 1 fetches the whole table, 2 fetches only changes
    ''' since cacheVrsteNaloga_Datum.
    ''' </summary>
    Public Shared cacheVrsteNaloga_Tip As Integer = 0
    Public Shared cacheVrsteNaloga_IdleMinutes As Integer = 1
    ''' <summary>
    ''' Serializes refresh runs queued on the thread pool; Monitor is reentrant, so the recursive
    ''' full reload in QueueVrsteNaloga does not deadlock.
    ''' </summary>
    Private Shared ReadOnly cacheVrsteNaloga_Lock As New Object

#End Region

    ''' <summary>
    ''' Returns True once the asynchronous save has been started, not when it succeeded; the real
    ''' outcome is handled in SnimiCallBack. The cache is updated before the server answers. A new
    ''' row must not belong to another table, as Rows.Add requires.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean

        Dim myService As New CloudSifrarnici.CloudSifrarniciClient()
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim MyCallBack As AsyncCallback = AddressOf SnimiCallBack

        Try
            ' The client is passed as the async state so the callback can end and close the same
            ' channel.
            myService.BeginSnimi_VrstaNaloga(gFirmaGUID, isNew, Drow_DS(drow, False), MyCallBack, myService)
            If isNew Then
                cacheVrsteNaloga.Rows.Add(drow)
            Else
                ' AcceptChanges drops the row's original values, so a later server refusal is
                ' undone by the Tip 1 reload rather than by RejectChanges.
                drow.AcceptChanges()
            End If
            Snimi = True
        Catch ex As Exception
            Snimi = False
            myService.Abort()
            ' Only edits are rolled back; when this path runs, a new row has not been added to the
            ' cache.
            If Not isNew Then drow.RejectChanges()
            GlobalServiceMessage("classVrsteNaloga-Snimi", ex.ToString)
        End Try

    End Function

    Private Shared Sub SnimiCallBack(resault As IAsyncResult)

        Dim myService As CloudSifrarnici.CloudSifrarniciClient = DirectCast(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Try
            ' An empty or whitespace reply means success; other text is an error, either a
            ' resource number for LR or the message itself.
            Dim result As String = myService.EndSnimi_VrstaNaloga(resault)
            myService.Close()
            If Not String.IsNullOrWhiteSpace(result) Then
                If IsNumeric(result) Then
                    ErrorMessage(LR(result))
                Else
                    ErrorMessage(result)
                End If
                ' Tip 1 reloads the whole table from the server so the optimistic cache edit is
                ' reverted.
                ThreadPool.QueueUserWorkItem(AddressOf QueueVrsteNaloga, 1)
            Else
                ' Success persists the already edited cache with the stamp of the last refresh, so
                ' the next Tip 2 still asks for everything since then.
                WriteCacheXML_Async(cacheVrsteNaloga, "tblVrsteNaloga", cacheVrsteNaloga_Datum)
            End If
        Catch ex As Exception
            myService.Abort()
            ' A failed End call leaves the outcome unknown, so Tip 0 rebuilds from the disk file
            ' and then asks the server for changes.
            ThreadPool.QueueUserWorkItem(AddressOf QueueVrsteNaloga, 0)
            GlobalServiceMessage("classVrsteNaloga-SnimiEnd", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes one kind synchronously and removes it from the cache only after an empty reply.
    ''' Success returns an empty string; each failure path assigns False, which becomes the text
    ''' "False". A reply starting with "ERROR:" is shown as is. Any other reply is a "|"-separated
    ''' list of resource keys: "12|15" becomes two lines, " - " &amp; LR("12") and " - " &amp;
    ''' LR("15"), placed between LR(432) and LR(433).
    ''' </summary>
    Friend Shared Function Brisi(ByVal VN As String) As String

        Brisi = String.Empty
        Dim myService As New CloudSifrarnici.CloudSifrarniciClient()
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim result As String = myService.Brisi_VrstaNaloga(gFirmaGUID, VN)
            myService.Close()
            If Not String.IsNullOrWhiteSpace(result) Then
                Brisi = False
                If result.StartsWith("ERROR:") Then
                    ErrorMessage(result)
                Else
                    Dim resultOK() As String = result.Split("|")
                    Dim iVN As Integer = 0
                    Dim sVN As New System.Text.StringBuilder
                    For iVN = 0 To resultOK.GetLength(0) - 1
                        sVN.AppendLine(" - " & LR(resultOK(iVN).ToString))
                    Next
                    WarningMessage(LR(432) & vbNewLine & sVN.ToString & vbNewLine & LR(433))
                End If
                ' After either kind of refusal, an incremental refresh brings the cache back in
                ' line with the server.
                ThreadPool.QueueUserWorkItem(AddressOf QueueVrsteNaloga, 2)
            Else
                ' Rows.Find needs the VN primary key set by Constructor_VrsteNaloga; a code
                ' already missing from the cache is skipped.
                Dim drow As DataRow = cacheVrsteNaloga.Rows.Find(VN)
                If drow IsNot Nothing Then cacheVrsteNaloga.Rows.Remove(drow)
                cacheVrsteNaloga.AcceptChanges()
                ' The file is rewritten even when the last kind is removed, stamped with the last
                ' sync's server time.
                WriteCacheXML_Async(cacheVrsteNaloga, "tblVrsteNaloga", cacheVrsteNaloga_Datum)
            End If
        Catch WebEx As Net.WebException
            Brisi = False
            myService.Abort()
            GlobalWebServiceMessage()
        Catch ex As Exception
            Brisi = False
            myService.Abort()
            GlobalServiceMessage("classVrsteNaloga-Brisi", ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Returns a copy with value column VM (the VN code) and display column DM shaped as "code -
    ''' name", sorted by code, and optionally limited to active kinds. VN_NAZIV2 is kept as is. For
    ''' VN "01" named "Servis", DM becomes "01 - Servis". Returns Nothing when the cache is missing
    ''' or empty.
    ''' </summary>
    Friend Shared Function PopulateLookUpVN(ByVal SamoAktivni As Boolean, ByVal SaSvi As Boolean) As DataTable
        PopulateLookUpVN = Nothing
        Dim iRows As Integer = 0
        If cacheVrsteNaloga IsNot Nothing AndAlso cacheVrsteNaloga.Rows.Count > 0 Then

            Dim myDV As New DataView(cacheVrsteNaloga)
            If SamoAktivni Then myDV.RowFilter = "VN_AKTIVNO<>0"
            myDV.Sort = "VN"

            ' ToTable copies the filtered, sorted rows, so the edits below never touch the cache.
            PopulateLookUpVN = myDV.ToTable
            ' Columns are walked from the last index down so a removal does not shift any column
            ' still to be visited.
            iRows = PopulateLookUpVN.Columns.Count - 1
            Dim sColumnName As String
            While iRows >= 0
                sColumnName = PopulateLookUpVN.Columns(iRows).ColumnName
                Select Case sColumnName
                    Case "VN", "VN_NAZIV", "VN_NAZIV2"
                    Case Else
                        PopulateLookUpVN.Columns.Remove(PopulateLookUpVN.Columns(iRows).ColumnName)
                End Select
                iRows -= 1
            End While

            PopulateLookUpVN.Columns("VN").ColumnName = "VM"
            PopulateLookUpVN.Columns("VN_NAZIV").ColumnName = "DM"

            ' The "%" row goes first as an "all" choice; the loop below prefixes it too, giving "%
            ' - <" & LR(253) & ">".
            If SaSvi Then
                Dim drowSvi As DataRow = PopulateLookUpVN.NewRow
                drowSvi("VM") = "%"
                drowSvi("DM") = "<" & LR(253) & ">"
                PopulateLookUpVN.Rows.InsertAt(drowSvi, 0)
            End If

            iRows = 0
            While iRows <= PopulateLookUpVN.Rows.Count - 1

                PopulateLookUpVN.Rows(iRows)("DM") =
                    PopulateLookUpVN.Rows(iRows)("VM") & " - " & PopulateLookUpVN.Rows(iRows)("DM")

                iRows = iRows + 1
            End While

            myDV.Dispose()

        End If
    End Function

    ''' <summary>
    ''' Same filtering and column pruning as PopulateLookUpVN, but VN_NAZIV2 is renamed to DM and
    ''' then overwritten with the code. VN_NAZIV carries "code - name". With StandardDMVM, DM takes
    ''' that combined text instead: VM "01", DM "01 - Servis".
    ''' </summary>
    Friend Shared Function PopulateLookUpVN_PosebanDM(ByVal SamoAktivni As Boolean, ByVal SaSvi As Boolean, Optional StandardDMVM As Boolean = False) As DataTable
        PopulateLookUpVN_PosebanDM = Nothing
        Dim iRows As Integer = 0
        If cacheVrsteNaloga IsNot Nothing AndAlso cacheVrsteNaloga.Rows.Count > 0 Then

            Dim myDV As New DataView(cacheVrsteNaloga)
            If SamoAktivni Then myDV.RowFilter = "VN_AKTIVNO<>0"
            myDV.Sort = "VN"

            PopulateLookUpVN_PosebanDM = myDV.ToTable
            iRows = PopulateLookUpVN_PosebanDM.Columns.Count - 1
            Dim sColumnName As String
            While iRows >= 0
                sColumnName = PopulateLookUpVN_PosebanDM.Columns(iRows).ColumnName
                Select Case sColumnName
                    Case "VN", "VN_NAZIV", "VN_NAZIV2"
                    Case Else
                        PopulateLookUpVN_PosebanDM.Columns.Remove(PopulateLookUpVN_PosebanDM.Columns(iRows).ColumnName)
                End Select
                iRows -= 1
            End While

            PopulateLookUpVN_PosebanDM.Columns("VN").ColumnName = "VM"
            PopulateLookUpVN_PosebanDM.Columns("VN_NAZIV2").ColumnName = "DM"

            If SaSvi Then
                Dim drowSvi As DataRow = PopulateLookUpVN_PosebanDM.NewRow
                drowSvi("VM") = "%"
                drowSvi("DM") = "<" & LR(253) & ">"
                PopulateLookUpVN_PosebanDM.Rows.InsertAt(drowSvi, 0)
            End If

            iRows = 0
            While iRows <= PopulateLookUpVN_PosebanDM.Rows.Count - 1
                ' Without StandardDMVM, VM and DM both hold the code, e.g. "01".
                PopulateLookUpVN_PosebanDM.Rows(iRows)("DM") = PopulateLookUpVN_PosebanDM.Rows(iRows)("VM")
                PopulateLookUpVN_PosebanDM.Rows(iRows)("VN_NAZIV") =
                    PopulateLookUpVN_PosebanDM.Rows(iRows)("VM") & " - " & PopulateLookUpVN_PosebanDM.Rows(iRows)("VN_NAZIV")

                iRows = iRows + 1
            End While

            If StandardDMVM Then
                iRows = 0
                While iRows <= PopulateLookUpVN_PosebanDM.Rows.Count - 1
                    PopulateLookUpVN_PosebanDM.Rows(iRows)("DM") = PopulateLookUpVN_PosebanDM.Rows(iRows)("VN_NAZIV")
                    iRows = iRows + 1
                End While
            End If

            myDV.Dispose()

        End If
    End Function

    ''' <summary>
    ''' Runs entirely under cacheVrsteNaloga_Lock and is queued on the thread pool with Tip as its
    ''' state argument; Tip takes the meanings listed for cacheVrsteNaloga_Tip.
    ''' </summary>
    Public Shared Sub QueueVrsteNaloga(ByVal Tip As Integer)

        Dim iRows As Integer = 0
        Dim Changed As Boolean = False
        SyncLock cacheVrsteNaloga_Lock
        cacheVrsteNaloga_Tip = Tip

        ' With a disk file, the run continues as Tip 2 and asks only for changes since
        ' cacheVrsteNaloga_Datum. Without one, it falls back to a full load and leaves the table
        ' unconstructed, so the server copy replaces it.
        If cacheVrsteNaloga_Tip = 0 Then
            cacheVrsteNaloga_Tip = 1
            cacheVrsteNaloga = ReadCacheXML("tblVrsteNaloga")
            If cacheVrsteNaloga IsNot Nothing Then
                cacheVrsteNaloga_Tip = 2
                Constructor_VrsteNaloga()
            Else
                cacheVrsteNaloga_Constructed = False
            End If
        End If

        ' Offline, the disk copy, or Nothing, is accepted as is; Exit Sub inside SyncLock still
        ' releases the lock.
        If gOnlineOffLine = OnlineOffLine.OffLine Then cacheVrsteNaloga_Constructed = True : Exit Sub

        Dim d As Date = Nothing
        If cacheVrsteNaloga_Tip = 2 Then
            d = cacheVrsteNaloga_Datum
            Dim CheckSumResult As String = Del_CheckSum_Create(cacheVrsteNaloga, "VN", "VN")
        End If

        Dim myService As New CloudRefreshByte.CloudRefreshByteClient()
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim result As String = ""
        Dim resultbyte() As Byte = Nothing
        Dim cacheStart As DateTime
        Try
            ' The call fills cacheStart and result. A thrown exception becomes a non-empty result,
            ' so nothing below is applied.
            resultbyte = myService.Refresh_VrsteNaloga(gFirmaGUID, d, cacheVrsteNaloga_Tip, cacheStart, result)
            myService.Close()
        Catch ex As Exception
            myService.Abort()
            result = " ws.Refresh - " & ex.Message
        End Try

        If result = "" Then
            Dim ds As DataSet = UnZip_MS_HDD(New MemoryStream(resultbyte))
            ' Table 0 holds rows to apply and table 1 the codes the server still has; keys on both
            ' let Contains and Merge match rows by VN.
            If ds.Tables.Count > 0 Then ds.Tables(0).PrimaryKey = {ds.Tables(0).Columns("VN")}
            If ds.Tables.Count > 1 Then ds.Tables(1).PrimaryKey = {ds.Tables(1).Columns("VN")}

            ' Cached rows whose code is missing from table 1 are dropped, walking backwards so
            ' RemoveAt skips nothing: a cache of A, B, C checked against A, C loses B.
            If cacheVrsteNaloga_Tip = 2 And ds.Tables.Count > 1 Then
                iRows = cacheVrsteNaloga.Rows.Count - 1
                While iRows >= 0
                    If Not ds.Tables(1).Rows.Contains(cacheVrsteNaloga.Rows(iRows)("VN")) Then
                        cacheVrsteNaloga.Rows.RemoveAt(iRows)
                        Changed = True
                    End If
                    iRows -= 1
                End While
            End If

            If Not cacheVrsteNaloga_Constructed Then
                cacheVrsteNaloga = Nothing
                cacheVrsteNaloga = ds.Tables(0).Copy
                Constructor_VrsteNaloga()
                Changed = True
            ElseIf cacheVrsteNaloga_Tip = 1 Then
                ' A full reload clears the existing table and merges the server rows. Merge adds
                ' columns the cache lacks, and the loop drops cached columns the server no longer
                ' sends, so the schema ends up matching the server's. If Merge throws, the copy
                ' replaces the table.
                cacheVrsteNaloga.Rows.Clear()
                Try
                    cacheVrsteNaloga.Merge(ds.Tables(0).Copy)
                    iRows = cacheVrsteNaloga.Columns.Count - 1
                    While iRows >= 0
                        If Not ds.Tables(0).Columns.Contains(cacheVrsteNaloga.Columns(iRows).ColumnName) Then cacheVrsteNaloga.Columns.RemoveAt(iRows)
                        iRows -= 1
                    End While
                Catch ex As Exception
                    cacheVrsteNaloga = Nothing
                    cacheVrsteNaloga = ds.Tables(0).Copy
                    Constructor_VrsteNaloga()
                End Try
                Changed = True
            ElseIf ds.Tables(0).Rows.Count > 0 Then
                Try
                    ' Merge overwrites rows with the same VN and adds new ones. On failure, a full
                    ' reload runs immediately on this thread, re-entering the lock.
                    cacheVrsteNaloga.Merge(ds.Tables(0).Copy)
                Catch ex As Exception
                    QueueVrsteNaloga(1)
                    Exit Sub
                End Try
                iRows = cacheVrsteNaloga.Columns.Count - 1
                While iRows >= 0
                    If Not ds.Tables(0).Columns.Contains(cacheVrsteNaloga.Columns(iRows).ColumnName) Then cacheVrsteNaloga.Columns.RemoveAt(iRows)
                    iRows -= 1
                End While
                Changed = True
            End If
            Try
                ' The stamp advances even when nothing changed, so the next Tip 2 asks only for
                ' later changes.
                cacheVrsteNaloga_Datum = cacheStart
            Catch ex As Exception
                cacheVrsteNaloga_Datum = Now
            End Try

            If Changed Then
                WriteCacheXML(cacheVrsteNaloga, "tblVrsteNaloga", cacheStart)
            End If
            ds.Dispose()
        End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' The VN key set here is what Rows.Find, Rows.Contains and Merge rely on. DefaultValue
    ''' captures Now once, so rows added later get the time this ran, not their own time.
    ''' Constructed is set even when a missing column raises the message box.
    ''' </summary>
    Private Shared Sub Constructor_VrsteNaloga()
        Try
            cacheVrsteNaloga.PrimaryKey = {cacheVrsteNaloga.Columns("VN")}
            cacheVrsteNaloga.Columns("VN_datum_vrijeme").DefaultValue = Now
            cacheVrsteNaloga.Columns("VN_Aktivno").DefaultValue = 1
        Catch ex As Exception
            MsgBox("Construtor VN " & ex.Message)
        End Try
        cacheVrsteNaloga_Constructed = True
    End Sub

End Class
