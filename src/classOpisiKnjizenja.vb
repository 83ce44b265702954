Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' Posting descriptions of the general ledger: the shared cache cacheOpisi ("tblOpisi", key
''' OP_ID) refreshed through CloudRefreshByte, saved and deleted through CloudSifrarnici, and the
''' list of descriptions for the posting forms' MRU boxes.
''' </summary>
Public Class classOpisiKnjizenja

    Public Shared cacheOpisi As New DataTable, cacheOpisi_Constructed As Boolean = False, cacheOpisi_Datum As Date, cacheOpisi_Tip As Integer = 0, cacheOpisi_Nacin As Int16 = 0

    ''' <summary>
    ''' Saves the row and waits for the answer; a new row gets the ID the service assigned and
    ''' joins the cache. A refused save shows the service's message and rolls an edit back.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim RV As Boolean = True
        Dim cl As New CloudSifrarnici.CloudSifrarniciClient()
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim poruka As String = ""
        Dim tmpID As Integer = 0
        Try
            Dim ID As Integer = cl.Snimi_OPIS(gFirmaGUID, isNew, Drow_DS(drow, False), poruka, tmpID)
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
                If isNew Then
                    drow("OP_ID") = ID
                    cacheOpisi.Rows.Add(drow)
                End If
                cacheOpisi.AcceptChanges()
                WriteCacheXML_Async(cacheOpisi, "tblOpisi", Now)
            End If
        Catch ex As Exception
            RV = False
            If Not isNew Then drow.RejectChanges()
            GlobalServiceMessage("classOpisiKnjizenja-Snimi", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>
    ''' Deletes the description on the service and returns its answer: empty when deleted (the
    ''' caller then drops the cache row), otherwise the reason, which is also shown.
    ''' </summary>
    Friend Shared Function Brisi(ByVal ID As Integer) As String
        Dim cl As New CloudSifrarnici.CloudSifrarniciClient()
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim res As String = ""
        Try
            res = cl.Brisi_OPIS(gFirmaGUID, ID)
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
                ThreadPool.QueueUserWorkItem(AddressOf QueueOpisi, 2)
            End If
        Catch ex As Exception
            res = ex.Message
            GlobalServiceMessage("classOpisiKnjizenja-Brisi", ex.ToString)
        End Try
        Return res
    End Function

    ''' <summary>Fills the MRU box with the active descriptions, in alphabetical order.</summary>
    Friend Shared Sub PopulateMRUOpisi(ByVal mru As DevExpress.XtraEditors.MRUEdit)
        mru.Properties.Items.Clear()
        If cacheOpisi Is Nothing Then Exit Sub
        Dim dv As New DataView(cacheOpisi)
        dv.RowFilter = "OP_Aktivno <> 0"
        dv.Sort = "OP_OPIS"
        For Each r As DataRowView In dv
            mru.Properties.Items.Add(NullToPrazno(r("OP_OPIS")))
        Next
        dv.Dispose()
    End Sub

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheOpisi_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueOpisi(ByVal Tip As Integer)
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheOpisi_Tip = Tip

        If cacheOpisi_Tip = 3 Then
            cacheOpisi = ReadCacheXML("tblOpisi")
            If cacheOpisi IsNot Nothing Then
                Constructor_Opisi()
                cacheOpisi_Nacin = 1
                Exit Sub
            Else
                cacheOpisi_Tip = 1
                cacheOpisi_Nacin = 0
                cacheOpisi_Constructed = False
            End If
        End If

        If cacheOpisi_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheOpisi_Tip = 1
            cacheOpisi = ReadCacheXML("tblOpisi")
            If cacheOpisi IsNot Nothing Then
                cacheOpisi_Tip = 2
                Constructor_Opisi()
            Else
                cacheOpisi_Constructed = False
            End If
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheOpisi_Constructed = True
            Exit Sub
        End If

        If cacheOpisi_Tip = 4 AndAlso cacheOpisi_Nacin = 2 Then
            Exit Sub
        ElseIf cacheOpisi_Tip = 4 Then
            cacheOpisi_Tip = 1
        End If

        cacheOpisi_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cacheOpisi_Tip = 2 Then
            dfDateTime = cacheOpisi_Datum
            Del_CheckSum_Create(cacheOpisi, "OP_ID", "OP")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            byteResult = proxyRefreshByte.Refresh_OPIS(gFirmaGUID, dfDateTime, cacheOpisi_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("OP_ID")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("OP_ID")}

            If cacheOpisi_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheOpisi.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheOpisi.Rows(i)("OP_ID")) Then
                        cacheOpisi.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            If cacheOpisi_Constructed = False Then
                cacheOpisi = Nothing
                cacheOpisi = dsSet.Tables(0).Copy
                Constructor_Opisi()
                refetch = True
            Else
                If cacheOpisi_Tip = 1 Then
                    cacheOpisi.Rows.Clear()
                    Try
                        cacheOpisi.Merge(dsSet.Tables(0).Copy)
                        For i = cacheOpisi.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheOpisi.Columns(i).ColumnName) Then
                                cacheOpisi.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheOpisi = Nothing
                        cacheOpisi = dsSet.Tables(0).Copy
                        Constructor_Opisi()
                    End Try
                    refetch = True
                Else
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheOpisi.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueOpisi(1)
                            Exit Sub
                        End Try
                        For i = cacheOpisi.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheOpisi.Columns(i).ColumnName) Then
                                cacheOpisi.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                cacheOpisi_Datum = dfDateTimeTemp
            Catch
                cacheOpisi_Datum = Now
            End Try

            If refetch = True Then
                WriteCacheXML(cacheOpisi, "tblOpisi", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Opisi knjizenja")
        End If

    End Sub
    ''' <summary>
    ''' The key on OP_ID is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_Opisi()
        Try
            cacheOpisi.PrimaryKey = New DataColumn() {cacheOpisi.Columns("OP_ID")}
        Catch ex As Exception
            MsgBox("Constructor Opisi " & ex.Message)
        End Try
        cacheOpisi_Constructed = True
    End Sub
End Class
