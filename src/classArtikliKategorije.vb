Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' Article groups and their categories: the shared cache cacheGrupeArtikala ("tblArtGrupe", key
''' AGP_ID) refreshed through CloudRefreshByte, saved and deleted through CloudArtikli, and the
''' group look-ups and selection grids of the forms and queries.
''' </summary>
Public Class classArtikliKategorije

    Public Shared cacheGrupeArtikala As New DataTable, cacheGrupeArtikala_Constructed As Boolean = False, cacheGrupeArtikala_Datum As Date, cacheGrupeArtikala_Tip As Integer = 0, cacheGrupeArtikala_Nacin As Int16 = 0

#Region "Look-ups"
    ''' <summary>
    ''' The active groups as VM (AGP_ID) and DM ("ID - name"); with SaSve a first row "%" for all
    ''' groups.
    ''' </summary>
    Friend Shared Function PopulateLookUpGrupe(ByVal SaSve As Boolean) As DataTable
        Dim dt As New DataTable("Grupe")
        dt.Columns.Add("VM")
        dt.Columns.Add("DM")
        If SaSve Then dt.Rows.Add("%", "<" & LR(997, -1) & ">")
        If cacheGrupeArtikala Is Nothing Then Return dt
        Dim dv As New DataView(cacheGrupeArtikala)
        dv.RowFilter = "AGP_AKTIVNO <> 0"
        dv.Sort = "AGP_NAZIV"
        For Each r As DataRowView In dv
            dt.Rows.Add(r("AGP_ID"), r("AGP_ID") & " - " & NullToPrazno(r("AGP_NAZIV")))
        Next
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' A copy of the cache with VM (AGP_ID) and DM ("ID - name (category)") added, so the
    ''' look-up also gives the other group columns (AGP_LYONESS, AGP_MARZA, ...); with SaSve a
    ''' first row "%".
    ''' </summary>
    Friend Shared Function PopulateLookUpGrupeKat(ByVal SaSve As Boolean) As DataTable
        Dim dt As DataTable = cacheGrupeArtikala.Copy
        dt.PrimaryKey = Nothing
        dt.Columns.Add("VM")
        dt.Columns.Add("DM")
        For Each r As DataRow In dt.Rows
            r("VM") = r("AGP_ID")
            r("DM") = r("AGP_ID") & " - " & NullToPrazno(r("AGP_NAZIV"))
            If NullToPrazno(r("AGP_KATEGORIJA")) <> "" Then r("DM") = r("DM") & " (" & NullToPrazno(r("AGP_KATEGORIJA")) & ")"
        Next
        If SaSve Then
            Dim dr As DataRow = dt.NewRow
            dr("VM") = "%"
            dr("DM") = "<" & LR(997, -1) & ">"
            dt.Rows.InsertAt(dr, 0)
        End If
        Return dt
    End Function
    ''' <summary>AGP_ID, AGP_NAZIV and AGP_KATEGORIJA of the active groups, for the query forms' group selection.</summary>
    Friend Shared Function PopulateGridGrupeNaUpitnimLINQ() As DataTable
        Dim dv As New DataView(cacheGrupeArtikala)
        dv.RowFilter = "AGP_AKTIVNO <> 0"
        dv.Sort = "AGP_NAZIV"
        Dim dt As DataTable = dv.ToTable("Grupe", False, "AGP_ID", "AGP_NAZIV", "AGP_KATEGORIJA")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>The same selection, every group (the realisation queries also report closed groups).</summary>
    Friend Shared Function PopulateGridGrupeNaUpitnimRealizacijama() As DataTable
        Dim dv As New DataView(cacheGrupeArtikala)
        dv.Sort = "AGP_NAZIV"
        Dim dt As DataTable = dv.ToTable("Grupe", False, "AGP_ID", "AGP_NAZIV", "AGP_KATEGORIJA")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>ID, NAZIV and PLU (the group code) of the active groups, for the stock-list selection grid.</summary>
    Friend Shared Function PopulateGridGrupeLager_LINQ() As DataTable
        Dim dt As New DataTable("Grupe")
        dt.Columns.Add("ID", GetType(String))
        dt.Columns.Add("NAZIV", GetType(String))
        dt.Columns.Add("PLU", GetType(String))
        Dim dv As New DataView(cacheGrupeArtikala)
        dv.RowFilter = "AGP_AKTIVNO <> 0"
        dv.Sort = "AGP_NAZIV"
        For Each r As DataRowView In dv
            dt.Rows.Add(r("AGP_ID"), r("AGP_NAZIV"), r("AGP_ID"))
        Next
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>Fills the MRU box with the categories the groups use, each once.</summary>
    Friend Shared Sub PopulateMRUKategorije(ByVal mru As DevExpress.XtraEditors.MRUEdit)
        mru.Properties.Items.Clear()
        Dim kategorije As New SortedSet(Of String)
        For Each r As DataRow In cacheGrupeArtikala.Rows
            If NullToPrazno(r("AGP_KATEGORIJA")).Trim <> "" Then kategorije.Add(NullToPrazno(r("AGP_KATEGORIJA")).Trim)
        Next
        For Each k As String In kategorije
            mru.Properties.Items.Add(k)
        Next
    End Sub
#End Region

#Region "Service"
    ''' <summary>
    ''' Saves the group and waits for the answer; a new group joins the cache. A refused save
    ''' shows the service's message and rolls an edit back.
    ''' </summary>
    Friend Shared Function Snimi_Grupu(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim RV As Boolean = True
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim tmpID As Integer = 0
        Dim poruka As String = ""
        Try
            cl.Snimi_ArtikliGrupe(gFirmaGUID, isNew, Drow_DS(drow, False), tmpID, poruka)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                RV = False
                If IsNumeric(poruka) Then
                    ErrorMessage(LR(CInt(poruka), -1))
                Else
                    ErrorMessage(poruka)
                End If
                If Not isNew Then drow.RejectChanges()
            Else
                If isNew Then cacheGrupeArtikala.Rows.Add(drow)
                cacheGrupeArtikala.AcceptChanges()
                WriteCacheXML_Async(cacheGrupeArtikala, "tblArtGrupe", Now)
            End If
        Catch ex As Exception
            RV = False
            If Not isNew Then drow.RejectChanges()
            GlobalServiceMessage("classArtikliKategorije-Snimi_Grupu", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>
    ''' Deletes the group on the service; an empty answer removes it from the cache and is
    ''' returned, otherwise the reason is shown and returned.
    ''' </summary>
    Friend Shared Function BrisiGrupu(ByVal Grupa As String) As String
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim res As String = ""
        Try
            res = cl.Brisi_ArtikliGrupe(gFirmaGUID, Grupa)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(res) Then
                If res.StartsWith("ERROR:") Then
                    ErrorMessage(res)
                Else
                    Dim sb As New Text.StringBuilder
                    For Each kod As String In res.Split("|"c)
                        sb.AppendLine(" - " & LR(CInt(kod), -1))
                    Next
                    WarningMessage(LR(432, -1) & vbCrLf & sb.ToString & vbCrLf & LR(433, -1))
                End If
                ThreadPool.QueueUserWorkItem(AddressOf QueueGrupeArtikala, 2)
            Else
                Dim row As DataRow = cacheGrupeArtikala.Rows.Find(Grupa)
                If row IsNot Nothing Then cacheGrupeArtikala.Rows.Remove(row)
                cacheGrupeArtikala.AcceptChanges()
                WriteCacheXML_Async(cacheGrupeArtikala, "tblArtGrupe", Now)
            End If
        Catch ex As Exception
            res = ex.Message
            GlobalServiceMessage("classArtikliKategorije-BrisiGrupu", ex.ToString)
        End Try
        Return res
    End Function
#End Region

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheGrupeArtikala_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueGrupeArtikala(ByVal Tip As Integer)
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheGrupeArtikala_Tip = Tip

        If cacheGrupeArtikala_Tip = 3 Then
            cacheGrupeArtikala = ReadCacheXML("tblArtGrupe")
            If cacheGrupeArtikala IsNot Nothing Then
                Constructor_GrupeArtikala()
                cacheGrupeArtikala_Nacin = 1
                Exit Sub
            Else
                cacheGrupeArtikala_Tip = 1
                cacheGrupeArtikala_Nacin = 0
                cacheGrupeArtikala_Constructed = False
            End If
        End If

        If cacheGrupeArtikala_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheGrupeArtikala_Tip = 1
            cacheGrupeArtikala = ReadCacheXML("tblArtGrupe")
            If cacheGrupeArtikala IsNot Nothing Then
                cacheGrupeArtikala_Tip = 2
                Constructor_GrupeArtikala()
            Else
                cacheGrupeArtikala_Constructed = False
            End If
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheGrupeArtikala_Constructed = True
            Exit Sub
        End If

        If cacheGrupeArtikala_Tip = 4 AndAlso cacheGrupeArtikala_Nacin = 2 Then
            Exit Sub
        ElseIf cacheGrupeArtikala_Tip = 4 Then
            cacheGrupeArtikala_Tip = 1
        End If

        cacheGrupeArtikala_Nacin = 2

        Dim dfDateTime As Date = Nothing, dql As String = ""
        If cacheGrupeArtikala_Tip = 2 Then
            dfDateTime = cacheGrupeArtikala_Datum
            dql = Del_CheckSum_Create(cacheGrupeArtikala, "AGP_ID", "AGP")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            byteResult = proxyRefreshByte.Refresh_GrupeArtikala(gFirmaGUID, dfDateTime, cacheGrupeArtikala_Tip, dql, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("AGP_ID")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("AGP_ID")}

            If cacheGrupeArtikala_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheGrupeArtikala.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheGrupeArtikala.Rows(i)("AGP_ID")) Then
                        cacheGrupeArtikala.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            If cacheGrupeArtikala_Constructed = False Then
                cacheGrupeArtikala = Nothing
                cacheGrupeArtikala = dsSet.Tables(0).Copy
                Constructor_GrupeArtikala()
                refetch = True
            Else
                If cacheGrupeArtikala_Tip = 1 Then
                    cacheGrupeArtikala.Rows.Clear()
                    Try
                        cacheGrupeArtikala.Merge(dsSet.Tables(0).Copy)
                        For i = cacheGrupeArtikala.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheGrupeArtikala.Columns(i).ColumnName) Then
                                cacheGrupeArtikala.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheGrupeArtikala = Nothing
                        cacheGrupeArtikala = dsSet.Tables(0).Copy
                        Constructor_GrupeArtikala()
                    End Try
                    refetch = True
                Else
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheGrupeArtikala.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueGrupeArtikala(1)
                            Exit Sub
                        End Try
                        For i = cacheGrupeArtikala.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheGrupeArtikala.Columns(i).ColumnName) Then
                                cacheGrupeArtikala.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                cacheGrupeArtikala_Datum = dfDateTimeTemp
            Catch
                cacheGrupeArtikala_Datum = Now
            End Try

            If refetch = True Then
                WriteCacheXML(cacheGrupeArtikala, "tblArtGrupe", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Grupe artikala")
        End If

    End Sub
    ''' <summary>
    ''' The key on AGP_ID is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_GrupeArtikala()
        Try
            cacheGrupeArtikala.PrimaryKey = New DataColumn() {cacheGrupeArtikala.Columns("AGP_ID")}
        Catch ex As Exception
            MsgBox("Constructor GrupeArtikala " & ex.Message)
        End Try
        cacheGrupeArtikala_Constructed = True
    End Sub
End Class
