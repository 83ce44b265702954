' Keeps three shared in-memory DataTables (cacheDrzave, cacheKantoni and cacheGradovi) that mirror
' server tables, are stored as XML cache files through ModZipUnzip and feed the lookup functions
' at the end. QueueDrzave, QueueKantoni and QueueGradovi fill each cache from disk and then bring
' it in line with the CloudRefreshByte service, either by a full load or by a delta since the
' stored date. Snimi_* send a row to the CloudSifrarnici service asynchronously and change the
' cache at once. Their callbacks then re-key the row to the server ID and write the file, or queue
' a reload when the server refuses; Brisi* delete synchronously. A Queue procedure, through its
' Constructor_*, must have run before Rows.Find, keyed Merge or the lookups are used, because
' these rely on the primary key it sets.
Imports System.IO
Imports System.Threading

Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports System.ServiceModel


Public Class classDrzaveKantoniOpcine

#Region "COUNTRIES"
#Region "GRADOVI"
#Region "CACHE"


    ''' <summary>
    ''' Each cache group is state shared by the Queue, Snimi, Brisi and lookup methods. _Datum is
    ''' the server modification time of the last sync; it is sent as the start of a delta and is
    ''' written with the file. _Constructed tells whether the key and column defaults are set. _Tip
    ''' is the refresh mode of the current or last Queue call.
    ''' </summary>
    Public Shared _
    cacheGradovi As New DataTable, _
    cacheGradovi_Datum As DateTime, _
    cacheGradovi_Constructed As Boolean = False, _
    cacheGradovi_ExpireInDays As Integer = 2, _
    cacheGradovi_Tip As Integer = 0, _
    cacheGradovi_IdleMinutes As Integer = 1


    ''' <summary>
    ''' Same layout as the Gradovi group, used by QueueKantoni, Snimi_Kanton, BrisiKanton and the
    ''' Kanton lookups.
    ''' </summary>
    Public Shared _
    cacheKantoni As New DataTable, _
    cacheKantoni_Datum As DateTime, _
    cacheKantoni_Constructed As Boolean = False, _
    cacheKantoni_ExpireInDays As Integer = 2, _
    cacheKantoni_Tip As Integer = 0, _
    cacheKantoni_IdleMinutes As Integer = 1

    ''' <summary>
    ''' Same layout, used by QueueDrzave, Snimi_Drzava, BrisiDrzava, PopulateLookUpDrzave and
    ''' GetDrzavaNaziv.
    ''' </summary>
    Public Shared _
    cacheDrzave As New DataTable, _
    cacheDrzave_Datum As DateTime, _
    cacheDrzave_Constructed As Boolean = False, _
    cacheDrzave_ExpireInDays As Integer = 2, _
    cacheDrzave_Tip As Integer = 0, _
    cacheDrzave_IdleMinutes As Integer = 1

#End Region

#Region "DRZAVE"
    ''' <summary>
    ''' Returns True as soon as the request is handed to the service, not when the server accepts
    ''' it; the verdict arrives later in SnimiDrzavaCallBack. If starting the call throws, the edits
    ''' of an existing row are rolled back and the proxy is aborted. The function then ends without
    ''' a Return, so it yields False.
    ''' </summary>
    Friend Shared Function Snimi_Drzava(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ' Each save builds its own proxy with the resolved endpoint, and either the callback or
        ' the Catch closes or aborts it.
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim callBackHandle As AsyncCallback = New AsyncCallback(AddressOf SnimiDrzavaCallBack)
        Try
            ' The proxy itself is passed as the async state so that SnimiDrzavaCallBack can call
            ' EndSnimi_Drzava and Close on the same instance.
            client.BeginSnimi_Drzava(ModConstants.gFirmaGUID, isNew, ModPomocneFunkcije.Drow_DS(drow, False), callBackHandle, client)
            If isNew = True Then
                ' The row appears in the cache before the server has answered. drow must be a
                ' detached row made with cacheDrzave's schema, since Rows.Add throws for a row
                ' that already belongs to a table.
                cacheDrzave.Rows.Add(drow)
            Else
                ' The edit is committed locally right away; if the server later refuses it, the
                ' callback restores the server copy through a full reload rather than
                ' RejectChanges.
                drow.AcceptChanges()
            End If
            Return True
        Catch ex As Exception

            If Not isNew Then
                ' New rows are not rolled back here; if the failure came from the Begin call they
                ' were never added to the cache.
                drow.RejectChanges()
            End If
            client.Abort()
            ModPomocneFunkcije.GlobalServiceMessage("classDrzave-SnimiDrzava", ex.ToString)
        End Try


    End Function

    ''' <summary>
    ''' Runs when the save completes. A non-empty err_str means the server refused, so the user is
    ''' told and a full reload is queued. Otherwise the server-assigned ID is copied onto the cached
    ''' row and the cache file is rewritten.
    ''' </summary>
    Private Shared Sub SnimiDrzavaCallBack(ByVal resault As IAsyncResult)
        Dim RetVal As Integer
        Dim client As CloudSifrarnici.CloudSifrarniciClient = resault.AsyncState
        Dim err_str As String = String.Empty
        Dim DRZAVA_ID As Integer = 0
        Try
            ' EndSnimi_Drzava returns the ID the server kept and fills err_str and DRZAVA_ID
            ' through ByRef parameters; a fault or timeout here goes to the Catch below.
            RetVal = client.EndSnimi_Drzava(resault, err_str, DRZAVA_ID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(err_str) Then
                ' A numeric err_str is a message number passed to LR with -1, and any other text
                ' is shown as it stands. For example "17" is shown as LR(17, -1), while
                ' "Duplicate" is shown verbatim.
                If IsNumeric(err_str) Then
                    ModPomocneFunkcije.ErrorMessage(ModPomocneFunkcije.LR(CInt(err_str), -1))
                Else
                    ModPomocneFunkcije.ErrorMessage(err_str)
                End If
                ' On a refusal, request a full refresh to bring the server's copy back over the
                ' change already accepted locally.
                ThreadPool.QueueUserWorkItem(AddressOf QueueDrzave, 1)
            Else
                ' When the two IDs differ, the row sits in the cache under DRZAVA_ID and must be
                ' re-keyed. For example, if the service reports DRZAVA_ID 0 and returns 57, the
                ' cached row with key 0 gets 57, and its change is accepted so it is not left
                ' pending.
                If DRZAVA_ID <> RetVal Then
                    Dim drow As DataRow = cacheDrzave.Rows.Find(DRZAVA_ID)
                    drow.Item("DRZAVA_ID") = RetVal
                    drow.AcceptChanges()
                End If

                ' The file keeps the existing cacheDrzave_Datum, so the next delta still asks the
                ' server for changes since the last sync.
                ModZipUnzip.WriteCacheXML_Async(cacheDrzave, "tblDrzave", cacheDrzave_Datum)
            End If
        Catch ex As Exception
            ' Any exception, including a failed End call, queues mode 0. The cache is then reread
            ' from disk and synced with the server.
            ThreadPool.QueueUserWorkItem(AddressOf QueueDrzave, 0)
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-SnimiCallb", ex.ToString)
            ' Abort rather than Close, as a WCF proxy may be in a faulted state after an
            ' exception.
            client.Abort()
        End Try
    End Sub
#End Region


#Region "KANTON"
    ''' <summary>
    ''' Same contract as Snimi_Drzava, for cacheKantoni. It returns True once the request is
    ''' started, and implicitly False when starting it throws, with existing-row edits rolled back.
    ''' </summary>
    Friend Shared Function Snimi_Kanton(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim callBackHandle As AsyncCallback = New AsyncCallback(AddressOf SnimiKantonCallBack)
        Try
            ' The proxy travels as async state so SnimiKantonCallBack can end and close this same
            ' call.
            client.BeginSnimi_Kanton(ModConstants.gFirmaGUID, isNew, ModPomocneFunkcije.Drow_DS(drow, False), callBackHandle, client)
            If isNew = True Then
                ' Optimistic add; drow must be a detached row with cacheKantoni's schema.
                cacheKantoni.Rows.Add(drow)
            Else
                drow.AcceptChanges()
            End If
            Return True
        Catch ex As Exception

            If Not isNew Then
                drow.RejectChanges()
            End If
            client.Abort()
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-SnimiKanton", ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Same flow as SnimiDrzavaCallBack, for cacheKantoni. A refusal shows the message and queues a
    ''' full reload, success re-keys the row and rewrites tblKantoni, and an exception queues a
    ''' reload from disk.
    ''' </summary>
    Private Shared Sub SnimiKantonCallBack(ByVal resault As IAsyncResult)
        Dim RetVal As Integer
        Dim client As CloudSifrarnici.CloudSifrarniciClient = resault.AsyncState
        Dim err_str As String = String.Empty
        Dim KANTON_ID As Integer = 0
        Try
            ' KANTON_ID comes back ByRef as the key the row currently has in the cache; RetVal is
            ' the key the server kept.
            RetVal = client.EndSnimi_Kanton(resault, err_str, KANTON_ID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(err_str) Then
                If IsNumeric(err_str) Then
                    ModPomocneFunkcije.ErrorMessage(ModPomocneFunkcije.LR(CInt(err_str), -1))
                Else
                    ModPomocneFunkcije.ErrorMessage(err_str)
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueKantoni, 1)
            Else
                If KANTON_ID <> RetVal Then
                    Dim drow As DataRow = cacheKantoni.Rows.Find(KANTON_ID)
                    drow.Item("KANTON_ID") = RetVal
                    ' Unlike the Drzave and Gradovi callbacks, this accepts pending changes on
                    ' every row of cacheKantoni, not only the re-keyed one.
                    cacheKantoni.AcceptChanges()
                End If

                ' Written with the unchanged cacheKantoni_Datum, so the next delta still starts
                ' from the last server sync.
                ModZipUnzip.WriteCacheXML_Async(cacheKantoni, "tblKantoni", cacheKantoni_Datum)
            End If
        Catch ex As Exception
            ' An exception from the End call or from the re-keying sends the cache back through
            ' mode 0, disk first and then the server.
            ThreadPool.QueueUserWorkItem(AddressOf QueueKantoni, 0)
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-SnimiKantEnd", ex.ToString)
            client.Abort()
        End Try
    End Sub
#End Region

#Region "GRAD"
    ''' <summary>
    ''' Same contract as Snimi_Drzava, but the result is kept in Ok and returned explicitly. It is
    ''' True once the request is started and False if starting it throws.
    ''' </summary>
    Friend Shared Function Snimi_Grad(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim Ok As Boolean = True 'Ovim osiguravamo da skroz sigurno zavrsi dio koda ispod ovog Trya
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim callBackHandle As AsyncCallback = New AsyncCallback(AddressOf SnimiGradCallBack)
        Try
            ' The proxy is the async state so SnimiGradCallBack can end and close this call.
            client.BeginSnimi_Grad(ModConstants.gFirmaGUID, isNew, ModPomocneFunkcije.Drow_DS(drow, False), callBackHandle, client)
            If isNew = True Then
                ' Optimistic add of a detached row with cacheGradovi's schema; the server-assigned
                ' GRAD_ID is set later by the callback.
                cacheGradovi.Rows.Add(drow)
            Else
                drow.AcceptChanges()
            End If

        Catch ex As Exception
            Ok = False
            If Not isNew Then
                drow.RejectChanges()
            End If
            client.Abort()
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-SnimiGrad", ex.ToString)
        End Try
        Return Ok

    End Function

    ''' <summary>
    ''' Mirrors SnimiDrzavaCallBack for cacheGradovi and the tblGradovi cache file.
    ''' </summary>
    Private Shared Sub SnimiGradCallBack(ByVal resault As IAsyncResult)
        Dim RetVal As Integer
        Dim client As CloudSifrarnici.CloudSifrarniciClient = resault.AsyncState
        Dim err_str As String = String.Empty
        Dim GRAD_ID As Integer = 0
        Try
            RetVal = client.EndSnimi_Grad(resault, err_str, GRAD_ID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(err_str) Then
                If IsNumeric(err_str) Then
                    ModPomocneFunkcije.ErrorMessage(ModPomocneFunkcije.LR(CInt(err_str), -1))
                Else
                    ModPomocneFunkcije.ErrorMessage(err_str)
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueGradovi, 1)
            Else
                ' For example, if the service reports GRAD_ID 0 and returns 412, the cached row
                ' found under 0 becomes 412 and is accepted.
                If GRAD_ID <> RetVal Then
                    Dim drow As DataRow = cacheGradovi.Rows.Find(GRAD_ID)
                    drow.Item("GRAD_ID") = RetVal
                    drow.AcceptChanges()
                End If

                ' Keeps cacheGradovi_Datum as the file date so the next delta starts from the last
                ' sync.
                ModZipUnzip.WriteCacheXML_Async(cacheGradovi, "tblGradovi", cacheGradovi_Datum)
            End If
        Catch ex As Exception
            ' On exception the cache is rebuilt from disk and then synced, in mode 0.
            ThreadPool.QueueUserWorkItem(AddressOf QueueGradovi, 0)
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-SnimiGradEnd", ex.ToString)
            client.Abort()
        End Try
    End Sub
#End Region
#End Region


    ''' <summary>
    ''' Deletes synchronously and returns the service's answer. An empty string means success, text
    ''' starting with "ERROR:" is an error, and a "|"-separated list of numeric message codes means
    ''' the delete was refused; an exception in this method also returns "ERROR:". The cache row is
    ''' removed only on success.
    ''' </summary>
    Friend Shared Function BrisiDrzava(ByVal ID As Integer) As String
        Dim err_str As String = String.Empty
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            ' Brisi_Drzava blocks until the server answers, and the proxy is closed right after.
            err_str = client.Brisi_Drzava(ModConstants.gFirmaGUID, ID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(err_str) Then
                If err_str.StartsWith("ERROR:") Then
                    ModPomocneFunkcije.ErrorMessage(err_str)
                Else
                    ' A refusal arrives as message numbers such as "12|40". Each part is converted
                    ' with CInt, passed to LR with -1 and put on its own line between messages 432
                    ' and 433. A part that is not numeric makes CInt throw, which lands in the
                    ' Catch and returns "ERROR:".
                    Dim GreskaArray() As String = err_str.Split("|"c)
                    Dim i As Integer = 0
                    Dim tmp As New Text.StringBuilder
                    For i = 0 To GreskaArray.GetLength(0) - 1
                        tmp.AppendLine(ModPomocneFunkcije.LR(CInt(GreskaArray(i).ToString), -1))
                    Next
                    ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(432, -1) & vbNewLine & tmp.ToString & vbNewLine & ModPomocneFunkcije.LR(433, -1))
                End If
                ' After either kind of failure, mode 2 syncs the cache by delta so it matches what
                ' the server now holds.
                ThreadPool.QueueUserWorkItem(AddressOf QueueDrzave, 2)
            Else
                'Ovo ispod mora doci zbog offline brisanja koje ne moze proci kroz Thredpool.QueueUserWorkItem(AddressOf QueueDrzava, 2) zbog veze
                Dim drow As DataRow = cacheDrzave.Rows.Find(ID)
                ' A row that is not in the cache leaves both the table and the file unchanged.
                If drow IsNot Nothing Then
                    cacheDrzave.Rows.Remove(drow)
                    cacheDrzave.AcceptChanges()
                    ' The file on disk is rewritten even when the last row is removed.
                    WriteCacheXML_Async(cacheDrzave, "tblDrzave", cacheDrzave_Datum)
                End If

            End If
        Catch ex As Exception
            ' Callers can tell failure from the "ERROR:" prefix; the cache is left as it was.
            err_str = "ERROR:"
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-BrisiDrzava", ex.ToString)
            client.Abort()
        End Try
        Return err_str
    End Function

    ''' <summary>
    ''' Same flow and return values as BrisiDrzava, for cacheKantoni and the tblKantoni file.
    ''' </summary>
    Friend Shared Function BrisiKanton(ByVal ID As Integer) As String
        Dim err_str As String = String.Empty
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            err_str = client.Brisi_Kanton(ModConstants.gFirmaGUID, ID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(err_str) Then
                If err_str.StartsWith("ERROR:") Then
                    ModPomocneFunkcije.ErrorMessage(err_str)
                Else
                    ' For example, "5|9" becomes two lines, LR(5, -1) and LR(9, -1), placed
                    ' between LR(432, -1) and LR(433, -1).
                    Dim GreskaArray() As String = err_str.Split("|"c)
                    Dim i As Integer = 0
                    Dim tmp As New Text.StringBuilder
                    For i = 0 To GreskaArray.GetLength(0) - 1
                        tmp.AppendLine(ModPomocneFunkcije.LR(CInt(GreskaArray(i).ToString), -1))
                    Next
                    ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(432, -1) & vbNewLine & tmp.ToString & vbNewLine & ModPomocneFunkcije.LR(433, -1))
                End If
                ' Mode 2 resyncs cacheKantoni by delta after a refused or failed delete.
                ThreadPool.QueueUserWorkItem(AddressOf QueueKantoni, 2)
            Else
                'Ovo ispod mora doci zbog offline brisanja koje ne moze proci kroz Thredpool.QueueUserWorkItem(AddressOf QueueKantona, 2) zbog veze
                Dim drow As DataRow = cacheKantoni.Rows.Find(ID)
                ' The file is rewritten only when the row was in the cache, and it keeps the
                ' existing cacheKantoni_Datum as its date.
                If drow IsNot Nothing Then
                    cacheKantoni.Rows.Remove(drow)
                    cacheKantoni.AcceptChanges()
                    WriteCacheXML_Async(cacheKantoni, "tblKantoni", cacheKantoni_Datum)
                End If

            End If
        Catch ex As Exception
            err_str = "ERROR:"
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-BrisiKanton", ex.ToString)
            client.Abort()
        End Try
        Return err_str
    End Function

    ''' <summary>
    ''' Same flow and return values as BrisiDrzava, for cacheGradovi and tblGradovi.
    ''' </summary>
    Friend Shared Function BrisiGrad(ByVal ID As Integer) As String
        Dim err_str As String = String.Empty
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            err_str = client.Brisi_Grad(ModConstants.gFirmaGUID, ID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(err_str) Then
                If err_str.StartsWith("ERROR:") Then
                    ModPomocneFunkcije.ErrorMessage(err_str)
                Else
                    ' Each "|"-separated part must be numeric for CInt; otherwise the exception is
                    ' caught and "ERROR:" is returned.
                    Dim GreskaArray() As String = err_str.Split("|"c)
                    Dim i As Integer = 0
                    Dim tmp As New Text.StringBuilder
                    For i = 0 To GreskaArray.GetLength(0) - 1
                        tmp.AppendLine(ModPomocneFunkcije.LR(CInt(GreskaArray(i).ToString), -1))
                    Next
                    ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(432, -1) & vbNewLine & tmp.ToString & vbNewLine & ModPomocneFunkcije.LR(433, -1))
                End If
                ' Mode 2 resyncs cacheGradovi by delta after a refused or failed delete.
                ThreadPool.QueueUserWorkItem(AddressOf QueueGradovi, 2)
            Else
                'Ovo ispod mora doci zbog offline brisanja koje ne moze proci kroz Thredpool.QueueUserWorkItem(AddressOf QueueGradovia, 2) zbog veze
                Dim drow As DataRow = cacheGradovi.Rows.Find(ID)
                If drow IsNot Nothing Then
                    cacheGradovi.Rows.Remove(drow)
                    cacheGradovi.AcceptChanges()
                    ' The table is written even when it is left empty.
                    WriteCacheXML_Async(cacheGradovi, "tblGradovi", cacheGradovi_Datum)
                End If

            End If
        Catch ex As Exception
            err_str = "ERROR:"
            ModPomocneFunkcije.GlobalServiceMessage("classDrzava-BrisiGrad", ex.ToString)
            client.Abort()
        End Try
        Return err_str
    End Function

    ''' <summary>
    ''' Builds a lookup table of active entries. The filter and sort run on a DataView, ToTable
    ''' copies the result, and the copy's key and name columns are renamed to VM and DM. Returns
    ''' Nothing when the cache is Nothing or has no rows.
    ''' </summary>
    Friend Shared Function PopulateLookUpDrzave() As DataTable
        Dim dt As DataTable = Nothing

        If cacheDrzave IsNot Nothing AndAlso cacheDrzave.Rows.Count > 0 Then
            Dim dv As New DataView(cacheDrzave)
            ' Rows with DR_AKTIVNO equal to 0 are left out; with rows A(1), B(0) and C(1), the
            ' result holds A and C.
            dv.RowFilter = "DR_AKTIVNO<>0"
            dv.Sort = "DR_IME"
            dt = dv.ToTable
            dv.Dispose()
            ' The renaming happens on the copy from ToTable, so cacheDrzave keeps DRZAVA_ID and
            ' DR_IME.
            dt.Columns("DRZAVA_ID").ColumnName = "VM"
            dt.Columns("DR_IME").ColumnName = "DM"
        Else
            dt = Nothing
        End If
        Return dt
    End Function

    'Grad
    Friend Shared Function PopulateLookUpGrad() As DataTable
        ' Returns active cities sorted by G_GRADIME, as a copy with the cache's own column names.
        ' It returns Nothing when the cache is Nothing or empty, in which case the table created
        ' here is not used.
        Dim dtGrad As New DataTable
        If cacheGradovi IsNot Nothing AndAlso cacheGradovi.Rows.Count > 0 Then
            Dim dvGrad As New DataView(cacheGradovi)
            dvGrad.RowFilter = "G_AKTIVNO <> 0"
            dvGrad.Sort = "G_GRADIME"
            dtGrad = dvGrad.ToTable
            dvGrad.Dispose()
        Else
            dtGrad = Nothing
        End If
        Return dtGrad
    End Function

    ''' <summary>
    ''' Returns active cities joined to their Kanton and Drzava rows, in five columns: GRAD_ID,
    ''' G_GRADIME, G_SIFOPCINA, DRZAVAIME and DRZAVA_ID. Both joins are inner joins. A city is left
    ''' out when its KANTON_ID has no row in cacheKantoni, or when its Kanton's DRZAVA_ID has no row
    ''' in cacheDrzave.
    ''' </summary>
    Friend Shared Function PopulateLookupGradEx() As DataTable
        Dim dtGrad As New DataTable("Gradovi")
        Dim EnumerableGradovi As EnumerableRowCollection(Of DataRow) = cacheGradovi.AsEnumerable
        Dim EnumerableKantoni As EnumerableRowCollection(Of DataRow) = cacheKantoni.AsEnumerable
        ' Field(Of Integer) throws on a DBNull key, so every row joined here needs a KANTON_ID
        ' value. For example, a city with KANTON_ID 3 pairs with Kanton 3, and Kanton 3's
        ' DRZAVA_ID of 1 then picks Drzava 1 in the next join.
        Dim innerJoinQueryGradKanton = From gradovi In EnumerableGradovi Join kantoni In EnumerableKantoni On gradovi.Field(Of Integer)("KANTON_ID") Equals kantoni.Field(Of Integer)("KANTON_ID") Select gradovi, kantoni
        Dim EnumerableDrzave As EnumerableRowCollection(Of DataRow) = cacheDrzave.AsEnumerable
        Dim innerJoinDrzaveGrad = From a In innerJoinQueryGradKanton Join drzave In EnumerableDrzave On a.kantoni.Field(Of Integer)("DRZAVA_ID") Equals drzave.Field(Of Integer)("DRZAVA_ID") Select a, drzave
        ' G_AKTIVNO is read as Boolean, so this needs a Boolean column. The query is deferred: the
        ' joins run only when query_to_DataTable enumerates it.
        Dim finalQuery = From a In innerJoinDrzaveGrad Where a.a.gradovi.Field(Of Boolean)("G_AKTIVNO") Select GRAD_ID = a.a.gradovi.Item("GRAD_ID"), G_GRADIME = a.a.gradovi.Item("G_GRADIME"), G_SIFOPCINA = a.a.gradovi.Item("G_SIFOPCINA"), DRZAVAIME = a.drzave.Item("DR_IME"), DRZAVA_ID = a.drzave.Item("DRZAVA_ID")

        If finalQuery IsNot Nothing Then
            ' query_to_DataTable turns the anonymous rows into the returned table, which replaces
            ' the empty "Gradovi" table made above.
            dtGrad = ModPomocneFunkcije.query_to_DataTable(finalQuery)
        End If
        Return dtGrad
    End Function


    'GRAD
    Public Shared Sub QueueGradovi(ByVal Tip As Integer)
        ' Tip 0 loads the disk file, then syncs by delta if the file was found, otherwise by full
        ' load. Tip 1 is a full load from the server. Tip 2 is a delta since cacheGradovi_Datum.
        ' The save callbacks call with 1 after a refused save and with 0 after a failure.
        Dim c As Integer = 0
        ' dql is filled only in mode 2, from the current cache rows through Del_CheckSum_Create,
        ' and is sent to the server together with the sync date.
        Dim dql As String = ""
        Dim RowsChanged As Boolean = False
        Dim CheckSumChanged As Boolean = False
        ' The mode is kept in the shared field, and mode 0 is turned into 1 or 2 below.
        cacheGradovi_Tip = Tip
        If cacheGradovi_Tip = 0 Then
            cacheGradovi_Tip = 1
            ' The disk copy replaces the cache object entirely; Nothing means no usable file was
            ' found.
            cacheGradovi = ModZipUnzip.ReadCacheXML("tblGradovi")
            If Not cacheGradovi Is Nothing Then
                ' With a disk copy, the server is asked only for changes since that copy's date.
                cacheGradovi_Tip = 2
                Constructor_Gradovi()
            Else
                cacheGradovi_Constructed = False
            End If
        End If
        ' Offline, stop with whatever came from disk; the cache is Nothing here if no file was
        ' found, and then it does not count as constructed, so that a later refresh loads it whole.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheGradovi_Constructed = cacheGradovi IsNot Nothing
            Return
        End If
        Dim DatumZaProvjeru As DateTime = Nothing
        If cacheGradovi_Tip = 2 Then  'Ako nova tabela ili je datum istekao idi na full load.Sve ostale provjere se vrse u UnZipniTeSnimiMetodi
            ' In mode 1, DatumZaProvjeru stays the default DateTime and dql stays empty, so the
            ' server is asked for everything.
            DatumZaProvjeru = cacheGradovi_Datum
            dql = ModPomocneFunkcije.Del_CheckSum_Create(cacheGradovi, "GRAD_ID", "G")
        End If
        Dim client As New CloudRefreshByte.CloudRefreshByteClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim err As String = ""
        Dim Date_Modified As DateTime : Dim ByteData As Byte() = Nothing
        Try
            ' Date_Modified and err come back ByRef. A non-empty err, or an exception copied into
            ' err, skips everything below and leaves the cache as it is.
            ByteData = client.Refresh_Gradovi(ModConstants.gFirmaGUID, DatumZaProvjeru, cacheGradovi_Tip, dql, Date_Modified, err)
            client.Close()
            ' Set whenever the call returns, so the file still gets the new server date below even
            ' when no rows change.
            CheckSumChanged = True
        Catch ex As Exception
            err = ex.ToString
            client.Abort()
        End Try
        If err = "" Then
            ' ByteData is a zipped DataSet. Table 0 holds the rows to load, and table 1 lists the
            ' GRAD_ID values that must stay in the cache.
            Dim ds As DataSet = ModZipUnzip.UnZip_MS_HDD(New MemoryStream(ByteData))
            ' Keys on both incoming tables let Rows.Contains look up by GRAD_ID and let Merge
            ' match rows by GRAD_ID instead of appending duplicates.
            If ds.Tables.Count > 0 Then ds.Tables(0).PrimaryKey = {ds.Tables(0).Columns("GRAD_ID")}
            If ds.Tables.Count > 1 Then ds.Tables(1).PrimaryKey = {ds.Tables(1).Columns("GRAD_ID")}
            'Do TU Rekao da dodje prvo DEL tabela, Prvo brisanje sa liste pa Load 
            If cacheGradovi_Tip = 2 And ds.Tables.Count > 1 Then
                ' Deletions come first, then the load. For example, local IDs 1, 2 and 3 with
                ' table 1 holding 1 and 3 remove row 2.
                c = cacheGradovi.Rows.Count - 1
                While c >= 0 'Reverse For Jer brises sa liste
                    If Not ds.Tables(1).Rows.Contains(cacheGradovi.Rows(c).Item("GRAD_ID")) Then
                        cacheGradovi.Rows.RemoveAt(c)
                        RowsChanged = True
                    End If
                    c -= 1
                End While
            End If

            ' With no constructed cache (first load, or no disk file), the server table is copied
            ' in whole and keyed.
            If Not cacheGradovi_Constructed Then
                'IsNew
                cacheGradovi = Nothing : cacheGradovi = ds.Tables(0).Copy
                Constructor_Gradovi()
                RowsChanged = True
            ElseIf cacheGradovi_Tip = 1 Then
                'Full Load
                cacheGradovi.Rows.Clear()
                'Mergaj tabele, ukoliko nema nove kolone obrisi staru tabelu i procitaj je iz beka.
                Try
                    ' Full load: after the rows are cleared, the server rows are merged in and any
                    ' column the server no longer sends is dropped, so the local schema follows
                    ' table 0. If the merge fails, the cache is replaced by a fresh copy.
                    cacheGradovi.Merge(ds.Tables(0).Copy)
                    c = cacheGradovi.Columns.Count - 1
                    While c >= 0
                        If Not ds.Tables(0).Columns.Contains(cacheGradovi.Columns(c).ColumnName) Then
                            cacheGradovi.Columns.RemoveAt(c)
                        End If
                        c -= 1
                    End While
                Catch ex As Exception
                    ' The replacement gets its key and defaults again from Constructor_Gradovi.
                    cacheGradovi = Nothing : cacheGradovi = ds.Tables(0).Copy
                    Constructor_Gradovi()
                End Try
                RowsChanged = True
            Else 'cacheGradovi_Tip=2 --> DL-ja
                ' Delta: the changed rows are looked up by table name, and with the primary keys
                ' set, Merge updates matching GRAD_IDs and adds new ones. With no changed rows
                ' nothing is merged, but the date and the file stamp still advance below.
                If ds.Tables("tblGradovi").Rows.Count > 0 Then
                    Try
                        cacheGradovi.Merge(ds.Tables("tblGradovi").Copy)
                    Catch ex As Exception
                        ' A failed delta merge is retried as a full load. This call then returns
                        ' at once, so only the full load sets the date and writes the file.
                        QueueGradovi(1) : Return
                    End Try
                    c = cacheGradovi.Columns.Count - 1
                    While c >= 0
                        ' The column check compares against table 0 by index, after the merge took
                        ' the table by name.
                        If Not ds.Tables(0).Columns.Contains(cacheGradovi.Columns(c).ColumnName) Then
                            cacheGradovi.Columns.RemoveAt(c)
                        End If
                        c -= 1
                    End While
                    RowsChanged = True
                End If
            End If
            Try
                ' From here the cache date is the server modification time returned by this call,
                ' and it is the start of the next delta.
                cacheGradovi_Datum = Date_Modified
            Catch
                cacheGradovi_Datum = Now
            End Try

            ' When rows changed, the whole table is written. Otherwise only the date stored with
            ' the file is refreshed; CheckSumChanged is always True here, because err is empty
            ' only after a successful call.
            If RowsChanged Then
                ModZipUnzip.WriteCacheXML(cacheGradovi, "tblGradovi", Date_Modified)
            ElseIf CheckSumChanged Then
                ModZipUnzip.SamoOsvjeziDatumXMLFajlu("tblGradovi", Date_Modified)
            End If
            ' Frees the unzipped DataSet; the cache holds copies of its tables, not the tables
            ' themselves.
            ds.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Gives the cache a GRAD_ID primary key, which Rows.Find, Rows.Contains and keyed Merge need,
    ''' plus column defaults for rows created with NewRow. An error is shown in a message box, and
    ''' the cache is still marked constructed.
    ''' </summary>
    Private Shared Sub Constructor_Gradovi()
        Try
            cacheGradovi.PrimaryKey = {cacheGradovi.Columns("GRAD_ID")}

            cacheGradovi.Columns("KANTON_ID").DefaultValue = 0
            cacheGradovi.Columns("G_AKTIVNO").DefaultValue = 1
            ' DefaultValue is a fixed value, so every new row gets the time at which this ran, not
            ' its own creation time.
            cacheGradovi.Columns("G_DATUM_VRIJEME").DefaultValue = Now
        Catch ex As Exception
            MsgBox("Constructor Gradovi " & ex.Message)
        End Try
        ' Set outside the Try, so a failed setup still counts as constructed, and later loads
        ' merge into this table instead of replacing it.
        cacheGradovi_Constructed = True
    End Sub


    'KANTON
    Public Shared Sub QueueKantoni(ByVal Tip As Integer)
        ' Same flow as QueueGradovi, for cacheKantoni, the tblKantoni file and Refresh_Kantoni.
        ' Mode 0 reads the disk copy and then syncs by delta or full load, mode 1 reloads
        ' everything, and mode 2 syncs since cacheKantoni_Datum; offline, the disk copy is kept.
        Dim c As Integer = 0
        Dim dql As String = ""
        Dim RowsChanged As Boolean = False
        Dim CheckSumChanged As Boolean = False
        cacheKantoni_Tip = Tip
        If cacheKantoni_Tip = 0 Then
            cacheKantoni_Tip = 1
            cacheKantoni = ModZipUnzip.ReadCacheXML("tblKantoni")
            If Not cacheKantoni Is Nothing Then
                cacheKantoni_Tip = 2
                Constructor_Kantoni()
            Else
                cacheKantoni_Constructed = False
            End If
        End If
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheKantoni_Constructed = cacheKantoni IsNot Nothing
            Return
        End If
        Dim DatumZaProvjeru As DateTime = Nothing
        If cacheKantoni_Tip = 2 Then  'Ako nova tabela ili je datum istekao idi na full load.Sve ostale provjere se vrse u UnZipniTeSnimiMetodi
            DatumZaProvjeru = cacheKantoni_Datum
            ' The delta checksum is built over KANTON_ID with the "K" prefix.
            dql = ModPomocneFunkcije.Del_CheckSum_Create(cacheKantoni, "KANTON_ID", "K")
        End If
        Dim client As New CloudRefreshByte.CloudRefreshByteClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim err As String = ""
        Dim Date_Modified As DateTime : Dim ByteData As Byte() = Nothing
        Try
            ' Returns the zipped data, with Date_Modified and err filled by reference.
            ByteData = client.Refresh_Kantoni(ModConstants.gFirmaGUID, DatumZaProvjeru, cacheKantoni_Tip, dql, Date_Modified, err)
            client.Close()
            CheckSumChanged = True
        Catch ex As Exception
            err = ex.ToString
            client.Abort()
        End Try
        If err = "" Then
            Dim ds As DataSet = ModZipUnzip.UnZip_MS_HDD(New MemoryStream(ByteData))
            If ds.Tables.Count > 0 Then ds.Tables(0).PrimaryKey = {ds.Tables(0).Columns("KANTON_ID")}
            If ds.Tables.Count > 1 Then ds.Tables(1).PrimaryKey = {ds.Tables(1).Columns("KANTON_ID")}
            'Do TU Rekao da dodje prvo DEL tabela, Prvo brisanje sa liste pa Load 
            If cacheKantoni_Tip = 2 And ds.Tables.Count > 1 Then
                c = cacheKantoni.Rows.Count - 1
                While c >= 0 'Reverse For Jer brises sa liste
                    ' Rows whose KANTON_ID is absent from the server's key table are removed
                    ' before loading.
                    If Not ds.Tables(1).Rows.Contains(cacheKantoni.Rows(c).Item("KANTON_ID")) Then
                        cacheKantoni.Rows.RemoveAt(c)
                        RowsChanged = True
                    End If
                    c -= 1
                End While
            End If

            If Not cacheKantoni_Constructed Then
                'IsNew
                cacheKantoni = Nothing : cacheKantoni = ds.Tables(0).Copy
                Constructor_Kantoni()
                RowsChanged = True
            ElseIf cacheKantoni_Tip = 1 Then
                'Full Load
                cacheKantoni.Rows.Clear()
                'Mergaj tabele, ukoliko nema nove kolone obrisi staru tabelu i procitaj je iz beka.
                Try
                    ' Full load: merge, then drop columns absent from table 0; a merge failure
                    ' falls back to a fresh keyed copy.
                    cacheKantoni.Merge(ds.Tables(0).Copy)
                    c = cacheKantoni.Columns.Count - 1
                    While c >= 0
                        If Not ds.Tables(0).Columns.Contains(cacheKantoni.Columns(c).ColumnName) Then
                            cacheKantoni.Columns.RemoveAt(c)
                        End If
                        c -= 1
                    End While
                Catch ex As Exception
                    cacheKantoni = Nothing : cacheKantoni = ds.Tables(0).Copy
                    Constructor_Kantoni()
                End Try
                RowsChanged = True
            Else 'cacheKantoni_Tip=2 --> DL-ja
                ' Delta rows are found by the name tblKantoni; an empty delta merges nothing but
                ' still advances the date.
                If ds.Tables("tblKantoni").Rows.Count > 0 Then
                    Try
                        cacheKantoni.Merge(ds.Tables("tblKantoni").Copy)
                    Catch ex As Exception
                        ' A failed merge is retried as a full load, and this call stops.
                        QueueKantoni(1) : Return
                    End Try
                    c = cacheKantoni.Columns.Count - 1
                    While c >= 0
                        If Not ds.Tables(0).Columns.Contains(cacheKantoni.Columns(c).ColumnName) Then
                            cacheKantoni.Columns.RemoveAt(c)
                        End If
                        c -= 1
                    End While
                    RowsChanged = True
                End If
            End If
            Try
                cacheKantoni_Datum = Date_Modified
            Catch
                cacheKantoni_Datum = Now
            End Try

            ' The whole table is written when rows changed; otherwise only the file's date is
            ' refreshed.
            If RowsChanged Then
                ModZipUnzip.WriteCacheXML(cacheKantoni, "tblKantoni", Date_Modified)
            ElseIf CheckSumChanged Then
                ModZipUnzip.SamoOsvjeziDatumXMLFajlu("tblKantoni", Date_Modified)
            End If
            ds.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sets the KANTON_ID key that Find and Merge need and the defaults for new rows. It marks the
    ''' cache constructed even if this fails.
    ''' </summary>
    Private Shared Sub Constructor_Kantoni()
        Try
            cacheKantoni.PrimaryKey = {cacheKantoni.Columns("KANTON_ID")}

            cacheKantoni.Columns("DRZAVA_ID").DefaultValue = 0
            cacheKantoni.Columns("K_AKTIVNO").DefaultValue = 1
            ' A fixed default: the time this ran, shared by every new row.
            cacheKantoni.Columns("K_DATUM_VRIJEME").DefaultValue = Now
        Catch ex As Exception
            MsgBox("Constructor Kantoni " & ex.Message)
        End Try
        cacheKantoni_Constructed = True
    End Sub

    'DRZAVA
    Public Shared Sub QueueDrzave(ByVal Tip As Integer)
        ' Same flow as QueueGradovi, for cacheDrzave, tblDrzave and Refresh_Drzave. The Drzave
        ' save callbacks and BrisiDrzava queue it with modes 0, 1 and 2.
        Dim c As Integer = 0
        Dim dql As String = ""
        Dim RowsChanged As Boolean = False
        Dim CheckSumChanged As Boolean = False
        cacheDrzave_Tip = Tip
        If cacheDrzave_Tip = 0 Then
            cacheDrzave_Tip = 1
            cacheDrzave = ModZipUnzip.ReadCacheXML("tblDrzave")
            If Not cacheDrzave Is Nothing Then
                cacheDrzave_Tip = 2
                Constructor_Drzave()
            Else
                cacheDrzave_Constructed = False
            End If
        End If
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheDrzave_Constructed = cacheDrzave IsNot Nothing
            Return
        End If
        Dim DatumZaProvjeru As DateTime = Nothing
        If cacheDrzave_Tip = 2 Then  'Ako nova tabela ili je datum istekao idi na full load.Sve ostale provjere se vrse u UnZipniTeSnimiMetodi
            DatumZaProvjeru = cacheDrzave_Datum
            ' The delta checksum is built over DRZAVA_ID with the "DR" prefix.
            dql = ModPomocneFunkcije.Del_CheckSum_Create(cacheDrzave, "DRZAVA_ID", "DR")
        End If
        Dim client As New CloudRefreshByte.CloudRefreshByteClient
        client.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
        Dim err As String = ""
        Dim Date_Modified As DateTime : Dim ByteData As Byte() = Nothing
        Try
            ByteData = client.Refresh_Drzave(ModConstants.gFirmaGUID, DatumZaProvjeru, cacheDrzave_Tip, dql, Date_Modified, err)
            client.Close()
            CheckSumChanged = True
        Catch ex As Exception
            err = ex.ToString
            client.Abort()
        End Try
        If err = "" Then
            Dim ds As DataSet = ModZipUnzip.UnZip_MS_HDD(New MemoryStream(ByteData))
            If ds.Tables.Count > 0 Then ds.Tables(0).PrimaryKey = {ds.Tables(0).Columns("DRZAVA_ID")}
            If ds.Tables.Count > 1 Then ds.Tables(1).PrimaryKey = {ds.Tables(1).Columns("DRZAVA_ID")}
            'Do TU Rekao da dodje prvo DEL tabela, Prvo brisanje sa liste pa Load 
            If cacheDrzave_Tip = 2 And ds.Tables.Count > 1 Then
                c = cacheDrzave.Rows.Count - 1
                While c >= 0 'Reverse For Jer brises sa liste
                    ' For example, local DRZAVA_ID values 4 and 7 with a key table holding only 7
                    ' remove row 4.
                    If Not ds.Tables(1).Rows.Contains(cacheDrzave.Rows(c).Item("DRZAVA_ID")) Then
                        cacheDrzave.Rows.RemoveAt(c)
                        RowsChanged = True
                    End If
                    c -= 1
                End While
            End If

            If Not cacheDrzave_Constructed Then
                'IsNew
                cacheDrzave = Nothing : cacheDrzave = ds.Tables(0).Copy
                Constructor_Drzave()
                RowsChanged = True
            ElseIf cacheDrzave_Tip = 1 Then
                'Full Load
                cacheDrzave.Rows.Clear()
                'Mergaj tabele, ukoliko nema nove kolone obrisi staru tabelu i procitaj je iz beka.
                Try
                    ' Full load: the cleared table takes the server rows, then loses any column
                    ' table 0 no longer has; on failure a fresh keyed copy is used.
                    cacheDrzave.Merge(ds.Tables(0).Copy)
                    c = cacheDrzave.Columns.Count - 1
                    While c >= 0
                        If Not ds.Tables(0).Columns.Contains(cacheDrzave.Columns(c).ColumnName) Then
                            cacheDrzave.Columns.RemoveAt(c)
                        End If
                        c -= 1
                    End While
                Catch ex As Exception
                    cacheDrzave = Nothing : cacheDrzave = ds.Tables(0).Copy
                    Constructor_Drzave()
                End Try
                RowsChanged = True
            Else 'cacheDrzave_Tip=2 --> DL-ja
                If ds.Tables("tblDrzave").Rows.Count > 0 Then
                    Try
                        ' Merge matches rows by DRZAVA_ID through the keys set above; a failure
                        ' retries as a full load.
                        cacheDrzave.Merge(ds.Tables("tblDrzave").Copy)
                    Catch ex As Exception
                        QueueDrzave(1) : Return
                    End Try
                    c = cacheDrzave.Columns.Count - 1
                    While c >= 0
                        If Not ds.Tables(0).Columns.Contains(cacheDrzave.Columns(c).ColumnName) Then
                            cacheDrzave.Columns.RemoveAt(c)
                        End If
                        c -= 1
                    End While
                    RowsChanged = True
                End If
            End If
            Try
                cacheDrzave_Datum = Date_Modified
            Catch
                cacheDrzave_Datum = Now
            End Try

            If RowsChanged Then
                ' The whole table is written when rows changed; otherwise only the date stored
                ' with tblDrzave is refreshed.
                ModZipUnzip.WriteCacheXML(cacheDrzave, "tblDrzave", Date_Modified)
            ElseIf CheckSumChanged Then
                ModZipUnzip.SamoOsvjeziDatumXMLFajlu("tblDrzave", Date_Modified)
            End If
            ds.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sets the DRZAVA_ID key and the defaults for DR_AKTIVNO and DR_DATUM_VRIJEME;
    ''' DR_DATUM_VRIJEME gets the fixed time this ran.
    ''' </summary>
    Private Shared Sub Constructor_Drzave()
        Try
            cacheDrzave.PrimaryKey = {cacheDrzave.Columns("DRZAVA_ID")}

            cacheDrzave.Columns("DR_AKTIVNO").DefaultValue = 1
            cacheDrzave.Columns("DR_DATUM_VRIJEME").DefaultValue = Now
        Catch ex As Exception
            MsgBox("Constructor Drzave " & ex.Message)
        End Try
        ' Set even after an error, so later loads merge into this table.
        cacheDrzave_Constructed = True
    End Sub


#Region "Nova Forma kartice mjesta***"

    ''' <summary>
    ''' Looks up by primary key, so cacheKantoni must already be constructed; returns "" when
    ''' KantonID is not cached.
    ''' </summary>
    Friend Shared Function GetKantonNaziv(ByVal KantonID As Integer) As String
        Dim Kantonnaziv As String = ""
        Dim drow As DataRow = cacheKantoni.Rows.Find(KantonID)
        If drow IsNot Nothing Then
            Kantonnaziv = NullToPrazno(drow.Item("K_KANTON"))
        End If
        Return Kantonnaziv
    End Function

    ''' <summary>
    ''' Works in two steps: GradID to KANTON_ID through cacheGradovi, then the name through
    ''' cacheKantoni. If the city is not found, KantonID stays 0, and the name of Kanton 0 is
    ''' returned if such a row exists, otherwise "".
    ''' </summary>
    Friend Shared Function GetKantonNazivPrekoGradID(ByVal GradID As Integer) As String
        Dim KantonNaziv As String = ""
        Dim drow As DataRow
        Dim KantonID As Integer = 0
        drow = cacheGradovi.Rows.Find(GradID)
        If drow IsNot Nothing Then
            KantonID = Convert.ToInt32(NullToNula(drow.Item("KANTON_ID")))
        End If

        drow = cacheKantoni.Rows.Find(KantonID)
        If drow IsNot Nothing Then
            KantonNaziv = NullToPrazno(drow.Item("K_KANTON"))
        End If
        Return KantonNaziv
    End Function

    ''' <summary>
    ''' Returns DR_IME of the row found by primary key, or "" when DrzavaID is not cached.
    ''' </summary>
    Friend Shared Function GetDrzavaNaziv(DrzavaID As Integer) As String
        Dim Drzavaime As String = ""
        Dim drow As DataRow = cacheDrzave.Rows.Find(DrzavaID)
        If drow IsNot Nothing Then
            Drzavaime = NullToPrazno(drow.Item("DR_IME"))
        End If
        Return Drzavaime
    End Function

    ''' <summary>
    ''' Reads G_POSBROJ of the city found by key, or returns "" when GradID is not cached.
    ''' </summary>
    Friend Shared Function GetZIPOdGrada(ByVal GradID As Integer) As String
        Dim ZIPGrada As String = ""
        Dim drow As DataRow = cacheGradovi.Rows.Find(GradID)
        If drow IsNot Nothing Then
            ZIPGrada = NullToPrazno(drow.Item("G_POSBROJ"))
        End If
        Return ZIPGrada
    End Function

#End Region
#End Region


End Class
