' Keeps a shared DataTable of Konta rows keyed by K_KONTO and builds lookup tables and single-row
' views from it. QueueKonta fills or refreshes cacheKonta from the local XML cache file or from
' the CloudRefreshByte service, either whole or incrementally since cacheKonta_Datum.
' Constructor_Konta sets the key and the column defaults that the rest depends on. Snimi and Brisi
' send changes to the CloudSifrarnici service, and SnimiCallBack or Brisi queue a QueueKonta
' reload when the server answers with a message. Every write to cacheKonta here happens under
' cacheKonta_Lock, because replies and refreshes run on thread pool threads.
Imports LineWin.modPomocneFunkcije
Imports System.Linq
Imports System.Exception
Imports System.ServiceModel
Imports System.Threading
Imports LineWin.modMain
Imports LineWin.modZipUnzip
Imports LineWin.modConstants
Imports LineWin.modRefresh
Public Class classKonta
    Implements IDisposable
    ''' <summary>
    ''' cacheKonta_Tip holds the mode last given to QueueKonta, which QueueKonta rewrites: 0 reads
    ''' the file and then refreshes incrementally, 1 refreshes whole, 2 incrementally, 3 loads from
    ''' the file only, and 4 is skipped once a service refresh has run. cacheKonta_Nacin is 1 after
    ''' a file-only load and 2 once a service refresh has started. cacheKonta_Datum is the server
    ''' stamp used as the next incremental start.
    ''' </summary>
    Public Shared cacheKonta As New DataTable, cacheKonta_Constructed As Boolean = False, cacheKonta_Datum As Date, cacheKonta_ExpireInDays As Integer = 2, cacheKonta_Tip As Integer = 0, cacheKonta_IdleMinutes As Integer = 1, cacheKonta_Nacin As Int16 = 0
    ''' <summary>
    ''' Shared by every method that changes cacheKonta or writes its file, so a reply on a pool
    ''' thread cannot interleave with a refresh.
    ''' </summary>
    Private Shared ReadOnly cacheKonta_Lock As New Object

    Private myKonto As String
    Private myNazivKonta As String
    Private myNaziv2Konta As String
    Private myTipKonta As String
    Private myAktivno As Boolean

    Public Sub New()

    End Sub
    Public Sub New(ByVal sKonto As String)

        GetKonto(sKonto)

    End Sub
    Friend Shared Function Konta_PopulateGridLINQ() As DataTable
        Dim prod_table As New DataTable("Konta")
        Dim query = From Konta In cacheKonta Select P_SIFRA = Konta![K_KONTO], P_NAZIV = Konta![K_OPISKONTA], P_NAPOMENA = Konta![K_OPISKONTA2], P_PLUKASE = Konta![K_PLUKase]

        If query IsNot Nothing Then prod_table = modPomocneFunkcije.query_to_DataTable(query)

        Return prod_table
    End Function
    ''' <summary>
    ''' Rows.Find needs the primary key that Constructor_Konta sets, and without it the call throws.
    ''' If no row matches, the names and type become empty, but myKonto keeps its old value (Nothing
    ''' for a new instance) and myAktivno stays False.
    ''' </summary>
    Private Sub GetKonto(ByVal sKonto As String)
        Dim drowKonta As DataRow = cacheKonta.Rows.Find(sKonto)

        If drowKonta IsNot Nothing Then
            Me.myKonto = sKonto
            Me.myNazivKonta = NullToPrazno(drowKonta!K_OPISKONTA)
            Me.myNaziv2Konta = NullToPrazno(drowKonta!K_OPISKONTA2)
            Me.myTipKonta = NullToPrazno(drowKonta!K_TIPKONTA)
            Me.myAktivno = BitUBoolean(drowKonta!K_Aktivno)
        Else
            Me.myNazivKonta = ""
            Me.myNaziv2Konta = ""
            Me.myTipKonta = ""
        End If
    End Sub
    ''' <summary>
    ''' Builds the fixed list of account types. The first row (ID 0, a single space) gives a blank
    ''' choice, and IDs 151 to 155 take their text from LR with the same number.
    ''' </summary>
    Friend Shared Function GetTipoveKonta() As DataTable

        Dim itemDT As New DataTable("TipoviKonta")

        itemDT.Columns.Add("ID", System.Type.GetType("System.Int16"))
        itemDT.Columns.Add("Tip", System.Type.GetType("System.String"))

        Dim drow As DataRow

        drow = itemDT.NewRow()
        drow.Item("ID") = 0
        drow.Item("Tip") = " "
        itemDT.Rows.Add(drow)

        drow = itemDT.NewRow()
        drow.Item("ID") = 151
        drow.Item("Tip") = LR(151)
        itemDT.Rows.Add(drow)

        drow = itemDT.NewRow()
        drow.Item("ID") = 152
        drow.Item("Tip") = LR(152)
        itemDT.Rows.Add(drow)

        drow = itemDT.NewRow()
        drow.Item("ID") = 153
        drow.Item("Tip") = LR(153)
        itemDT.Rows.Add(drow)

        drow = itemDT.NewRow()
        drow.Item("ID") = 154
        drow.Item("Tip") = LR(154)
        itemDT.Rows.Add(drow)

        drow = itemDT.NewRow()
        drow.Item("ID") = 155
        drow.Item("Tip") = LR(155)
        itemDT.Rows.Add(drow)

        Return itemDT
    End Function

    ''' <summary>
    ''' Reads classSklad.cacheSklad, not cacheKonta. vrstaSkladista is placed into the RowFilter
    ''' unquoted, so it must already be a valid filter value; an empty string means no filter.
    ''' </summary>
    Friend Shared Function PopulateGeneric(Optional vrstaSkladista As String = "") As DataTable

        Dim drow As DataRow
        Dim itemDT As New DataTable
        Dim odataview As DataView

        itemDT.Columns.Add("VM")
        itemDT.Columns.Add("DM")

        Dim count = 0

        odataview = New DataView(classSklad.cacheSklad)
        If vrstaSkladista <> "" Then odataview.RowFilter = "SKL_VRSTA_SKLADISTA=" & vrstaSkladista
        For count = 0 To oDataView.Count - 1
            drow = itemDT.NewRow
            drow("VM") = oDataView.Item(count)("SKL_ID")
            ' For example, SKL_ID 3 and SKL_NAZIV "Main" give VM 3 and DM "3 - Main".
            drow("DM") = oDataView.Item(count)("SKL_ID") & " - " & oDataView.Item(count)("SKL_NAZIV")
            itemDT.Rows.Add(drow)
        Next
        Return itemDT
    End Function
    ''' <summary>
    ''' Only rows with K_Aktivno other than 0 are listed, optionally narrowed to one K_TIPKONTA. DM
    ''' and DM2 pair the key with the first or second description, for example "1200-Cash", and
    ''' NAZIV and NAZIV2 hold the descriptions alone.
    ''' </summary>
    Friend Shared Function PopulateLookupKonta(Optional tipKonta As String = "") As DataTable

        Dim drow As DataRow, itemDT As New DataTable
        Dim Filter As String = "K_Aktivno <> 0"
        itemDT.Columns.Add("VM")
        itemDT.Columns.Add("DM")
        itemDT.Columns.Add("DM2")
        itemDT.Columns.Add("NAZIV")
        itemDT.Columns.Add("NAZIV2")

        Dim odataview As New DataView(cacheKonta)

        ' tipKonta goes inside single quotes in the filter text, so a quote within the value would
        ' break the expression.
        If Not String.IsNullOrEmpty(tipKonta) Then Filter &= " AND K_TIPKONTA='" & tipKonta & "'"
        odataview.RowFilter = Filter

        Dim count = 0

        For count = 0 To odataview.Count - 1
            drow = itemDT.NewRow
            drow("VM") = odataview.Item(count)("K_KONTO")
            drow("DM") = odataview.Item(count)("K_KONTO") & "-" & NullToPrazno(odataview.Item(count)("K_OPISKONTA"))
            drow("DM2") = odataview.Item(count)("K_KONTO") & "-" & NullToPrazno(odataview.Item(count)("K_OPISKONTA2"))
            drow("NAZIV") = NullToPrazno(odataview.Item(count)("K_OPISKONTA"))
            drow("NAZIV2") = NullToPrazno(odataview.Item(count)("K_OPISKONTA2"))
            itemDT.Rows.Add(drow)

        Next count
        odataview.Dispose()
        Return itemDT
    End Function
    ''' <summary>
    ''' Same filter as PopulateLookupKonta, but the value member is K_PLUKASE, while the display
    ''' text still shows K_KONTO and the first description.
    ''' </summary>
    Friend Shared Function PopulateLookupKontaPLU(Optional TipKonta As String = "") As DataTable

        Dim drow As DataRow, itemDT As New DataTable("Konta")
        Dim Filter As String = "K_Aktivno <> 0"
        itemDT.Columns.Add("VM")
        itemDT.Columns.Add("DM")
        Dim odataview As New DataView(cacheKonta)

        If Not String.IsNullOrEmpty(TipKonta) Then Filter &= " AND K_TIPKONTA='" & TipKonta & "'"
        odataview.RowFilter = Filter

        Dim count = 0

        For count = 0 To odataview.Count - 1
            drow = itemDT.NewRow
            drow("VM") = odataview.Item(count)("K_PLUKASE")
            drow("DM") = odataview.Item(count)("K_KONTO") & "-" & NullToPrazno(odataview.Item(count)("K_OPISKONTA"))
            itemDT.Rows.Add(drow)
        Next count
        odataview.Dispose()
        Return itemDT
    End Function
    ''' <summary>
    ''' The result only tells whether the request could be sent and the cache updated; the server's
    ''' verdict comes later in SnimiCallBack. For a new row, drow must not yet belong to any table,
    ''' because Rows.Add rejects such a row.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean

        Dim feedback As Boolean = True
        Dim proxyCloudSif As New CloudSifrarnici.CloudSifrarniciClient
        proxyCloudSif.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyCloudSif.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyCloudSif.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim RequestCallBack As New AsyncCallback(AddressOf SnimiCallBack)

        Try
            ' The call is asynchronous. The cache is updated at once, without waiting for the
            ' server's answer. A refusal or exception in SnimiCallBack queues a reload that
            ' replaces this local change. The cache is changed under the lock that the reply and
            ' the refresh take on their pool threads.
            SyncLock cacheKonta_Lock
                ' The proxy travels as AsyncState so that SnimiCallBack can finish the call on it
                ' and then close it.
                proxyCloudSif.BeginSnimi_Konta(gFirmaGUID, isNew, Drow_DS(drow, False), RequestCallBack, proxyCloudSif)
                If isNew Then
                    cacheKonta.Rows.Add(drow)
                Else
                    ' AcceptChanges runs only after BeginSnimi_Konta succeeded. If the send
                    ' throws, the edit is still pending and RejectChanges below restores the old
                    ' values.
                    drow.AcceptChanges()
                End If
            End SyncLock
        Catch ex As Exception
            feedback = False
            SyncLock cacheKonta_Lock
                If isNew = False Then drow.RejectChanges()
            End SyncLock
            proxyCloudSif.Abort()
            GlobalServiceMessage("classKonta-Snimi", ex.ToString)
        End Try
        Return feedback
    End Function

    ''' <summary>
    ''' Runs on a pool thread when the save reply arrives. An empty reply means success, and the
    ''' cache file is rewritten from the already-updated cache.
    ''' </summary>
    Private Shared Sub SnimiCallBack(resault As IAsyncResult)
        Dim proxyCloudSif As New CloudSifrarnici.CloudSifrarniciClient
        proxyCloudSif = CType(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Try
            Dim Poruka As String
            Poruka = proxyCloudSif.EndSnimi_Konta(resault)
            If Not String.IsNullOrWhiteSpace(Poruka) Then
                ' A numeric reply is treated as a message number for LR; any other text is shown
                ' as it is.
                If IsNumeric(Poruka) Then
                    ErrorMessage(LR(Poruka))
                Else
                    ErrorMessage(Poruka)
                End If
                ' A refusal triggers a whole refresh (mode 1) that discards the local change Snimi
                ' already made.
                ThreadPool.QueueUserWorkItem(AddressOf QueueKonta, 1)
            Else
                'Write to cash file
                SyncLock cacheKonta_Lock
                    WriteCacheXML_Async(cacheKonta, "tblKonta", Now)
                End SyncLock
            End If
        Catch ex As Exception
            ' On a failed reply, mode 0 reloads from the file and then refreshes incrementally.
            ThreadPool.QueueUserWorkItem(AddressOf QueueKonta, 0)
            GlobalServiceMessage("classKonta-SnimiCallback", ex.ToString)
        End Try
        ' A faulted channel cannot be closed without throwing, so it is aborted instead.
        If proxyCloudSif.State = CommunicationState.Faulted Then
            proxyCloudSif.Abort()
        Else
            proxyCloudSif.Close()
        End If
    End Sub
    ''' <summary>
    ''' Deletes synchronously and changes the cache only when the server returns an empty message.
    ''' Any non-empty message returns False.
    ''' </summary>
    Friend Shared Function Brisi(ByVal Konto As String) As Boolean

        Dim feedback As Boolean = True
        Dim proxyCloudSif As New CloudSifrarnici.CloudSifrarniciClient
        proxyCloudSif.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyCloudSif.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyCloudSif.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim Poruka As String
            Poruka = proxyCloudSif.Brisi_Konta(gFirmaGUID, Konto)
            proxyCloudSif.Close()
            If Not String.IsNullOrWhiteSpace(Poruka) Then
                feedback = False
                If Poruka.StartsWith("ERROR:") Then
                    ErrorMessage(Poruka)
                Else
                    ' A refusal lists message numbers separated by "|". For example, "2229|433"
                    ' gives two lines, and the 2229 line adds details from
                    ' ProvjeraBrisanjaDetaljiZaRobno. A part that is not numeric makes CInt throw,
                    ' which ends in the Catch.
                    Dim Arr() As String = Poruka.Split("|")
                    Dim i As Integer = 0
                    Dim sb As New System.Text.StringBuilder
                    For i = 0 To Arr.GetLength(0) - 1
                        If Arr(i).ToString = "2229" Then
                            'Proveri detalje za Robno kojim je dostignuta granica.
                            sb.AppendLine(" - " & LR(CInt(Arr(i).ToString)) & " (" & ProvjeraBrisanjaDetaljiZaRobno("KONTO", Konto) & ")")
                        Else
                            sb.AppendLine(" - " & LR(CInt(Arr(i).ToString)))
                        End If
                    Next
                    WarningMessage(LR(432) & vbNewLine & sb.ToString & vbNewLine & LR(433))
                End If
                ' After a refusal, an incremental refresh (mode 2) brings the cache back in line
                ' with the server.
                ThreadPool.QueueUserWorkItem(AddressOf QueueKonta, 2)
            Else
                SyncLock cacheKonta_Lock
                    Dim drow As DataRow = cacheKonta.Rows.Find(Konto)
                    If drow IsNot Nothing Then
                        cacheKonta.Rows.Remove(drow)
                        ' Rows.Remove already takes the row out entirely; AcceptChanges also
                        ' commits any other pending edits, so the file written next holds no
                        ' pending states.
                        cacheKonta.AcceptChanges()
                        ' The cache file is rewritten, even when the last account is removed.
                        'Write to cash file
                        WriteCacheXML_Async(cacheKonta, "tblKonta", Now)
                    End If
                End SyncLock
            End If
        Catch ex As Exception
            feedback = False
            proxyCloudSif.Abort()
            GlobalServiceMessage("classKonta-Brisi", ex.ToString)
        End Try
        Return feedback
    End Function

    ''' <summary>
    ''' The instance properties are plain fields filled once by GetKonto; setting them changes
    ''' neither cacheKonta nor the server.
    ''' </summary>
    Public Property Konto() As String
        Get
            Return Me.myKonto
        End Get
        Set(ByVal Value As String)
            Me.myKonto = Value
        End Set
    End Property
    Public Property NazivKonta() As String
        Get
            Return Me.myNazivKonta
        End Get
        Set(ByVal Value As String)
            Me.myNazivKonta = Value
        End Set
    End Property
    Public Property Naziv2Konta() As String
        Get
            Return Me.myNaziv2Konta
        End Get
        Set(ByVal Value As String)
            Me.myNaziv2Konta = Value
        End Set
    End Property
    Public Property TipKonta() As String
        Get
            Return Me.myTipKonta
        End Get
        Set(ByVal Value As String)
            Me.myTipKonta = Value
        End Set
    End Property
    Public Property Aktivno() As Boolean
        Get
            Return Me.myAktivno
        End Get
        Set(ByVal Value As Boolean)
            Me.myAktivno = Value
        End Set
    End Property
    Private disposedValue As Boolean = False        ' To detect redundant calls
    'to dispose of the objects when finished with it rather than waiting for the Garbage Collector
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)

        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Runs on pool threads and from Brisi and SnimiCallBack. It can also call itself during an
    ''' incremental merge, which works because SyncLock is reentrant on the same thread. Leaving
    ''' through Exit Sub releases the lock.
    ''' </summary>
    Public Shared Sub QueueKonta(ByVal Tip As Integer)
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        ' One refresh at a time, and none while Snimi, SnimiCallBack or Brisi change the cache.
        SyncLock cacheKonta_Lock
        cacheKonta_Tip = Tip

        ' Mode 3 uses the file alone when it exists and never contacts the service. Without the
        ' file it falls through as a whole refresh into an unconstructed cache.
        If cacheKonta_Tip = 3 Then
            cacheKonta = ReadCacheXML("tblKonta")
            If cacheKonta IsNot Nothing Then
                ' If cache file exist, use it to populate the grid
                Constructor_Konta()
                cacheKonta_Constructed = True
                cacheKonta_Nacin = 1
                Exit Sub
            Else
                cacheKonta_Tip = 1
                cacheKonta_Nacin = 0
                cacheKonta_Constructed = False
            End If
        End If

        ' Or evaluates both sides. When the file loads, the refresh becomes incremental from the
        ' current cacheKonta_Datum. Without the file, Constructed is cleared so that the reply
        ' replaces the table.
        If cacheKonta_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then 'ako dodje do greske ili ako su u ovlini, probaj vuci gorop klasikom, a ne incremental
            cacheKonta_Tip = 1
            cacheKonta = ReadCacheXML("tblKonta")
            If cacheKonta IsNot Nothing Then
                ' If cache file exist, use it to populate the grid
                cacheKonta_Tip = 2
                Constructor_Konta()
            Else
                cacheKonta_Constructed = False
            End If
        End If

        ' Offline, nothing is fetched and the cache holds whatever the file gave. It counts as
        ' constructed only if the file gave a table, so that a later refresh loads it whole.
        If gOnlineOffLine = OnlineOffLine.OffLine Then 'OFF line rad, nista ne vucemo
            cacheKonta_Constructed = cacheKonta IsNot Nothing
            Exit Sub
        End If

        ' Mode 4 does nothing after any service refresh has started. Otherwise it makes sure the
        ' file table has its key and then runs a whole refresh.
        If cacheKonta_Tip = 4 AndAlso cacheKonta_Nacin = 2 Then
            Exit Sub
        ElseIf cacheKonta_Tip = 4 Then
            If Not cacheKonta_Constructed AndAlso cacheKonta IsNot Nothing Then Constructor_Konta()
            cacheKonta_Tip = 1
        End If

        cacheKonta_Nacin = 2

        ' A whole refresh sends Nothing, which for a Date is its minimum value, as the start date.
        Dim dfDateTime As Date = Nothing
        If cacheKonta_Tip = 2 Then
            dfDateTime = cacheKonta_Datum
            Del_CheckSum_Create(cacheKonta, "K_KONTO", "K")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' The service returns zipped bytes and fills dfDateTimeTemp and Greska. An exception's
            ' text also lands in Greska, and then the whole update below is skipped, leaving the
            ' cache and its date untouched.
            byteResult = proxyRefreshByte.Refresh_Konta(gFirmaGUID, dfDateTime, cacheKonta_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            proxyRefreshByte.Abort()
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the changed rows. Table 1, when sent, holds the keys that still exist;
            ' both get K_KONTO keys so that Contains and Merge can match rows.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("K_KONTO")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("K_KONTO")}

            'Obrisi slogove ciji se chacksum ne poklapa u slucaju sinhronizacije
            If cacheKonta_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheKonta.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheKonta.Rows(i)("K_KONTO")) Then
                        cacheKonta.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' K_TIPKONTANAZIV is derived from LR of K_TIPKONTA for rows with a non-blank type;
            ' other rows keep what the server sent.
            For i = 0 To dsSet.Tables(0).Rows.Count - 1
                If Not String.IsNullOrWhiteSpace(NullToPrazno(dsSet.Tables(0).Rows(i)("K_TIPKONTA"))) Then
                    dsSet.Tables(0).Rows(i)("K_TIPKONTANAZIV") = LR(dsSet.Tables(0).Rows(i)("K_TIPKONTA"))
                End If
            Next

            If cacheKonta_Constructed = False Then
                cacheKonta = Nothing
                ' Copy yields a table outside dsSet, which is disposed further down.
                cacheKonta = dsSet.Tables(0).Copy
                Constructor_Konta()
                refetch = True
            Else

                ' A whole refresh empties the rows and merges the new ones, so the existing table
                ' object and its settings stay. Columns the server no longer sends are dropped,
                ' and if Merge fails the table is rebuilt from the reply.
                If cacheKonta_Tip = 1 Then
                    ' Kod Classic Refresha, ispraznicemo
                    cacheKonta.Rows.Clear()
                    ' Pokusaj merge-a ako ne uspije onda rebuild
                    Try
                        cacheKonta.Merge(dsSet.Tables(0).Copy)
                        ' Obrisi kolone koje su obrisane i na serveru.
                        For i = cacheKonta.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheKonta.Columns(i).ColumnName) Then
                                cacheKonta.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheKonta = Nothing
                        cacheKonta = dsSet.Tables(0).Copy
                        Constructor_Konta()
                    End Try
                    refetch = True
                Else
                    ' An empty incremental reply leaves the cache as it is, and refetch stays
                    ' False unless rows were removed above. A failed merge falls back to a whole
                    ' refresh.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheKonta.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueKonta(1)
                            Exit Sub
                        End Try

                        ' Obrisi kolone koje su obrisane i na serveru.
                        For i = cacheKonta.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheKonta.Columns(i).ColumnName) Then
                                cacheKonta.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                cacheKonta_Datum = dfDateTimeTemp
            Catch
                cacheKonta_Datum = Now
            End Try

            ' The file is written synchronously, and only when the cache changed, stamped with the
            ' server date.
            If refetch = True Then
                WriteCacheXML(cacheKonta, "tblKonta", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            'Osvjezavanje modula
            ' Shown from another pool thread: its Invoke waits for the UI thread, which may itself
            ' be waiting for the lock held here.
            If fmain IsNot Nothing Then ThreadPool.QueueUserWorkItem(Sub(o) fmain.PrikazProgresaOsvjezavanja("Konta"))
        End If
        End SyncLock

    End Sub
    ''' <summary>
    ''' The key lets Rows.Find, Contains and Merge match on K_KONTO. DefaultValue takes Now once, so
    ''' rows added later get the time of this call, not their own. Constructed becomes True even
    ''' when setting the key failed.
    ''' </summary>
    Private Shared Sub Constructor_Konta()

        Try
            cacheKonta.PrimaryKey = New DataColumn() {cacheKonta.Columns("K_KONTO")}
            cacheKonta.Columns("K_datum_vrijeme").DefaultValue = Now
            cacheKonta.Columns("K_Aktivno").DefaultValue = 1
        Catch ex As Exception
            MsgBox("Constructor Konta " & ex.Message)
        End Try
        cacheKonta_Constructed = True

    End Sub

End Class
