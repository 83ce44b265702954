' Fetches price tables from the CloudRefreshStream service and either hands them to the caller or
' merges them into the shared cacheSkladCijene cache. Every method follows the same path: point
' the proxy at Get_BL_Service_URI, call a Refresh_* operation that fills an out stream, Close on
' success or Abort on error, copy the stream to a zip in the temp folder, then load it with
' Unzip_SlobodniFajl_U_DS. The instance Populate methods report each outcome through CallClient,
' and the shared function returns the table or Nothing. The QueueSkladCijene_Stream methods keep
' cacheSkladCijene and its _Tip, _Nacin, _Constructed and _Datum fields in step across calls,
' reading and writing the local XML cache.
Imports LineWin.modConst
Imports DevExpress.XtraEditors.Repository
Imports LineWin.modTipovi
Imports System.ServiceModel

Imports DevExpress.XtraCharts
Imports LineWin.CloudRefreshStream
Imports LineWin.WCFCacheService
Imports System.IO


Partial Public Class classCjenovnik
    Implements IDisposable

    ''' <summary>
    ''' Loads the inactive preparatory price list for one warehouse, sending the warehouse number as
    ''' a string. CallClient always receives the outcome: the table with an empty message on
    ''' success, or Nothing with an error text.
    ''' </summary>
    Friend Sub PopulateGridCjenDobav_Pripremni_Neaktivni(ByVal zaSkladiste As Short)

        Dim ds As DataSet

        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        ' The proxy serves this single call only; it is closed or aborted straight after it.
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing

        Try

            ' The response stream arrives through the out argument file and is read only further
            ' down, after the proxy has been closed.
            myCloudRefreshStream.Refresh_SkladCijene_PripremniCjenovnik_Neaktivni(gFirmaGUID, CStr(zaSkladiste), gAutoLoginKorisnik, "tblSkladCijene_NE", file)
            myCloudRefreshStream.Close()

        Catch ex As Exception
            ' Abort is used here because Close on a faulted WCF channel throws again. A non-empty
            ' err skips the download and goes straight to CallClient(Nothing, err).
            myCloudRefreshStream.Abort()
            err = ex.Message

        Finally
            Threading.Thread.Sleep(10)
        End Try

        ' err is the only success signal; file is read below without a separate Nothing check.
        If err = String.Empty Then

            ' The zip name is fixed per table, and FileMode.Create truncates whatever an earlier
            ' run left at that path.
            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            fajlFullPath = fajlFullPath & "tblSkladCijene_NE.zip"

            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                ' Read returns 0 at end of stream, and the last pass writes zero bytes. A
                ' 5000-byte response, for example, is read as 2048, 2048, 904 and then 0.
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                ' Both streams close even if Read or Write throws. Such an exception has no Catch
                ' at this level, so it leaves the method without reaching CallClient.
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(33)

            Try
                ' A Nothing result is reported as an empty file, so the user is told to try again.
                ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)

                If ds IsNot Nothing Then

                    ' Setting the primary key throws if SKC_SIFRA holds duplicates; the Catch
                    ' below turns that into CallClient(Nothing, message).
                    If ds.Tables.Contains("tblSkladCijene_NE") = True Then
                        ds.Tables("tblSkladCijene_NE").PrimaryKey = New DataColumn() _
                                           {ds.Tables("tblSkladCijene_NE").Columns("SKC_SIFRA")}

                        ' From here Tables(0) is used, so the named table is expected to be the
                        ' first one in the set.
                        ds.Tables(0).Columns.Add(("SKC_MARZA"), GetType(Decimal))
                        Dim i As Integer
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            Dim mar As Decimal
                            ' Margin is (SKC_CIJENABEZ - SKC_NC) / SKC_NC * 100, passed to FMDec
                            ' with gZ + 1. For example, NC 80 and price 100 give 20 / 80 * 100 =
                            ' 25. A zero NC skips the division and takes 100.
                            If ds.Tables(0).Rows(i).Item("SKC_NC") <> 0D Then
                                mar = FMDec(
                                                 CDec(CDec(ds.Tables(0).Rows(i).Item("SKC_CIJENABEZ") - ds.Tables(0).Rows(i).Item("SKC_NC")) / ds.Tables(0).Rows(i).Item("SKC_NC") * 100), gZ + 1)
                            Else
                                mar = FMDec(100, gZ + 1)
                            End If
                            ds.Tables(0).Rows(i).Item("SKC_MARZA") = mar
                        Next i

                        ' AcceptChanges leaves every row Unchanged, so the margins filled in above
                        ' do not show up as edits to whoever consumes the table.
                        ds.Tables(0).AcceptChanges()
                        ' An empty second argument marks success; every failure path below passes
                        ' Nothing with a message.
                        CallClient(ds.Tables(0), "")
                    Else
                        CallClient(Nothing, "Nije pročitan fajl-101")
                    End If
                Else
                    CallClient(Nothing, "Prazan fajl..::..probati ponovo...tblSkladCijene_NE")
                End If
            Catch ex As Exception
                CallClient(Nothing, ex.Message)
            End Try
        Else
            CallClient(Nothing, err)
        End If

    End Sub
    ''' <summary>
    ''' Same steps as the inactive variant, but for the active preparatory price list, table
    ''' tblSkladCijene_P and its own zip name. Margins are computed the same way, and every outcome
    ''' goes through CallClient.
    ''' </summary>
    Friend Sub PopulateGridCjenDobav_Pripremni(ByVal zaSkladiste As Short)

        Dim ds As DataSet

        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing

        Try

            ' The warehouse is sent as a string, and the out stream is read after Close.
            myCloudRefreshStream.Refresh_SkladCijene_PripremniCjenovnik_Aktivni(gFirmaGUID, CStr(zaSkladiste), gAutoLoginKorisnik, "tblSkladCijene_P", file)
            myCloudRefreshStream.Close()

        Catch ex As Exception
            myCloudRefreshStream.Abort()
            err = ex.Message

        Finally
            Threading.Thread.Sleep(10)
        End Try

        If err = String.Empty Then

            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            fajlFullPath = fajlFullPath & "tblSkladCijene_P.zip"

            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(33)

            Try
                ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)

                If ds IsNot Nothing Then

                    ' Duplicate SKC_SIFRA values make the key assignment throw; the Catch below
                    ' reports that through CallClient.
                    If ds.Tables.Contains("tblSkladCijene_P") = True Then
                        ds.Tables("tblSkladCijene_P").PrimaryKey = New DataColumn() _
                                           {ds.Tables("tblSkladCijene_P").Columns("SKC_SIFRA")}

                        ds.Tables(0).Columns.Add(("SKC_MARZA"), GetType(Decimal))
                        Dim i As Integer
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            Dim mar As Decimal
                            ' Same margin rule: NC 50 and price 60 give 20; an NC of 0 gives 100
                            ' without dividing.
                            If ds.Tables(0).Rows(i).Item("SKC_NC") <> 0D Then
                                mar = FMDec(
                                                 CDec(CDec(ds.Tables(0).Rows(i).Item("SKC_CIJENABEZ") - ds.Tables(0).Rows(i).Item("SKC_NC")) / ds.Tables(0).Rows(i).Item("SKC_NC") * 100), gZ + 1)
                            Else
                                mar = FMDec(100, gZ + 1)
                            End If
                            ds.Tables(0).Rows(i).Item("SKC_MARZA") = mar
                        Next i

                        ds.Tables(0).AcceptChanges()
                        CallClient(ds.Tables(0), "")
                    Else
                        CallClient(Nothing, "Nije pročitan fajl-101")
                    End If
                Else
                    CallClient(Nothing, "Prazan fajl..::..probati ponovo...tblSkladCijene_P")
                End If
            Catch ex As Exception
                CallClient(Nothing, ex.Message)
            End Try
        Else
            CallClient(Nothing, err)
        End If

    End Sub

    ''' <summary>
    ''' Loads the price lists of the one supplier Dobav. On success the second CallClient argument
    ''' is Dobav rather than an empty string, so that argument holds the supplier on success and an
    ''' error text on failure.
    ''' </summary>
    Friend Sub PopulateGridCjenDobav(ByVal Dobav As String)

        Dim ds As DataSet

        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing

        Try

            ' The supplier code is sent as given, and the response stream comes back through file.
            myCloudRefreshStream.Refresh_CjenovniciDobav_Jedan(gFirmaGUID, Dobav, gAutoLoginKorisnik, "tblCjenovniciDobavljaca", file)
            myCloudRefreshStream.Close()

        Catch ex As Exception
            myCloudRefreshStream.Abort()
            err = ex.Message
        Finally
            Threading.Thread.Sleep(10)
        End Try

        If err = String.Empty Then

            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            fajlFullPath = fajlFullPath & "tblCjenovniciDobavljaca.zip"

            ' Same fixed temp name as the shared overload below, so both write to one path.
            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(10)

            Try
                ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)

                If ds IsNot Nothing Then

                    If ds.Tables.Contains("tblCjenovniciDobavljaca") = True Then
                        ' CD_ID becomes the key; duplicates throw and are reported through the
                        ' Catch.
                        ds.Tables("tblCjenovniciDobavljaca").PrimaryKey = New DataColumn() _
                                           {ds.Tables("tblCjenovniciDobavljaca").Columns("CD_ID")}
                        ' ChekiranRow is added empty (DBNull in every row) before AcceptChanges,
                        ' so later edits to it are the only changes the table tracks.
                        ds.Tables("tblCjenovniciDobavljaca").Columns.Add("ChekiranRow", GetType(Int16))
                        ds.Tables("tblCjenovniciDobavljaca").AcceptChanges()

                        CallClient(ds.Tables(0), Dobav)
                    Else
                        CallClient(Nothing, "Nije pročitan fajl-102")
                    End If
                Else
                    CallClient(Nothing, "Prazan fajl..::..Probati ponovo...CjenovniciDobavljaca")
                End If
            Catch ex As Exception
                CallClient(Nothing, ex.Message)
            End Try
        Else
            CallClient(Nothing, err)
        End If

    End Sub

    ''' <summary>
    ''' Loads all supplier price lists and returns the table directly rather than through
    ''' CallClient. A service error shows WarningMessage and returns Nothing, while a missing table
    ''' or empty unzip returns Nothing silently.
    ''' </summary>
    Friend Shared Function PopulateGridCjenDobav() As DataTable

        Dim ds As DataSet

        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing

        Try

            ' Now is the date argument, and 0 and "" sit where QueueSkladCijene_Stream sends its
            ' type and key checksum.
            myCloudRefreshStream.Refresh_CjenovniciDobav_Stream(Now, gFirmaGUID, LR(1035), LR(1077), LR(253), 0, gAutoLoginKorisnik, "", "tblCjenovniciDobavljaca.zip", "tblCjenovniciDobavljaca", file)
            myCloudRefreshStream.Close()

        Catch ex As Exception
            myCloudRefreshStream.Abort()
            err = ex.Message

        Finally
            Threading.Thread.Sleep(10)
        End Try

        If err = String.Empty Then

            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            fajlFullPath = fajlFullPath & "tblCjenovniciDobavljaca.zip"

            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(10)

            ' Unzip runs outside any Try here, so its exceptions reach the caller.
            ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)

            If ds IsNot Nothing Then

                If ds.Tables.Contains("tblCjenovniciDobavljaca") = True Then
                    ' Setting CD_ID as the key throws on duplicates, and nothing here catches it.
                    ds.Tables("tblCjenovniciDobavljaca").PrimaryKey = New DataColumn() {ds.Tables("tblCjenovniciDobavljaca").Columns("CD_ID")}
                    Return ds.Tables(0)
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        Else
            WarningMessage(err)
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Asks for one warehouse's active prices, sending cacheSkladCijene_Datum, and merges any
    ''' returned rows into the shared cache. It neither updates the date nor writes the XML cache.
    ''' </summary>
    Public Shared Sub QueueSkladCijene_Stream_AktivniRefresh(ByVal zaSkladiste As Int32)

        Dim d As New DateTime
        ' cacheSkladCijene_Datum is the date last stored by QueueSkladCijene_Stream.
        d = cacheSkladCijene_Datum

        Dim ds As DataSet

        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing
        Dim TableName As String = "tblSkladCijene_Jedan"
        Try
            ' Afterwards the warning shows only when TableName no longer holds the name set above,
            ' which can happen only if the call changed it through its argument.
            myCloudRefreshStream.Refresh_SkladCijene_Stream_Aktivni_Jedan(d, gFirmaGUID, LR(1035), LR(1077), LR(253), zaSkladiste, gAutoLoginKorisnik, "", "tblSkladCijene_Jedan.zip", TableName, file)
            myCloudRefreshStream.Close()

        Catch ex As Exception
            myCloudRefreshStream.Abort()

            If TableName <> "tblSkladCijene_Jedan" Then
                WarningMessage(TableName)
            End If

            err = ex.Message
        Finally
            Threading.Thread.Sleep(10)
        End Try

        If err = String.Empty Then

            ds = New DataSet()

            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            fajlFullPath = fajlFullPath & "tblSkladCijene_Jedan.zip"

            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(10)

            ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)
            ' An empty unzip leaves the cache untouched and returns without any message.
            If ds Is Nothing Then Exit Sub

            ' Only a non-empty result is merged. When the cache table has a primary key, Merge
            ' updates rows whose key matches and adds the rest. Copy gives the cache rows that do
            ' not belong to ds.
            If ds.Tables.Contains("tblSkladCijene_Jedan") AndAlso ds.Tables("tblSkladCijene_Jedan").Rows.Count > 0 Then

                Try
                    cacheSkladCijene.Merge(ds.Tables("tblSkladCijene_Jedan").Copy)
                Catch ex As Exception
                    ' A failed merge falls back to a full reload through
                    ' QueueSkladCijene_Stream(1). Exit Sub skips ds.Dispose on this path.
                    QueueSkladCijene_Stream(1)
                    Exit Sub
                End Try

            End If

            ds.Dispose()

        End If

    End Sub
    ''' <summary>
    ''' Like the active refresh, but for inactive prices for one warehouse. d stays the default
    ''' DateTime rather than the cache date, and rows are merged into cacheSkladCijene without
    ''' updating its date or the XML file.
    ''' </summary>
    Public Shared Sub QueueSkladCijene_Stream_Neaktivni(ByVal zaSkladiste As Int32)

        Dim d As New DateTime

        Dim ds As DataSet

        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing
        Dim TableName As String = "tblSkladCijene"
        Try
            myCloudRefreshStream.Refresh_SkladCijene_Stream_Neaktivni(d, gFirmaGUID, LR(1035), LR(1077), LR(253), zaSkladiste, gAutoLoginKorisnik, "", "tblSkladCijene.zip", TableName, file)
            myCloudRefreshStream.Close()

        Catch ex As Exception
            myCloudRefreshStream.Abort()

            ' As in the active refresh, the warning appears only if the call altered TableName.
            If TableName <> "tblSkladCijene" Then
                WarningMessage(TableName)
            End If

            err = ex.Message
        Finally
            Threading.Thread.Sleep(10)
        End Try

        If err = String.Empty Then

            ds = New DataSet()

            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            ' Named for this process and thread: a load running beside it (the start's background load, another
            ' instance of the program) writes and deletes its own zip and unzipped XML, not this one's.
            fajlFullPath = fajlFullPath & "tblSkladCijene" & System.Diagnostics.Process.GetCurrentProcess().Id & "_" & Threading.Thread.CurrentThread.ManagedThreadId & ".zip"

            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(10)

            ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)
            If ds Is Nothing Then Exit Sub

            ' Only a present, non-empty tblSkladCijene is merged; anything else leaves the cache
            ' as it was.
            If ds.Tables.Contains("tblSkladCijene") AndAlso ds.Tables("tblSkladCijene").Rows.Count > 0 Then

                Try
                    cacheSkladCijene.Merge(ds.Tables("tblSkladCijene").Copy)
                Catch ex As Exception
                    ' Merge failure leads to a full reload with Tip 1, skipping Dispose.
                    QueueSkladCijene_Stream(1)
                    Exit Sub
                End Try

            End If

            ds.Dispose()

        End If

    End Sub
    ''' <summary>
    ''' Objekat is a string of the form "Tip" or "Tip,VratiBaziDatum"; "2,False", for example, gives
    ''' Tip 2 and no XML write. As the code handles them, Tip 3 loads only from local XML, Tip 0
    ''' loads from XML and then asks for changes, Tip 4 runs once per fetch state, Tip 1 reloads
    ''' everything and Tip 2 sends the cache date and a key checksum.
    ''' </summary>
    Public Shared Sub QueueSkladCijene_Stream(ByVal Objekat As Object, ByVal samoOnako As Byte)

        ' CInt throws on a non-numeric first part, and CBool accepts "True" and "False" as CStr
        ' writes them.
        Dim ArrayWork() As String = Objekat.ToString.Split(",")

        Dim Tip As Integer = CInt(ArrayWork(0).ToString)
        Dim VratiBaziDatum As Boolean = True

        If ArrayWork.GetLength(0) > 1 Then
            VratiBaziDatum = CBool(ArrayWork(1).ToString)
        End If


        Dim c As Integer = 0
        Dim ident As String = ""
        Dim UradioDeleteNesto As Boolean = False
        Dim ImaPodatakaZaUpisat As Boolean = False

        ' The shared type is set before any branch and may be rewritten below as the path is
        ' decided.
        cacheSkladCijene_Tip = Tip

        ' Tip 3 tries tblSkladCijene and then tblSkladCijeneB. A hit builds the cache, sets Nacin
        ' 1 and returns without calling the service.
        If cacheSkladCijene_Tip = 3 Then
            cacheSkladCijene = ReadCacheXML("tblSkladCijene")

            If cacheSkladCijene IsNot Nothing Then
                Constructor_SkladCijene()
                cacheSkladCijene_Constructed = True
                cacheSkladCijene_Nacin = 1
                Exit Sub

            Else
                cacheSkladCijene = ReadCacheXML("tblSkladCijeneB")

                If cacheSkladCijene IsNot Nothing Then
                    Constructor_SkladCijene()
                    cacheSkladCijene_Constructed = True
                    cacheSkladCijene_Nacin = 1
                    Exit Sub

                Else
                    ' With no local file, Tip 3 becomes a full load: Tip 1 passes the Tip 0 and
                    ' Tip 4 checks and reaches the request below.
                    cacheSkladCijene_Tip = 1
                    cacheSkladCijene_Nacin = 0
                    cacheSkladCijene_Constructed = False


                End If
            End If

        End If

        ' For Tip 0, a cache found on disk moves to Tip 2, so the request sends the stored date
        ' and a checksum of the cached keys. If no file is found, the load stays at Tip 1.
        If cacheSkladCijene_Tip = 0 Then
            cacheSkladCijene_Tip = 1
            cacheSkladCijene = ReadCacheXML("tblSkladCijene")

            If cacheSkladCijene IsNot Nothing Then
                cacheSkladCijene_Tip = 2
                Constructor_SkladCijene()
            Else
                cacheSkladCijene = ReadCacheXML("tblSkladCijeneB")

                If cacheSkladCijene IsNot Nothing Then
                    cacheSkladCijene_Tip = 2
                    Constructor_SkladCijene()
                Else
                    ' Constructed False makes the downloaded table replace the cache wholesale
                    ' further down.
                    cacheSkladCijene_Constructed = False
                End If
            End If

        End If

        ' Offline, the cache stays as loaded above, which may be Nothing, and is marked
        ' constructed so no fetch follows.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladCijene_Constructed = True
            Exit Sub
        End If

        ' Tip 4 returns at once when Nacin is 2, which is set below whenever a request starts.
        ' Otherwise it makes sure the cache is built and continues as a full Tip 1 load.
        If cacheSkladCijene_Tip = 4 Then
            If cacheSkladCijene_Nacin <> 2 Then
                If cacheSkladCijene_Constructed = False Then
                    Constructor_SkladCijene()
                End If
                cacheSkladCijene_Tip = 1
            Else
                Exit Sub
            End If
        End If

        ' Nacin stays 2 from here on, even if the request fails.
        cacheSkladCijene_Nacin = 2
        Dim d As New DateTime


        ' Only Tip 2 sends a date and key checksum; other types send the default DateTime and an
        ' empty ident.
        If cacheSkladCijene_Tip = 2 Then
            d = cacheSkladCijene_Datum
            ident = Del_CheckSum_Create(cacheSkladCijene, "SKC_SKLADISTE,SKC_SIFRA", "SKC")
        End If

        Dim ds As DataSet
        Dim OK_povlacenje As Boolean = False
        Dim myCloudRefreshStream = New CloudRefreshStreamClient()
        myCloudRefreshStream.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))

        Dim err As String = ""
        Dim file As Stream = Nothing
        Dim TableName As String = "tblSkladCijene"

        Try
            ' The licence check picks between two operations that receive identical arguments.
            If ImaLicencuCjenovnikaSamoAktivni() Then
                myCloudRefreshStream.Refresh_SkladCijene_Stream_Aktivni(d, gFirmaGUID, LR(1035), LR(1077), LR(253), cacheSkladCijene_Tip, gAutoLoginKorisnik, ident, "tblSkladCijene.zip", TableName, file)
            Else
                myCloudRefreshStream.Refresh_SkladCijene_Stream(d, gFirmaGUID, LR(1035), LR(1077), LR(253), cacheSkladCijene_Tip, gAutoLoginKorisnik, ident, "tblSkladCijene.zip", TableName, file)
            End If


            myCloudRefreshStream.Close()
            ' OK_povlacenje is True only when both the call and Close succeed.
            OK_povlacenje = True
        Catch ex As Exception
            myCloudRefreshStream.Abort()

            If TableName <> "tblSkladCijene" Then
                WarningMessage(TableName)
            End If

            err = ex.Message
        Finally
            Threading.Thread.Sleep(10)
        End Try

        ' The mode is checked again after the request, so it still stops here if it was switched
        ' while the request ran.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladCijene_Constructed = True
            Exit Sub
        End If

        If err = String.Empty Then
            ds = New DataSet()

            Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
            ' Named for this process and thread: a load running beside it (the start's background load, another
            ' instance of the program) writes and deletes its own zip and unzipped XML, not this one's.
            fajlFullPath = fajlFullPath & "tblSkladCijene" & System.Diagnostics.Process.GetCurrentProcess().Id & "_" & Threading.Thread.CurrentThread.ManagedThreadId & ".zip"

            Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
            Dim buf(2047) As Byte
            Dim bytesRead As Long = 0
            Dim n As Integer

            Try
                Do
                    n = file.Read(buf, 0, 2048)
                    sFile.Write(buf, 0, n)
                    bytesRead = bytesRead + n
                Loop Until n = 0
                sFile.Flush()
            Finally
                sFile.Close()
                file.Close()
            End Try
            Threading.Thread.Sleep(10)

            ds = Unzip_SlobodniFajl_U_DS(fajlFullPath)


            ' An error from the service, or a result without tblSkladCijene, leaves the cache and
            ' its date unchanged.
            If ds IsNot Nothing AndAlso ds.Tables.Contains("tblSkladCijene") Then
                If ds.Tables.Contains("tblSkladCijene") Then
                    ds.Tables("tblSkladCijene").PrimaryKey = New DataColumn() {ds.Tables("tblSkladCijene").Columns("SKC_SKLADISTE"), ds.Tables("tblSkladCijene").Columns("SKC_SIFRA")}
                End If

                ' tblKljucevi needs this key, because Rows.Contains with an object array throws on
                ' a table without a primary key.
                If ds.Tables.Contains("tblKljucevi") Then
                    ds.Tables("tblKljucevi").PrimaryKey = New DataColumn() {ds.Tables("tblKljucevi").Columns("SKC_SKLADISTE"), ds.Tables("tblKljucevi").Columns("SKC_SIFRA")}
                End If


                ' For Tip 2, cache rows whose key is missing from tblKljucevi are removed. The
                ' loop walks backwards so RemoveAt never shifts unvisited rows: with three rows
                ' and the middle key missing, index 2 stays, 1 is removed and 0 stays.
                If cacheSkladCijene_Tip = 2 Then
                    If ds.Tables.Contains("tblKljucevi") Then
                        c = cacheSkladCijene.Rows.Count - 1
                        Do While c >= 0
                            If Not ds.Tables("tblKljucevi").Rows.Contains(New Object() {cacheSkladCijene.Rows.Item(c).Item("SKC_SKLADISTE"), cacheSkladCijene.Rows.Item(c).Item("SKC_SIFRA")}) Then
                                cacheSkladCijene.Rows.RemoveAt(c)
                                UradioDeleteNesto = True
                            End If
                            c = c - 1
                        Loop
                    End If


                End If

                ' An unbuilt cache is replaced by a copy of the downloaded table and then
                ' constructed.
                If cacheSkladCijene_Constructed = False Then
                    cacheSkladCijene = Nothing
                    cacheSkladCijene = ds.Tables("tblSkladCijene").Copy
                    Constructor_SkladCijene()
                    UradioDeleteNesto = True
                Else
                    ' Tip 1 empties the cache, merges the full download and drops cache columns
                    ' the server table lacks, walking backwards for the same index reason. If the
                    ' merge throws, the cache is replaced by a fresh copy instead.
                    If cacheSkladCijene_Tip = 1 Then
                        cacheSkladCijene.Rows.Clear()
                        Try
                            cacheSkladCijene.Merge(ds.Tables("tblSkladCijene").Copy)
                            c = cacheSkladCijene.Columns.Count - 1
                            Do While c >= 0
                                If Not ds.Tables("tblSkladCijene").Columns.Contains(cacheSkladCijene.Columns.Item(c).ColumnName) Then
                                    cacheSkladCijene.Columns.RemoveAt(c)
                                End If
                                c = c - 1
                            Loop
                        Catch ex As Exception

                            cacheSkladCijene = Nothing
                            cacheSkladCijene = ds.Tables("tblSkladCijene").Copy
                            Constructor_SkladCijene()
                        End Try
                        UradioDeleteNesto = True

                    Else
                        ' Any other type merges only when rows came back. A failed merge triggers
                        ' a full Tip 1 reload and returns before the date is updated.
                        If ds.Tables("tblSkladCijene").Rows.Count > 0 Then

                            Try
                                cacheSkladCijene.Merge(ds.Tables("tblSkladCijene").Copy)

                            Catch ex As Exception
                                QueueSkladCijene_Stream(1)
                                Exit Sub
                            End Try

                            c = cacheSkladCijene.Columns.Count - 1
                            Do While c >= 0
                                If Not ds.Tables("tblSkladCijene").Columns.Contains(cacheSkladCijene.Columns.Item(c).ColumnName) Then
                                    cacheSkladCijene.Columns.RemoveAt(c)
                                End If
                                c = c - 1
                            Loop
                        End If

                        ' This flag is set on each branch above, so whether the XML is written
                        ' below depends on VratiBaziDatum.
                        UradioDeleteNesto = True

                    End If

                End If

                ' The first cell of tblDatumRazmjene becomes the new cache date. Without it, the
                ' SQL server date is used, or local Now if that call throws. This date is what the
                ' next Tip 2 request and the active refresh send.
                If ds.Tables.Contains("tblDatumRazmjene") Then
                    cacheSkladCijene_Datum = ds.Tables("tblDatumRazmjene").Rows(0).Item(0)
                Else
                    Try
                        cacheSkladCijene_Datum = GetSQLDate()
                    Catch ex As Exception
                        cacheSkladCijene_Datum = Now
                    End Try

                End If


                ' With VratiBaziDatum False (a Tip of 12 or more through the integer overload),
                ' nothing is written back to the XML cache.
                If UradioDeleteNesto AndAlso VratiBaziDatum <> False Then
                    WriteCacheXML(cacheSkladCijene, "tblSkladCijene", cacheSkladCijene_Datum)
                Else
                    If OK_povlacenje Then

                        If VratiBaziDatum Then
                            SamoOsvjeziDatumXMLFajlu("tblSkladCijene", cacheSkladCijene_Datum)
                        End If

                    End If
                End If

                ds.Dispose()

                ' Progress is reported only when the main form exists.
                If fmain Is Nothing = False Then
                    fmain.PrikazProgresaOsvjezavanja("Cjenovnici")
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Converts an integer type into the string form. Values of 12 or more mean no XML write: 14
    ''' becomes "2,False", while 1 becomes "1,True".
    ''' </summary>
    Public Shared Sub QueueSkladCijene_Stream(ByVal Tip As Integer)

        Dim VratiBaziDatum As Boolean = True

        If Tip >= 12 Then
            VratiBaziDatum = False
            Tip = Tip - 12
        End If

        QueueSkladCijene_Stream(CStr(Tip) & "," & CStr(VratiBaziDatum), 0)

    End Sub

End Class
