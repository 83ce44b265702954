''' <summary>
''' Keeps a shared, in-memory DataTable of ObrJed rows keyed by OJ_ID, backed by a local XML file
''' and kept in step with the CloudRefreshByte service, and sends deletes and saves of those rows to
''' the CloudSifrarnici services. QueueObrJed fills or refreshes the cache and must run before the
''' lookup and query methods, because Constructor_ObrJed sets the OJ_ID primary key that their
''' Rows.Find calls need. Brisi deletes synchronously and trims the cache. SnimiAsync saves in the
''' background, and its completion handler reports to the owning ObrJedForm before it patches the
''' cache. After each change the cache file is rewritten and stamped with cacheObrJed_Datum, the
''' server time of the last sync.
''' </summary>
Public Class classObrJed

    ''' <summary>
    ''' Server timestamp returned by the last refresh; an incremental refresh (Tip 2) asks only for
    ''' changes after it, and cache-file writes are stamped with it.
    ''' </summary>
    Public Shared cacheObrJed_Datum As Date

    Public Shared cacheObrJed As New DataTable
    ''' <summary>
    ''' True once the table has its primary key and column defaults; while False, the next
    ''' successful refresh replaces the table outright instead of merging into it.
    ''' </summary>
    Public Shared cacheObrJed_Constructed As Boolean = False
    Public Shared cacheObrJed_ExpireInDays As Integer = 2
    ''' <summary>
    ''' Refresh mode: 0 loads the XML file first, 1 reloads everything from the server, 2 fetches
    ''' only changes since cacheObrJed_Datum.
    ''' </summary>
    Public Shared cacheObrJed_Tip As Integer = 0
    Public Shared cacheObrJed_IdleMinutes As Integer = 1

    ''' <summary>
    ''' Callback into the form, invoked on its UI thread when an async save completes.
    ''' </summary>
    Private _callClient As CallClientSync
    Private _clientApp As Windows.Forms.Form

    ''' <summary>
    ''' WithEvents, so the completion handler below attaches to whichever client SnimiAsync last
    ''' created.
    ''' </summary>
    Private WithEvents wSVCSnimi As CloudSifrarnici3.CloudSifrarnici3Client


    Public Sub New()

    End Sub
    ''' <summary>
    ''' Instances that call SnimiAsync need this overload, because the completion handler invokes
    ''' SnimiEnd through _clientApp; the casts throw InvalidCastException if the form is not an
    ''' ObrJedForm.
    ''' </summary>
    Public Sub New(ByVal ClientApp As DevExpress.XtraEditors.XtraForm)
        _clientApp = CType(ClientApp, ObrJedForm)
        _callClient = CType(AddressOf CType(ClientApp, ObrJedForm).SnimiEnd, CallClientSync)
    End Sub
    Private Delegate Sub CallClientSync(ByVal sifra As String, ByVal newPLU As Integer, ByVal Message As String)

    ''' <summary>
    ''' Returns True only when the server replies with an empty string; any non-empty reply or any
    ''' exception yields False.
    ''' </summary>
    Friend Shared Function Brisi(ByVal ObrJedID As String) As Boolean

        Dim ResultOK As Boolean = True

        Dim wSVCSnimiSync As New CloudSifrarnici.CloudSifrarniciClient

        wSVCSnimiSync.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVCSnimiSync.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVCSnimiSync.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try

            Dim sResults As String = wSVCSnimiSync.Brisi_ObrJed(gFirmaGUID, ObrJedID)
            wSVCSnimiSync.Close()

            If Not String.IsNullOrWhiteSpace(sResults) Then

                ResultOK = False
                If sResults.StartsWith("ERROR:") Then
                    ErrorMessage(sResults)
                Else

                    ' A non-error reply is a pipe-separated list of numeric codes, each turned
                    ' into a bullet line by LR; "2229|118" gives two lines, the first followed by
                    ' the detail text from ProvjeraBrisanjaDetaljiZaRobno. A non-numeric code
                    ' makes CInt throw, which lands in the Catch.
                    Dim arrResult() As String = sResults.Split("|"c)
                    Dim idx As Integer = 0

                    Dim sb As New Text.StringBuilder

                    For idx = 0 To arrResult.GetLength(0) - 1
                        If arrResult(idx).ToString = "2229" Then
                            sb.AppendLine(" - " & LR(CInt(arrResult(idx).ToString), -1) & " (" & ProvjeraBrisanjaDetaljiZaRobno("OBRJED", ObrJedID) & ")")
                        Else
                            sb.AppendLine(" - " & LR(CInt(arrResult(idx).ToString), -1))
                        End If
                    Next

                    WarningMessage(LR(432, -1) & vbCrLf & sb.ToString & vbCrLf & LR(433, -1))

                End If

                ' After a refused delete, an incremental refresh (Tip 2) resyncs the cache.
                QueueObrJed(2)

            Else
                ' On success the row is dropped locally rather than re-fetched; a row already
                ' missing from the cache is ignored, so the delete still counts as done.
                Dim drBrisano As DataRow = cacheObrJed.Rows.Find(ObrJedID)
                If drBrisano IsNot Nothing Then
                    cacheObrJed.Rows.Remove(drBrisano)
                End If
                cacheObrJed.AcceptChanges()
                ' The file is rewritten even when the last unit is removed, stamped with the last
                ' sync's server time.
                WriteCacheXML_Async(cacheObrJed, "tblObrJed", cacheObrJed_Datum)
            End If

        Catch ex As Exception
            ResultOK = False
            wSVCSnimiSync.Abort()
            GlobalServiceMessage("classObrJed-Brisi", ex.ToString)
        End Try

        Return ResultOK

    End Function
    ''' <summary>
    ''' Starts a non-blocking save whose result arrives in the Snimi_ObrJedCompleted handler. A new
    ''' client is made on each call and also passed as user state, so the handler closes the exact
    ''' client that sent the request even if a later save has replaced wSVCSnimi.
    ''' </summary>
    Public Sub SnimiAsync(ByVal isNew As Boolean, ByVal dRow As DataRow)

        wSVCSnimi = New CloudSifrarnici3.CloudSifrarnici3Client

        wSVCSnimi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVCSnimi.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVCSnimi.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici3"))

        Dim returnRez As String = String.Empty

        Try
            wSVCSnimi.Snimi_ObrJedAsync(
                gFirmaGUID,
                isNew,
                Drow_DS(dRow, False),
                wSVCSnimi)
        Catch ex As Exception
            ex.ToString()
            wSVCSnimi.Abort()
            GlobalServiceMessage(
                Me.GetType().Name & "-" & Reflection.MethodBase.GetCurrentMethod().Name,
                ex.ToString
            )
        End Try

    End Sub
    ''' <summary>
    ''' Reports the outcome to the form first; only when no message came back does it patch the
    ''' cached PLU and rewrite the cache file.
    ''' </summary>
    Private Sub wSVCSnimi_Snimi_ObrJedCompleted(sender As Object, e As CloudSifrarnici3.Snimi_ObrJedCompletedEventArgs) Handles wSVCSnimi.Snimi_ObrJedCompleted
        Dim wSVCSnimiSync As CloudSifrarnici3.CloudSifrarnici3Client = CType(e.UserState, CloudSifrarnici3.CloudSifrarnici3Client)

        Dim WSStatus As ServiceModel.CommunicationState = wSVCSnimiSync.State
        Dim Message As String = ""
        If WSStatus = ServiceModel.CommunicationState.Faulted Then
            Message = "Greška u komunikaciji!"
        End If

        Dim newPLU As Integer
        Dim SnimiOBRID As String

        ' On a transport error SnimiOBRID stays Nothing and newPLU stays 0, so the form gets the
        ' error text with no id.
        If e.Error IsNot Nothing Then
            Message = e.Error.ToString
        Else
            Message = e.sMessage
            newPLU = e.noviPLU
            SnimiOBRID = e.Result
        End If

        ' Control.Invoke blocks until SnimiEnd has run on the UI thread, so the form handles the
        ' result before the cached PLU is updated below.
        _clientApp.Invoke(_callClient, New Object() {SnimiOBRID, newPLU, Message})
        Threading.Thread.Sleep(1)

        If String.IsNullOrEmpty(Message) Then
            ' A value of -1 leaves the cached OJ_PLUKASE untouched; any other value is written
            ' into the row and committed with AcceptChanges.
            If newPLU <> -1 Then
                Dim dr As DataRow = cacheObrJed.Rows.Find(SnimiOBRID)
                If dr IsNot Nothing Then
                    dr("OJ_PLUKASE") = newPLU
                    dr.AcceptChanges()
                End If
            End If

            WriteCacheXML_Async(cacheObrJed, "tblObrJed", cacheObrJed_Datum)

        End If

        Try
            ' Close can throw on a faulted channel, so failure is logged and the client aborted
            ' instead.
            wSVCSnimiSync.Close()
        Catch ex As Exception
            GlobalServiceMessage(
                Me.GetType().Name & "-" & Reflection.MethodBase.GetCurrentMethod().Name,
                ex.ToString
            )
            wSVCSnimiSync.Abort()
        End Try

    End Sub
    ''' <summary>
    ''' Works on a copy, so renaming OJ_ID to VM leaves the cache intact; unit "05" named "Alfa"
    ''' shows as "05 - Alfa". With bSaSve a "%" row labelled with text 997 goes first. An empty or
    ''' Nothing cache gives an empty table with only DM and VM.
    ''' </summary>
    Friend Shared Function PopulateLookupObrJed(Optional ByVal bSaSve As Boolean = False) As DataTable

        Dim dt As New DataTable

        If cacheObrJed IsNot Nothing Then
            If cacheObrJed.Rows.Count > 0 Then

                dt = cacheObrJed.Copy
                dt.Columns.Add("DM")
                Dim idx As Integer = 0
                dt.Columns("OJ_ID").ColumnName = "VM"
                For idx = 0 To dt.Rows.Count - 1
                    dt.Rows(idx)("DM") = dt.Rows(idx)("VM") & " - " & dt.Rows(idx)("OJ_NAZIV")
                Next

                If bSaSve = True Then
                    Dim dr As DataRow = dt.NewRow()
                    dr("VM") = "%"
                    dr("DM") = "<" & LR(997, -1) & ">"
                    dt.Rows.InsertAt(dr, 0)
                End If

            Else
                dt.Columns.Add("DM")
                dt.Columns.Add("VM")
            End If
        Else
            dt.Columns.Add("DM")
            dt.Columns.Add("VM")
        End If

        Return dt

    End Function

    ''' <summary>
    ''' Same shape as PopulateLookupObrJed, but the value column is OJ_PLUKASE while the display
    ''' still shows OJ_ID and the name.
    ''' </summary>
    Friend Shared Function PopulateLookupObrJedPLU(ByVal bSaSve As Boolean) As DataTable

        Dim dt As New DataTable

        If cacheObrJed IsNot Nothing Then
            If cacheObrJed.Rows.Count > 0 Then

                dt = cacheObrJed.Copy
                dt.Columns.Add("DM")
                Dim idx As Integer = 0
                dt.Columns("OJ_PLUKASE").ColumnName = "VM"
                For idx = 0 To dt.Rows.Count - 1
                    dt.Rows(idx)("DM") = dt.Rows(idx)("OJ_ID") & " - " & dt.Rows(idx)("OJ_NAZIV")
                Next

                If bSaSve = True Then
                    Dim dr As DataRow = dt.NewRow()
                    dr("VM") = "%"
                    dr("DM") = "<" & LR(997, -1) & ">"
                    dt.Rows.InsertAt(dr, 0)
                End If

            Else
                dt.Columns.Add("DM")
                dt.Columns.Add("VM")
            End If
        Else
            dt.Columns.Add("DM")
            dt.Columns.Add("VM")
        End If

        Return dt

    End Function
    ''' <summary>
    ''' Projects the four grid columns, passing OJ_RACUN through NullToPrazno; an empty cache yields
    ''' a table named ObrJed with no columns, unlike the lookups.
    ''' </summary>
    Friend Shared Function PopulateObrJedGrid_LINQ() As DataTable
        Dim dt As New DataTable("ObrJed")

        If cacheObrJed IsNot Nothing Then
            If cacheObrJed.Rows.Count > 0 Then
                Dim query = From obr In cacheObrJed.AsEnumerable
                            Select OJ_ID = obr("OJ_ID"),
                            OJ_NAZIV = obr("OJ_NAZIV"),
                            OJ_PLUKASE = obr("OJ_PLUKASE"),
                            OJ_RACUN = NullToPrazno(obr("OJ_RACUN"))

                If query IsNot Nothing Then
                    dt = query_to_DataTable(query)
                End If

            End If
        End If

        Return dt

    End Function

    ''' <summary>
    ''' An unknown id returns a detached placeholder row with OJ_ID "-1" and blank fields that is
    ''' never added to the cache; Nothing comes back only when the cache itself is Nothing.
    ''' </summary>
    Friend Shared Function GetObrJed(ByVal sObrJedID As String) As DataRow

        Dim dr As DataRow = Nothing

        If cacheObrJed IsNot Nothing Then
            dr = cacheObrJed.Rows.Find(sObrJedID)
            If dr Is Nothing Then
                dr = cacheObrJed.NewRow()
                dr("OJ_ID") = "-1"
                dr("OJ_NAZIV") = String.Empty
                dr("OJ_GRADID") = 0
                dr("OJ_JIB") = String.Empty
                dr("OJ_ADRESA") = String.Empty
            End If
        End If

        Return dr

    End Function
    ''' <summary>
    ''' Returns an empty string for an unknown id.
    ''' </summary>
    Friend Shared Function GetObrJedNaziv(ByVal sObrJedID As String) As String

        Dim result As String = ""
        Dim dr As DataRow = cacheObrJed.Rows.Find(sObrJedID)
        If dr IsNot Nothing Then
            result = NullToPrazno(dr("OJ_NAZIV"))
        End If

        Return result

    End Function
    ''' <summary>
    ''' Picks the active unit with the lowest OJ_ID in the column's sort order and returns its name
    ''' through OpisObrJed; with no active unit it returns an empty string and leaves OpisObrJed
    ''' unchanged.
    ''' </summary>
    Friend Shared Function GetObrJedPrvuNasilno(ByRef OpisObrJed As String) As String

        Dim result As String = String.Empty
        Dim dv As New DataView(cacheObrJed)
        dv.Sort = "OJ_ID"
        dv.RowFilter = "OJ_Aktivno <> 0"
        If dv.Count > 0 Then
            result = dv(0)("OJ_ID")
            OpisObrJed = NullToPrazno(dv(0)("OJ_NAZIV"))
        End If

        Return result

    End Function
    ''' <summary>
    ''' Tip 0 first reads the XML file and, if one is found, goes on as an incremental refresh from
    ''' its date; without a file it does a full load. Offline, it stops after the file step and
    ''' marks the cache constructed. A service failure leaves the cache as it was.
    ''' </summary>
    Public Shared Sub QueueObrJed(ByVal Tip As Integer)

        Dim idx As Integer = 0
        Dim DataHasChanged As Boolean = False
        Dim FirstInSession As Boolean = False
        cacheObrJed_Tip = Tip

        If cacheObrJed_Tip = 0 Then
            cacheObrJed_Tip = 1
            cacheObrJed = ReadCacheXML("tblObrJed")
            If cacheObrJed IsNot Nothing Then
                Constructor_ObrJed()
                cacheObrJed_Tip = 2
            Else
                cacheObrJed_Constructed = False
            End If
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheObrJed_Constructed = True
            Return
        End If

        ' MinValue requests a full load; incremental mode sends the last sync time.
        Dim UseDate As DateTime = DateTime.MinValue
        If cacheObrJed_Tip = 2 Then
            UseDate = cacheObrJed_Datum
        End If

        Dim ws As New CloudRefreshByte.CloudRefreshByteClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim sMessage As String = ""
        Dim ZadnjaPromjena As DateTime
        Dim cloudData() As Byte = Nothing

        Try
            ' ZadnjaPromjena and sMessage come back as ByRef outputs; a non-empty sMessage skips
            ' every cache change below.
            cloudData = ws.Refresh_ObrJed(gFirmaGUID, UseDate, cacheObrJed_Tip, ZadnjaPromjena, sMessage)
            ws.Close()
            FirstInSession = True

        Catch ex As Exception
            ws.Abort()
            sMessage = " ws.Refresh - " & ex.Message
        End Try

        If sMessage = "" Then

            ' Table 0 holds the rows to apply; table 1, when present, serves as the set of ids to
            ' keep.
            Dim dsInput As DataSet = UnZip_MS_HDD(New IO.MemoryStream(cloudData))
            If dsInput.Tables.Count > 0 Then
                dsInput.Tables(0).PrimaryKey = {dsInput.Tables(0).Columns("OJ_ID")}
            End If
            If dsInput.Tables.Count > 1 Then
                dsInput.Tables(1).PrimaryKey = {dsInput.Tables(1).Columns("OJ_ID")}
            End If

            If cacheObrJed_Tip = 2 And dsInput.Tables.Count > 1 Then
                idx = cacheObrJed.Rows.Count - 1
                ' Walks backwards so that RemoveAt does not shift rows not yet checked; each
                ' cached id absent from table 1 is removed.
                Do While (idx >= 0)
                    If Not dsInput.Tables(1).Rows.Contains(cacheObrJed.Rows(idx)("OJ_ID")) Then
                        cacheObrJed.Rows.RemoveAt(idx)
                        DataHasChanged = True
                    End If
                    idx -= 1
                Loop
            End If

            ' An unconstructed cache, with no file or a failed setup, is replaced outright by the
            ' server table.
            If Not cacheObrJed_Constructed Then
                cacheObrJed = Nothing
                cacheObrJed = dsInput.Tables(0).Copy
                Constructor_ObrJed()
                DataHasChanged = True

            ElseIf cacheObrJed_Tip = 1 Then

                ' On a full refresh the rows are cleared and merged back into the same table, so
                ' its key and defaults stay, and columns the server no longer sends are dropped;
                ' if the merge throws, the table is rebuilt from the server copy.
                cacheObrJed.Rows.Clear()

                Try

                    cacheObrJed.Merge(dsInput.Tables(0).Copy)

                    idx = cacheObrJed.Columns.Count - 1
                    Do While (idx >= 0)
                        If Not dsInput.Tables(0).Columns.Contains(cacheObrJed.Columns(idx).ColumnName) Then
                            cacheObrJed.Columns.RemoveAt(idx)
                        End If
                        idx -= 1
                    Loop

                Catch ex As Exception

                    cacheObrJed = Nothing
                    cacheObrJed = dsInput.Tables(0).Copy
                    Constructor_ObrJed()

                End Try

                DataHasChanged = True

            Else
                ' On an incremental refresh Merge updates or inserts the changed rows by OJ_ID; if
                ' it throws, the method falls back to a full refresh and returns.
                If dsInput.Tables(0).Rows.Count > 0 Then
                    Try
                        cacheObrJed.Merge(dsInput.Tables(0).Copy)
                    Catch ex As Exception
                        QueueObrJed(1)
                        Return
                    End Try

                    idx = cacheObrJed.Columns.Count - 1
                    Do While (idx >= 0)
                        If Not dsInput.Tables(0).Columns.Contains(cacheObrJed.Columns(idx).ColumnName) Then
                            cacheObrJed.Columns.RemoveAt(idx)
                        End If
                        idx -= 1
                    Loop
                    DataHasChanged = True
                End If
            End If

            Try
                cacheObrJed_Datum = ZadnjaPromjena
            Catch ex As Exception
                cacheObrJed_Datum = Now
            End Try

            ' The file is rewritten only when rows changed; otherwise only its stored date moves
            ' forward, so the next start's incremental refresh begins from this sync.
            If DataHasChanged Then
                WriteCacheXML(cacheObrJed, "tblObrJed", ZadnjaPromjena)
            ElseIf FirstInSession Then
                SamoOsvjeziDatumXMLFajlu("tblObrJed", ZadnjaPromjena)
            End If

            dsInput.Dispose()

        End If

    End Sub
    ''' <summary>
    ''' Sets the OJ_ID primary key that every Rows.Find here depends on, plus defaults for new rows;
    ''' the OJ_datum_vrijeme default is the time of this call, not of each insert. If a column is
    ''' missing it shows a message and forces a full refresh, and the flag is set True either way.
    ''' </summary>
    Private Shared Sub Constructor_ObrJed()
        Try
            cacheObrJed.PrimaryKey = {cacheObrJed.Columns("OJ_ID")}
            cacheObrJed.Columns("OJ_datum_vrijeme").DefaultValue = Now
            cacheObrJed.Columns("OJ_GRADID").DefaultValue = 0
            cacheObrJed.Columns("OJ_Aktivno").DefaultValue = 1
            cacheObrJed.Columns("OJ_GLAVNARS").DefaultValue = 0
        Catch ex As Exception
            MsgBox("Construtor ObrJed " & ex.Message)
            QueueObrJed(1)
        End Try

        cacheObrJed_Constructed = True

    End Sub

End Class
