Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' General-ledger journal helpers: the shared cache of posting schemes cacheSchema ("tblSheme",
''' key SH_ID) refreshed through CloudRefreshByte and saved through CloudGK, and the structure of
''' the local journal table cachoGKMaster (GKM_*) that the journal forms clone and exchange.
''' </summary>
Partial Public Class classGKDnevni

    Public Shared cacheSchema As New DataTable, cacheSchema_Constructed As Boolean = False, cacheSchema_Datum As Date, cacheSchema_Tip As Integer = 0, cacheSchema_Nacin As Int16 = 0

    ''' <summary>The local journal (tblGKMaster); cachoGKMaster_CreateStructure gives it its columns.</summary>
    Public Shared cachoGKMaster As New DataTable("tblGKMaster")

    ''' <summary>
    ''' Builds the columns of cachoGKMaster (once; a table that has columns is left as it is),
    ''' keyed on GKM_ID, so the journal files and the exchange data merge into it.
    ''' </summary>
    Friend Shared Sub cachoGKMaster_CreateStructure()
        If cachoGKMaster.Columns.Count > 0 Then Exit Sub
        With cachoGKMaster
            .Columns.Add("GKM_ID", Type.GetType("System.Int32"))
            .Columns.Add("GKM_VN", Type.GetType("System.String"))
            .Columns.Add("GKM_NALOG", Type.GetType("System.String"))
            .Columns.Add("GKM_DATNALOG", Type.GetType("System.DateTime"))
            .Columns.Add("GKM_GODINA", Type.GetType("System.Int16"))
            .Columns.Add("GKM_KONTO", Type.GetType("System.String"))
            .Columns.Add("GKM_PROTUKONTO", Type.GetType("System.String"))
            .Columns.Add("GKM_OBRJED", Type.GetType("System.String"))
            .Columns.Add("GKM_PARTNER", Type.GetType("System.String"))
            .Columns.Add("GKM_GRADID", Type.GetType("System.Int32"))
            .Columns.Add("GKM_OPIS", Type.GetType("System.String"))
            .Columns.Add("GKM_DOK", Type.GetType("System.String"))
            .Columns.Add("GKM_DATDOK", Type.GetType("System.DateTime"))
            .Columns.Add("GKM_DPO", Type.GetType("System.DateTime"))
            .Columns.Add("GKM_DUGUJE", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_POTRAZUJE", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_SALDO", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_PDVKNJIGA", Type.GetType("System.Int16"))
            .Columns.Add("GKM_PDVOSNOVICAULAZ", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_PDVOSNOVICAIZLAZ", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_PDVIZNOS", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_DPDV", Type.GetType("System.Decimal"))
            .Columns.Add("GKM_VRSTAUNOSA", Type.GetType("System.Int16"))
            .Columns.Add("GKM_VEZNIID", Type.GetType("System.Int32"))
            .Columns.Add("GKM_GALRANIA", Type.GetType("System.String"))
            .Columns.Add("GKM_GALRANIA2", Type.GetType("System.String"))
            ' The entry's month and year, which GKSingleReal (and GKSingleForm with the manager licence, the RN and Diners imports) write.
            .Columns.Add("GKR_MJESEC", Type.GetType("System.Int16"))
            .Columns.Add("GKR_GODINA", Type.GetType("System.Int16"))
            .Columns.Add("GKM_OPOMENA1", Type.GetType("System.DateTime"))
            .Columns.Add("GKM_OPOMENA2", Type.GetType("System.DateTime"))
            .Columns.Add("GKM_OPOMENA3", Type.GetType("System.DateTime"))
            .Columns.Add("GKM_DDC", Type.GetType("System.String"))
            .Columns.Add("GKM_KNJIZENO", Type.GetType("System.Boolean"))
            .Columns.Add("GKM_DATUM_VRIJEME", Type.GetType("System.DateTime"))
            ' The names the lines show beside their codes, which GKSingleForm writes into a new line.
            .Columns.Add("K_OPISKONTA", Type.GetType("System.String"))
            .Columns.Add("ObrJedNaziv", Type.GetType("System.String"))
            .Columns.Add("PARTNER", Type.GetType("System.String"))
            .Columns.Add("PROTUKONTO", Type.GetType("System.String"))
            .Columns.Add("K_TIPKONTA", Type.GetType("System.String"))
            .PrimaryKey = New DataColumn() {.Columns("GKM_ID")}
        End With
    End Sub

    ''' <summary>
    ''' The posting schemes as VM (SH_ID) and DM (SH_TEMPLATE); Vrsta limits them to one kind, -1 every
    ''' kind. The kind is SH_AKTIVNO (0 KIF, 1 KUF), as the scheme screen saves it and the imports match
    ''' it; SH_SHEMA is the posting's description text. No column marks a scheme closed, so SamoAktivne
    ''' leaves none out.
    ''' </summary>
    Friend Shared Function PopulateLookUpShemaAll(ByVal SamoAktivne As Boolean, ByVal Vrsta As Integer) As DataTable
        Dim dt As New DataTable("Sheme")
        dt.Columns.Add("VM", GetType(Integer))
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("SH_PARTNER", GetType(String)) : dt.Columns.Add("SH_SHEMA", GetType(String))
        If cacheSchema Is Nothing OrElse cacheSchema.Columns.Count = 0 Then Return dt
        Dim filter As New List(Of String)
        If Vrsta <> -1 Then filter.Add("SH_AKTIVNO = " & Vrsta)
        Dim dv As New DataView(cacheSchema)
        dv.RowFilter = String.Join(" AND ", filter)
        dv.Sort = "SH_TEMPLATE"
        For Each r As DataRowView In dv
            dt.Rows.Add(r("SH_ID"), NullToPrazno(r("SH_TEMPLATE")), r("SH_PARTNER"), r("SH_SHEMA"))
        Next
        dv.Dispose()
        Return dt
    End Function

    ''' <summary>
    ''' Saves the scheme row (already in the cache when new) and returns the service's answer;
    ''' after a clean save the cache file is written, otherwise the message is shown and the cache
    ''' is refreshed from the service.
    ''' </summary>
    Friend Shared Function SnimiShemuKnjizenja(ByVal isNew As Boolean, ByVal drow As DataRow) As Integer
        Dim RV As Integer = 0
        Dim cl As New CloudGK.CloudGKClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim poruka As String = ""
        Try
            RV = cl.SnimiShemuKnjizenja(gFirmaGUID, isNew, Drow_DS(drow, False), poruka)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                If IsNumeric(poruka) Then
                    ErrorMessage(LR(CInt(poruka), -1))
                Else
                    ErrorMessage(poruka)
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueSchema, 2)
            Else
                drow.AcceptChanges()
                WriteCacheXML_Async(cacheSchema, "tblSheme", Now)
            End If
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("classGKDnevni-SnimiShemuKnjizenja", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>Deletes the scheme on the service and, when that succeeds, from the cache.</summary>
    Friend Shared Function BrisiShemuKnjizenja(ByVal ID As Integer) As Boolean
        Dim RV As Boolean = True
        Dim cl As New CloudGK.CloudGKClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            Dim res As String = cl.BrisiShemuKnjizenja(gFirmaGUID, ID)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(res) Then
                RV = False
                If res.StartsWith("ERROR:") OrElse Not IsNumeric(res.Split("|"c)(0)) Then
                    ErrorMessage(res)
                Else
                    Dim sb As New Text.StringBuilder
                    For Each kod As String In res.Split("|"c)
                        sb.AppendLine(" - " & LR(CInt(kod), -1))
                    Next
                    WarningMessage(LR(432, -1) & vbCrLf & sb.ToString & vbCrLf & LR(433, -1))
                End If
            Else
                Dim row As DataRow = cacheSchema.Rows.Find(ID)
                If row IsNot Nothing Then cacheSchema.Rows.Remove(row)
                cacheSchema.AcceptChanges()
                WriteCacheXML_Async(cacheSchema, "tblSheme", Now)
            End If
        Catch ex As Exception
            RV = False
            GlobalServiceMessage("classGKDnevni-BrisiShemuKnjizenja", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheSchema_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueSchema(ByVal Tip As Integer)
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheSchema_Tip = Tip

        If cacheSchema_Tip = 3 Then
            cacheSchema = ReadCacheXML("tblSheme")
            If cacheSchema IsNot Nothing Then
                Constructor_Schema()
                cacheSchema_Nacin = 1
                Exit Sub
            Else
                cacheSchema_Tip = 1
                cacheSchema_Nacin = 0
                cacheSchema_Constructed = False
            End If
        End If

        If cacheSchema_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSchema_Tip = 1
            cacheSchema = ReadCacheXML("tblSheme")
            If cacheSchema IsNot Nothing Then
                cacheSchema_Tip = 2
                Constructor_Schema()
            Else
                cacheSchema_Constructed = False
            End If
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSchema_Constructed = True
            Exit Sub
        End If

        If cacheSchema_Tip = 4 AndAlso cacheSchema_Nacin = 2 Then
            Exit Sub
        ElseIf cacheSchema_Tip = 4 Then
            cacheSchema_Tip = 1
        End If

        cacheSchema_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cacheSchema_Tip = 2 Then
            dfDateTime = cacheSchema_Datum
            Del_CheckSum_Create(cacheSchema, "SH_ID", "SH")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            byteResult = proxyRefreshByte.Refresh_Sheme(gFirmaGUID, dfDateTime, cacheSchema_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("SH_ID")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("SH_ID")}

            If cacheSchema_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheSchema.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheSchema.Rows(i)("SH_ID")) Then
                        cacheSchema.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            If cacheSchema_Constructed = False Then
                cacheSchema = Nothing
                cacheSchema = dsSet.Tables(0).Copy
                Constructor_Schema()
                refetch = True
            Else
                If cacheSchema_Tip = 1 Then
                    cacheSchema.Rows.Clear()
                    Try
                        cacheSchema.Merge(dsSet.Tables(0).Copy)
                        For i = cacheSchema.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSchema.Columns(i).ColumnName) Then
                                cacheSchema.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheSchema = Nothing
                        cacheSchema = dsSet.Tables(0).Copy
                        Constructor_Schema()
                    End Try
                    refetch = True
                Else
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheSchema.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueSchema(1)
                            Exit Sub
                        End Try
                        For i = cacheSchema.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSchema.Columns(i).ColumnName) Then
                                cacheSchema.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                cacheSchema_Datum = dfDateTimeTemp
            Catch
                cacheSchema_Datum = Now
            End Try

            If refetch = True Then
                WriteCacheXML(cacheSchema, "tblSheme", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Sheme knjizenja")
        End If

    End Sub
    ''' <summary>
    ''' The key on SH_ID is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_Schema()
        Try
            cacheSchema.PrimaryKey = New DataColumn() {cacheSchema.Columns("SH_ID")}
        Catch ex As Exception
            MsgBox("Constructor Schema " & ex.Message)
        End Try
        cacheSchema_Constructed = True
    End Sub
End Class
