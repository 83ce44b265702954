' Keeps a process-wide DataTable cache of payment methods in step with the CloudSifrarnici and
' CloudRefreshByte services and a local XML cache file. QueueNaciniPlacanja loads or refreshes the
' cache: it reads the file on a cold start, then asks the server for either a full or a date-based
' incremental set and merges it in. Brisi and Snimi send deletes and saves to the server and
' update the cache to match. Brisi runs synchronously, while Snimi finishes in SnimiCallBack on
' another thread. On a refused or failed call, a refresh is queued on the thread pool. The lookup
' and default functions only read the shared cache, which needs the primary key and defaults
' applied by Constructor_NaciniPlacanja.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Threading
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije

Public Class classNaciniPlacanja

    ''' <summary>
    ''' Server time of the last successful refresh. An incremental refresh sends it to the server,
    ''' and every cache-file write after a delete or save is stamped with it.
    ''' </summary>
    Public Shared cacheNaciniPlacanja_Datum As Date
    Public Shared cacheNaciniPlacanja As New DataTable
    ''' <summary>
    ''' While False, the next successful refresh replaces the cache table wholesale instead of
    ''' merging into it.
    ''' </summary>
    Public Shared cacheNaciniPlacanja_Constructed As Boolean = False

    Public Shared cacheNaciniPlacanja_ExpireInDays As Integer = 2
    ''' <summary>
    ''' Refresh mode: 0 reads the XML file first and then syncs, 1 reloads every row from the
    ''' server, and 2 fetches only the changes since cacheNaciniPlacanja_Datum. QueueNaciniPlacanja
    ''' rewrites it before it is sent to the server.
    ''' </summary>
    Public Shared cacheNaciniPlacanja_Tip As Integer = 0
    Public Shared cacheNaciniPlacanja_IdleMinutes As Integer = 1

    ''' <summary>
    ''' Returns the text of a Boolean ("True" or "False"). An empty server response means the delete
    ''' succeeded. Any other response leaves the cache untouched and queues an incremental refresh.
    ''' </summary>
    Friend Shared Function Brisi(ID As Integer) As String
        Dim ret As Boolean = True

        Dim cloudSifre As New CloudSifrarnici.CloudSifrarniciClient

        cloudSifre.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudSifre.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudSifre.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim cloudResp As String = cloudSifre.Brisi_NacinPlacanja(gFirmaGUID, ID)
            cloudSifre.Close()
            If Not String.IsNullOrWhiteSpace(cloudResp) Then
                ret = False
                If cloudResp.StartsWith("ERROR:") Then
                    ErrorMessage(cloudResp)
                Else
                    ' A response without the "ERROR:" prefix is a "|"-separated list of integers,
                    ' each shown on its own line via LR. For example, "5|9" gives two lines, " - "
                    ' & LR(5,-1) and " - " & LR(9,-1).
                    Dim tmp() As String = cloudResp.Split(CChar("|"))
                    Dim i As Integer = 0
                    Dim sbf As New System.Text.StringBuilder

                    For i = 0 To tmp.GetLength(0) - 1
                        sbf.AppendLine(" - " & LR(CInt(tmp(i).ToString), -1))
                    Next
                    WarningMessage(LR(432, -1) & vbNewLine & sbf.ToString & vbNewLine & LR(433, -1))
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueNaciniPlacanja, 2)
            Else
                ' Rows.Find relies on the NP_ID primary key set in Constructor_NaciniPlacanja.
                Dim foundRrow As DataRow = cacheNaciniPlacanja.Rows.Find(ID)
                If foundRrow IsNot Nothing Then
                    cacheNaciniPlacanja.Rows.Remove(foundRrow)
                End If
                cacheNaciniPlacanja.AcceptChanges()
                ' The file is rewritten even when the last row is deleted, stamped with the last
                ' sync's server time.
                WriteCacheXML_Async(cacheNaciniPlacanja, "tblNaciniPlacanja", cacheNaciniPlacanja_Datum)
            End If
        Catch ex As Exception
            ret = False
            cloudSifre.Abort()
            GlobalServiceMessage("classNP-Brisi", ex.ToString)
        End Try

        Return CStr(ret)
    End Function

    ''' <summary>
    ''' The result only says whether the request was started. The server's answer arrives later in
    ''' SnimiCallBack. For a new row, drow must be a detached row with this cache's schema and a
    ''' temporary NP_ID that is unique in the cache, since NP_ID is the primary key.
    ''' </summary>
    Friend Shared Function Snimi(isNew As Boolean, drow As DataRow) As Boolean
        Dim ret As Boolean = True

        Dim cloudSifre As New CloudSifrarnici.CloudSifrarniciClient

        cloudSifre.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudSifre.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudSifre.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim CallBack = New AsyncCallback(AddressOf SnimiCallBack)

        Try
            ' The request data is built from drow before the row is added to the cache.
            Dim dsSnimi = Drow_DS(drow, False)
            If isNew Then
                ' New rows appear in the cache right away under their temporary NP_ID.
                ' SnimiCallBack later swaps that NP_ID for the server's.
                cacheNaciniPlacanja.Rows.Add(drow)
            End If
            ' The client is passed as the async state so SnimiCallBack can finish and close the
            ' same channel.
            cloudSifre.BeginSnimi_NacinPlacanja(gFirmaGUID, isNew, dsSnimi, CallBack, cloudSifre)
            If Not isNew Then
                ' An edit counts as committed locally before the server replies. If the server
                ' refuses it, SnimiCallBack's full refresh restores the server's values.
                drow.AcceptChanges()
            End If
        Catch ex As Exception
            ret = False
            cloudSifre.Abort()
            ' Rolls the cache back: an edit reverts to its original values, and a new row is
            ' removed only if Rows.Add actually attached it.
            If Not isNew Then
                drow.RejectChanges()
            ElseIf drow.RowState <> DataRowState.Detached Then
                cacheNaciniPlacanja.Rows.Remove(drow)
            End If
            GlobalServiceMessage("classNP-Snimi", ex.ToString)
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Runs on a thread-pool thread once the save completes. It touches the shared cache without
    ''' any locking.
    ''' </summary>
    Private Shared Sub SnimiCallBack(resault As IAsyncResult)
        Dim cloudSifre As CloudSifrarnici.CloudSifrarniciClient = DirectCast(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Dim oldID As Integer = 0
        Dim cloud_Error As String = String.Empty

        Try
            ' The server returns the new NP_ID, together with the ID the client sent (oldID) and
            ' an error text. A purely numeric error is a message number passed to LR.
            Dim newID As Integer = cloudSifre.EndSnimi_NacinPlacanja(resault, cloud_Error, oldID)
            cloudSifre.Close()
            If Not String.IsNullOrWhiteSpace(cloud_Error) Then
                If IsNumeric(cloud_Error) Then
                    ErrorMessage(LR(CInt(cloud_Error), -1))
                Else
                    ErrorMessage(cloud_Error)
                End If
                ' A full refresh brings a refused edit back to the server's values.
                ThreadPool.QueueUserWorkItem(AddressOf QueueNaciniPlacanja, 1)
            Else
                ' Changing NP_ID rekeys the row. For example, a new row sent with NP_ID -1 that
                ' the server stores as 42 is found under -1 and becomes 42.
                cacheNaciniPlacanja.Rows.Find(oldID).Item("NP_ID") = newID
                cacheNaciniPlacanja.AcceptChanges()
                WriteCacheXML_Async(cacheNaciniPlacanja, "tblNaciniPlacanja", cacheNaciniPlacanja_Datum)
            End If
        Catch ex As Exception
            ' Mode 0 reloads the cache from the XML file and then syncs with the server, dropping
            ' unconfirmed in-memory rows.
            ThreadPool.QueueUserWorkItem(AddressOf QueueNaciniPlacanja, 0)
            GlobalServiceMessage("classNP-SnimiEnd", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns Nothing when the cache is missing or empty. Otherwise it copies only the active rows
    ''' (NP_AKTIVNO not 0), sorted by NP_NAZIV. In the copy, NP_ID is renamed VM and NP_NAZIV is
    ''' renamed DM, and all other columns are kept. Renaming the copy leaves the cache's column
    ''' names unchanged.
    ''' </summary>
    Friend Shared Function PopulateRepositoryLookUpNacinPlacanja() As DataTable
        Dim dd As DataTable = Nothing
        If cacheNaciniPlacanja IsNot Nothing AndAlso cacheNaciniPlacanja.Rows.Count > 0 Then
            Dim ndv As New DataView(cacheNaciniPlacanja) With {
                    .RowFilter = "NP_AKTIVNO<>0",
                    .Sort = "NP_NAZIV"
            }
            dd = ndv.ToTable
            dd.Columns("NP_ID").ColumnName = "VM"
            dd.Columns("NP_NAZIV").ColumnName = "DM"
            ndv.Dispose()
        End If
        Return dd
    End Function

    ''' <summary>
    ''' A fixed list whose VM values match the NP_TIP codes labelled in QueueNaciniPlacanja.
    ''' </summary>
    Friend Shared Function PopulateLookupTipPlacanja() As DataTable

        Dim ndM As New DataTable("Tipovi")
        ndM.Columns.Add("VM", Type.GetType("System.Int16"))
        ndM.Columns.Add("DM", Type.GetType("System.String"))
        Dim drA As DataRow
        drA = ndM.NewRow
        drA.Item("VM") = 0
        drA.Item("DM") = "Gotovina"
        ndM.Rows.Add(drA)
        drA = ndM.NewRow
        drA.Item("VM") = 1
        drA.Item("DM") = "Kartica"
        ndM.Rows.Add(drA)
        drA = ndM.NewRow
        drA.Item("VM") = 2
        drA.Item("DM") = "Ček"
        ndM.Rows.Add(drA)
        drA = ndM.NewRow
        drA.Item("VM") = 3
        drA.Item("DM") = "Virman"
        ndM.Rows.Add(drA)

        Return ndM
    End Function

    ''' <summary>
    ''' For MaloprodajnoSkladiste it returns the NP_TIP 0 row with the lowest NP_ID; for any other
    ''' kind it returns the NP_TIP 3 row with the lowest NP_ID. The extra columns are added with
    ''' starting values only when such a row exists.
    ''' </summary>
    Friend Shared Function VratiDefaultNacinPlacanja(vrstaSklad As VrsteSkladista) As DataTable
        Dim ret As New DataTable("NacinPlacanja")
        If vrstaSklad = VrsteSkladista.MaloprodajnoSkladiste Then
            Dim query = (From np In cacheNaciniPlacanja Order By np.Item("NP_ID") Where np.Item("NP_TIP") = 0 Take 1 Select NP_NAZIV = np.Item("NP_NAZIV"), NP_ID = np.Item("NP_ID"))
            If query IsNot Nothing Then
                ret = query_to_DataTable(query)
            End If
        Else
            Dim query = (From np In cacheNaciniPlacanja Order By np.Item("NP_ID") Where np.Item("NP_TIP") = 3 Take 1 Select NP_NAZIV = np.Item("NP_NAZIV"), NP_ID = np.Item("NP_ID"))
            If query IsNot Nothing Then
                ret = query_to_DataTable(query)
            End If
        End If
        If ret IsNot Nothing AndAlso ret.Rows.Count > 0 Then
            ret.Columns.Add("RMZ_UPLATA", GetType(Decimal))
            ret.Columns.Add("RMZ_ID", GetType(Integer))
            ret.Columns.Add("NP_RMZ_ID", GetType(Integer))
            ret.Rows.Item(0).Item("RMZ_UPLATA") = 0D
            ret.Rows.Item(0).Item("RMZ_ID") = -1
            ret.Rows.Item(0).Item("NP_RMZ_ID") = -1
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Returns the first matching row in table order rather than the lowest NP_ID, so it can pick a
    ''' different row from VratiDefaultNacinPlacanja. If no row matches, it returns 1.
    ''' </summary>
    Friend Shared Function VratiDefaultNacinPlacanjaID(vrstaSklad As VrsteSkladista) As Integer
        Dim i As Integer = 0
        Dim ret As Integer = 1

        Dim dta As New DataTable
        ' Loops over a copy, so rows added or removed on the shared cache during the loop do not
        ' affect it.
        dta = cacheNaciniPlacanja.Copy
        For i = 0 To dta.Rows.Count - 1
            If vrstaSklad = VrsteSkladista.MaloprodajnoSkladiste Then
                If dta.Rows(i).Item("NP_TIP") = 0 Then
                    ret = CInt(dta.Rows(i).Item("NP_ID"))
                    Exit For
                End If
            Else
                If dta.Rows(i).Item("NP_TIP") = 3 Then
                    ret = CInt(dta.Rows(i).Item("NP_ID"))
                    Exit For
                End If
            End If
        Next
        dta.Dispose()

        Return ret
    End Function

    ''' <summary>
    ''' Tip takes the values described at cacheNaciniPlacanja_Tip. It is started from the thread
    ''' pool by Brisi and SnimiCallBack.
    ''' </summary>
    Friend Shared Sub QueueNaciniPlacanja(Tip As Integer)

        Dim i As Integer = 0
        Dim promjene As Boolean = False
        Dim onlineUpdate As Boolean = False

        cacheNaciniPlacanja_Tip = Tip

        If cacheNaciniPlacanja_Tip = 0 Then
            cacheNaciniPlacanja_Tip = 1
            ' If the file yields nothing, the refresh goes ahead in full mode (1) and the table is
            ' rebuilt from the server's data.
            cacheNaciniPlacanja = ReadCacheXML("tblNaciniPlacanja")
            If cacheNaciniPlacanja IsNot Nothing Then
                cacheNaciniPlacanja_Tip = 2
                Constructor_NaciniPlacanja()
            Else
                cacheNaciniPlacanja_Constructed = False
            End If
        End If
        ' Offline, only the file's contents are used and no sync takes place.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheNaciniPlacanja_Constructed = True
            Exit Sub
        End If

        Dim cache_Datum As Date = Nothing
        If cacheNaciniPlacanja_Tip = 2 Then
            cache_Datum = cacheNaciniPlacanja_Datum
            Del_CheckSum_Create(cacheNaciniPlacanja, "NP_ID", "NP")
        End If

        Dim cloudRefresh As New CloudRefreshByte.CloudRefreshByteClient
        Dim cloud_Error As String = ""
        cloudRefresh.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudRefresh.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudRefresh.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim cloud_Datum As Date
        Dim cache_ByteArray() As Byte = Nothing

        Try
            ' Any exception is turned into cloud_Error, which skips the whole merge below and
            ' leaves the cache as it was.
            cache_ByteArray = cloudRefresh.Refresh_NaciniPlacanja(gFirmaGUID, cache_Datum, cacheNaciniPlacanja_Tip, cloud_Datum, cloud_Error)
            cloudRefresh.Close()
            onlineUpdate = True
        Catch ex As Exception
            cloud_Error = ex.Message
            cloudRefresh.Abort()
        End Try

        If cloud_Error = "" Then
            ' The second table lists every NP_ID on the server. Giving it a primary key makes the
            ' Rows.Contains lookup in the deletion check work.
            Dim dsX As DataSet = UnZip_MS_HDD(New IO.MemoryStream(cache_ByteArray))
            'Setovanje Primary Keys u memoriji
            If dsX.Tables.Contains("tblNaciniPlacanja") Then dsX.Tables("tblNaciniPlacanja").PrimaryKey = {dsX.Tables("tblNaciniPlacanja").Columns("NP_ID")}
            If dsX.Tables.Contains("Kljucevi_tblNaciniPlacanja") Then dsX.Tables("Kljucevi_tblNaciniPlacanja").PrimaryKey = {dsX.Tables("Kljucevi_tblNaciniPlacanja").Columns("NP_ID")}

            If cacheNaciniPlacanja_Tip = 2 AndAlso dsX.Tables.Contains("Kljucevi_tblNaciniPlacanja") Then
                'Provjera brisanja
                For i = cacheNaciniPlacanja.Rows.Count - 1 To 0 Step -1
                    If Not dsX.Tables("Kljucevi_tblNaciniPlacanja").Rows.Contains(cacheNaciniPlacanja.Rows(i).Item("NP_ID")) Then
                        cacheNaciniPlacanja.Rows.RemoveAt(i)
                        promjene = True
                    End If
                Next
            End If
            For i = 0 To dsX.Tables(0).Rows.Count - 1
                If Not IsDBNull(dsX.Tables(0).Rows(i).Item("NP_TIP")) Then
                    ' NP_TIP2 gets a display label for codes 0 to 3. Any other code keeps whatever
                    ' the server sent.
                    Select Case dsX.Tables(0).Rows(i).Item("NP_TIP")
                        Case 0 : dsX.Tables(0).Rows(i).Item("NP_TIP2") = "Gotovina"
                        Case 1 : dsX.Tables(0).Rows(i).Item("NP_TIP2") = "Kartica"
                        Case 2 : dsX.Tables(0).Rows(i).Item("NP_TIP2") = "Ček"
                        Case 3 : dsX.Tables(0).Rows(i).Item("NP_TIP2") = "Virman"
                    End Select
                End If
            Next
            If Not cacheNaciniPlacanja_Constructed Then
                cacheNaciniPlacanja = Nothing
                cacheNaciniPlacanja = dsX.Tables(0).Copy
                Constructor_NaciniPlacanja()
                promjene = True
            Else
                If cacheNaciniPlacanja_Tip = 1 Then
                    ' In full mode the cache's own table and its column settings are kept, and
                    ' only the rows are replaced. If the merge fails, the server's table is used
                    ' instead.
                    cacheNaciniPlacanja.Rows.Clear()
                    Try
                        cacheNaciniPlacanja.Merge(dsX.Tables(0).Copy)
                        'Ako ima viška kolona u odnosu na setX
                        For i = cacheNaciniPlacanja.Columns.Count - 1 To 0 Step -1
                            If Not dsX.Tables(0).Columns.Contains(cacheNaciniPlacanja.Columns(i).ColumnName) Then
                                cacheNaciniPlacanja.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheNaciniPlacanja = Nothing
                        cacheNaciniPlacanja = dsX.Tables(0).Copy
                        Constructor_NaciniPlacanja()
                    End Try
                    promjene = True
                Else
                    If dsX.Tables("tblNaciniPlacanja").Rows.Count > 0 Then
                        Try
                            ' Merge matches rows by NP_ID, updating existing ones and adding new
                            ' ones. If it fails, a full refresh runs in this same call.
                            cacheNaciniPlacanja.Merge(dsX.Tables("tblNaciniPlacanja").Copy)
                        Catch ex As Exception
                            QueueNaciniPlacanja(1)
                            Exit Sub
                        End Try
                        'Ako ima viška kolona u odnosu na setX
                        For i = cacheNaciniPlacanja.Columns.Count - 1 To 0 Step -1
                            If Not dsX.Tables(0).Columns.Contains(cacheNaciniPlacanja.Columns(i).ColumnName) Then
                                cacheNaciniPlacanja.Columns.RemoveAt(i)
                            End If
                        Next
                        promjene = True
                    End If
                End If
            End If
            Try
                cacheNaciniPlacanja_Datum = cloud_Datum
            Catch ex As Exception
                cacheNaciniPlacanja_Datum = Now
            End Try
            ' The whole file is written only when rows changed. Otherwise just its stored date is
            ' moved to the server time.
            If promjene Then
                WriteCacheXML(cacheNaciniPlacanja, "tblNaciniPlacanja", cloud_Datum)
            ElseIf onlineUpdate Then
                SamoOsvjeziDatumXMLFajlu("tblNaciniPlacanja", cloud_Datum)
            End If
            dsX.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The NP_ID key is needed by Rows.Find and by merges. The defaults fill rows created with
    ''' NewRow. NP_DATUM_VRIJEME defaults to the time this ran, not the time each row is created. If
    ''' a listed column is missing, the remaining defaults are skipped, but the table is still
    ''' marked as constructed.
    ''' </summary>
    Private Shared Sub Constructor_NaciniPlacanja()
        Try
            cacheNaciniPlacanja.PrimaryKey = {cacheNaciniPlacanja.Columns("NP_ID")}
            cacheNaciniPlacanja.Columns("NP_PROVIZIJA").DefaultValue = 0
            cacheNaciniPlacanja.Columns("NP_TIP").DefaultValue = 0
            cacheNaciniPlacanja.Columns("NP_AKTIVNO").DefaultValue = 1
            cacheNaciniPlacanja.Columns("NP_POPUSTPOS").DefaultValue = 0D
            cacheNaciniPlacanja.Columns("NP_MINIZNOS").DefaultValue = 0D
            cacheNaciniPlacanja.Columns("NP_DATUM_VRIJEME").DefaultValue = Now
        Catch ex As Exception
            MsgBox("Constructor NP " & ex.Message)
        End Try
        cacheNaciniPlacanja_Constructed = True
    End Sub

End Class
