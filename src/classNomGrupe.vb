' Keeps a process-wide in-memory DataTable of group rows keyed by NG_GRUPA, mirrors it to a local
' XML cache file and synchronises it with the CloudSifrarnici and CloudRefreshByte services.
' QueueNomGrupe loads the table from disk, then pulls either a full copy or only the changes since
' cacheNomGrupe_Datum. Snimi and Brisi each push a single save or delete and patch the cache to
' match. A save is applied to the cache before the server answers, so a rejected save queues a
' full reload on the thread pool, and a rejected delete queues a delta reload. Brisi can only find
' rows by key once Constructor_NomGrupe has set the primary key.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.CloudSifrarnici
Imports System.ServiceModel
Imports System.Threading

Public Class classNomGrupe


    ''' <summary>
    ''' Server-side modification time of the last applied refresh. It is sent as the starting point
    ''' of a delta request and stamped onto the disk cache.
    ''' </summary>
    Public Shared cacheNomGrupe_Datum As DateTime

    Public Shared cacheNomGrupe As New DataTable
    ''' <summary>
    ''' False until the cache has its key and defaults set. While false, a refresh replaces the
    ''' whole table instead of merging into it.
    ''' </summary>
    Public Shared cacheNomGrupe_Constructed As Boolean = False
    Public Shared cacheNomGrupe_ExpireInDays As Integer = 2
    ''' <summary>
    ''' 0 means first load from disk, 1 means full download and 2 means delta since
    ''' cacheNomGrupe_Datum. Each call of QueueNomGrupe overwrites it.
    ''' </summary>
    Public Shared cacheNomGrupe_Tip As Integer = 0
    Public Shared cacheNomGrupe_IdleMinutes As Integer = 1

#Region "SEND TO SERVICE"
    ''' <summary>
    ''' Returns True once the save request is sent and the cache is patched. True does not mean the
    ''' server accepted the save; that verdict only reaches SnimiCallBack.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean

        Dim rezultat As Boolean = True

        Dim service As New CloudSifrarnici.CloudSifrarniciClient
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim Info As New AsyncCallback(AddressOf SnimiCallBack)
        Try

            ' The client itself is passed as the async state, so the callback can complete and
            ' close the same channel.
            service.BeginSnimi_NomGrupe(gFirmaGUID, isNew, Drow_DS(drow, False), Info, service)

            If isNew Then
                ' Applied optimistically. If the server refuses the row, the full reload queued by
                ' the callback removes it again.
                cacheNomGrupe.Rows.Add(drow)
            Else
                drow.AcceptChanges()
            End If

        Catch ex As Exception
            rezultat = False
            service.Abort()
            If Not isNew Then
                ' Only edits are rolled back here. A new row that failed to send was never added
                ' to the cache.
                drow.RejectChanges()
            End If
            GlobalServiceMessage("classNomGrupe-Snimi", ex.ToString)
        End Try

        Return rezultat
    End Function

    ''' <summary>
    ''' An empty reply means success, so the cache is written to disk. Any text or exception leads
    ''' to a full reload queued with Tip 1.
    ''' </summary>
    Private Shared Sub SnimiCallBack(ByVal resault As IAsyncResult)
        Dim service As New CloudSifrarnici.CloudSifrarniciClient
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        service.Abort()
        service = CType(resault.AsyncState, CloudSifrarniciClient)
        Dim rezultat As String = ""
        Try
            rezultat = service.EndSnimi_NomGrupe(resault)

            If Not String.IsNullOrWhiteSpace(rezultat) Then

                ' A numeric reply is a resource id shown through LR; any other text is shown as it
                ' is.
                If IsNumeric(rezultat) Then
                    ErrorMessage(LR(CInt(rezultat), -1))
                Else
                    ErrorMessage(rezultat)
                End If

                ' The cache already holds the rejected change, so a full refresh (Tip 1) is
                ' queued to bring it back to the server state.
                ThreadPool.QueueUserWorkItem(AddressOf QueueNomGrupe, 1)

            Else
                WriteCacheXML_Async(cacheNomGrupe, "tblNomGrupe", cacheNomGrupe_Datum)
            End If

        Catch ex As Exception
            GlobalServiceMessage("classNomGrupe-SnimiCallBack", ex.ToString)
            ThreadPool.QueueUserWorkItem(AddressOf QueueNomGrupe, 1)
        Finally
            Try
                service.Close()
            Catch
                service.Abort()
            End Try
        End Try

    End Sub

#End Region

#Region "DELETE TO SERVICE"
    ''' <summary>
    ''' Sends the delete synchronously, so the caller learns the outcome at once. It returns False
    ''' when the server refuses or the call throws.
    ''' </summary>
    Friend Shared Function Brisi(Sifra As String) As Boolean

        Dim rezultat As Boolean = True

        Dim service As New CloudSifrarnici.CloudSifrarniciClient
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim ServiceReply As String = ""

        Try
            ServiceReply = service.Brisi_NomGrupe(gFirmaGUID, Sifra)

            If Not String.IsNullOrWhiteSpace(ServiceReply) Then
                rezultat = False
                ' Other non-empty replies are taken as "|"-separated resource ids. For example,
                ' "12|45" becomes two LR lines placed between texts 432 and 433. A non-numeric
                ' part makes CInt throw, which the Catch below reports.
                If ServiceReply.StartsWith("ERROR:") Then
                    ErrorMessage(ServiceReply)
                Else
                    Dim SplitPorukeGreske() As String = ServiceReply.Split("|"c)
                    Dim IndexSplit As Integer = 0
                    Dim sbGreske As New System.Text.StringBuilder
                    For IndexSplit = 0 To SplitPorukeGreske.GetLength(0) - 1
                        sbGreske.AppendLine(LR(CInt(SplitPorukeGreske(IndexSplit).ToString), -1))
                    Next

                    WarningMessage(LR(432, -1) & vbCrLf & sbGreske.ToString & vbCrLf & LR(433, -1))

                End If
                ' Reloads the changes in the background so the cache reflects whatever the server
                ' kept.
                ThreadPool.QueueUserWorkItem(AddressOf QueueNomGrupe, 2)
            Else
                ' Find relies on the NG_GRUPA primary key that Constructor_NomGrupe sets. A key
                ' missing from the cache is silently skipped.
                Dim rw_del As DataRow = cacheNomGrupe.Rows.Find(Sifra)
                If rw_del IsNot Nothing Then
                    cacheNomGrupe.Rows.Remove(rw_del)
                    cacheNomGrupe.AcceptChanges()
                    ' The cache is written to disk even when emptied, stamped with the last sync's
                    ' server time.
                    WriteCacheXML_Async(cacheNomGrupe, "tblNomGrupe", cacheNomGrupe_Datum)
                End If
            End If

        Catch ex As Exception
            rezultat = False
            GlobalServiceMessage("classNomGrupe-Brisi", ex.ToString)
        Finally
            Try
                service.Close()
            Catch
                service.Abort()
            End Try
        End Try

        Return rezultat
    End Function

#End Region

#Region "RefreshNomGrupe"
    ''' <summary>
    ''' Works on a copy, so renaming NG_GRUPA to VM and adding DM leave the shared cache untouched.
    ''' A row with VM "10" and NG_NAZIV "X" gets DM "10 - X". With no cache, an empty table named
    ''' NomGrupe is returned.
    ''' </summary>
    Friend Shared Function PopulateLookUpNomGrupe() As DataTable
        Dim dtNomGrupe As New DataTable("NomGrupe")
        If cacheNomGrupe IsNot Nothing Then
            dtNomGrupe = cacheNomGrupe.Copy

            dtNomGrupe.Columns.Add("DM")
            Dim ind As Integer = 0
            dtNomGrupe.Columns("NG_GRUPA").ColumnName = "VM"

            For ind = 0 To dtNomGrupe.Rows.Count - 1
                dtNomGrupe.Rows(ind)("DM") = dtNomGrupe.Rows(ind)("VM") & " - " & dtNomGrupe.Rows(ind)("NG_NAZIV")
            Next
        End If
        Return dtNomGrupe
    End Function

    Public Shared Sub QueueNomGrupe(ByVal Tip As Integer)
        Dim ind As Integer = 0
        Dim DirtyCache As Boolean = False

        cacheNomGrupe_Tip = Tip
        ' On a first load, a cache file found on disk allows a delta request. Without one, a full
        ' download is requested and the table is rebuilt from it.
        If cacheNomGrupe_Tip = 0 Then
            cacheNomGrupe_Tip = 1 'FULL
            cacheNomGrupe = ReadCacheXML("tblNomGrupe")
            If cacheNomGrupe IsNot Nothing Then
                cacheNomGrupe_Tip = 2 'DELTA
                Constructor_NomGrupe()
            Else
                cacheNomGrupe_Constructed = False
            End If
        End If

#Region "OFFLINE"
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            ' Offline, whatever was read from disk is used as it is and no request is made.
            cacheNomGrupe_Constructed = True
            Exit Sub
        End If
#End Region

        Dim LastUpdate As DateTime = Nothing
        If cacheNomGrupe_Tip = 2 Then
            LastUpdate = cacheNomGrupe_Datum
            Del_CheckSum_Create(cacheNomGrupe, "NG_GRUPA", "NG")
        End If

        Dim service As New CloudRefreshByte.CloudRefreshByteClient
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim ServiceReply As String = ""
        Dim CacheLastModified As DateTime
        Dim CacheByte() As Byte = Nothing
        Dim cacheDataSet As DataSet
        Try
            ' The service fills CacheLastModified and ServiceReply through its output parameters.
            ' A failed call leaves its exception text in ServiceReply, so nothing is applied.
            CacheByte = service.Refresh_NomGrupe(gFirmaGUID, LastUpdate, cacheNomGrupe_Tip, CacheLastModified, ServiceReply)
            service.Close()
        Catch ex As Exception
            service.Abort()
            ServiceReply = ex.ToString
        End Try

        If ServiceReply = "" Then
            cacheDataSet = UnZip_MS_HDD(New IO.MemoryStream(CacheByte))

            If cacheDataSet.Tables.Count > 0 Then
                ' Keys are set so Rows.Contains below and Merge can match rows by NG_GRUPA.
                cacheDataSet.Tables(0).PrimaryKey = New DataColumn() {cacheDataSet.Tables(0).Columns("NG_GRUPA")}
            End If

            If cacheDataSet.Tables.Count > 1 Then
                cacheDataSet.Tables(1).PrimaryKey = New DataColumn() {cacheDataSet.Tables(1).Columns("NG_GRUPA")}
            End If

            If cacheNomGrupe_Tip = 2 And cacheDataSet.Tables.Count > 1 Then
                ' Local rows whose key is absent from the second returned table are dropped. The
                ' loop runs backwards so RemoveAt does not shift rows that are still to be
                ' checked.
                For ind = cacheNomGrupe.Rows.Count - 1 To 0 Step -1
                    If Not cacheDataSet.Tables(1).Rows.Contains(cacheNomGrupe.Rows(ind)("NG_GRUPA")) Then
                        cacheNomGrupe.Rows.RemoveAt(ind)
                        DirtyCache = True
                    End If
                Next
            End If

            If Not cacheNomGrupe_Constructed Then
                cacheNomGrupe = Nothing
                ' The downloaded table becomes the cache and then gets its key and defaults.
                cacheNomGrupe = cacheDataSet.Tables(0).Copy
                Constructor_NomGrupe()
                DirtyCache = True
            Else
                If cacheNomGrupe_Tip = 1 Then 'FULL
                    cacheNomGrupe.Rows.Clear()
                    Try
                        cacheNomGrupe.Merge(cacheDataSet.Tables(0).Copy)
                        ' Columns the server no longer sends are removed, so the cache schema
                        ' follows the download. If the merge throws, the cache is replaced
                        ' outright instead.
                        For ind = cacheNomGrupe.Columns.Count - 1 To 0 Step -1
                            If Not cacheDataSet.Tables(0).Columns.Contains(cacheNomGrupe.Columns(ind).ColumnName) Then
                                cacheNomGrupe.Columns.RemoveAt(ind)
                            End If
                        Next
                    Catch ex As Exception
                        cacheNomGrupe = Nothing
                        cacheNomGrupe = cacheDataSet.Tables(0).Copy
                        Constructor_NomGrupe()
                    End Try
                    DirtyCache = True
                Else
                    If cacheDataSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheNomGrupe.Merge(cacheDataSet.Tables(0).Copy)
                        Catch ex As Exception
                            ' A delta that cannot be merged falls back to a full reload. The exit
                            ' keeps this call from writing a half-applied cache.
                            QueueNomGrupe(1) 'ucitavamo full
                            Exit Sub
                        End Try

                        For ind = cacheNomGrupe.Columns.Count - 1 To 0 Step -1
                            If Not cacheDataSet.Tables(0).Columns.Contains(cacheNomGrupe.Columns(ind).ColumnName) Then
                                cacheNomGrupe.Columns.RemoveAt(ind)
                            End If
                        Next
                        DirtyCache = True
                    End If
                End If
            End If


            Try
                cacheNomGrupe_Datum = CacheLastModified
            Catch ex As Exception
                cacheNomGrupe_Datum = Now
            End Try

            ' The file is rewritten only when rows or schema changed. Its timestamp is the server
            ' time, not local time.
            If DirtyCache Then WriteCacheXML(cacheNomGrupe, "tblNomGrupe", CacheLastModified)
            cacheDataSet.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Sets NG_GRUPA as the key and adds defaults for new rows. The NG_datum_vrijeme default is
    ''' fixed at the moment this runs. The flag is set to True even if the Try fails.
    ''' </summary>
    Private Shared Sub Constructor_NomGrupe()

        Try
            cacheNomGrupe.PrimaryKey = New DataColumn() {cacheNomGrupe.Columns("NG_GRUPA")}

            cacheNomGrupe.Columns("NG_datum_vrijeme").DefaultValue = Now
            cacheNomGrupe.Columns("NG_Aktivno").DefaultValue = 1

        Catch ex As Exception
            MsgBox("Constructor NomGrupe " & ex.Message)
        End Try

        cacheNomGrupe_Constructed = True
    End Sub
#End Region

End Class
