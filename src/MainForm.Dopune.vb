' Members of MainForm that its other pieces use but none declares.

Partial Public Class MainForm

    ''' <summary>
    ''' The shops' promotions (tblSkladAkcije, the first column the key), kept beside the other shop
    ''' caches that the refresh loads and clears.
    ''' </summary>
    Friend Shared cacheSkladAkcije As New DataTable, cacheSkladAkcije_Constructed As Boolean = False

    ''' <summary>
    ''' Loads cacheSkladAkcije: first from its cache file; online, unless Tip is 3 and the file was
    ''' there, the whole list from the service (CloudRefreshByte Refresh_SkladAkcije, as the shop's
    ''' promotions screen reads it), which is then written back to the cache file.
    ''' </summary>
    Friend Shared Sub QueueSkladAkcije(ByVal Tip As Integer)
        Dim izFajla As DataTable = ReadCacheXML("tblSkladAkcije")
        If izFajla IsNot Nothing Then cacheSkladAkcije = izFajla
        If gOnlineOffLine = OnlineOffLine.OffLine OrElse (Tip = 3 AndAlso izFajla IsNot Nothing) Then
            cacheSkladAkcije_Constructed = True
            Exit Sub
        End If

        Dim sMessage As String = String.Empty
        Dim podaci As Byte() = Nothing
        Dim ws As CloudRefreshByte.CloudRefreshByteClient = Prijavi(New CloudRefreshByte.CloudRefreshByteClient, "CloudRefreshByte")
        Try
            podaci = ws.Refresh_SkladAkcije(gFirmaGUID, sMessage)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            sMessage = ex.ToString
        End Try

        If String.IsNullOrEmpty(sMessage) AndAlso podaci IsNot Nothing Then
            Dim ds As DataSet = UnZip_MS_HDD(New IO.MemoryStream(podaci))
            If ds.Tables.Count > 0 Then
                cacheSkladAkcije = ds.Tables(0).Copy
                cacheSkladAkcije.PrimaryKey = New DataColumn() {cacheSkladAkcije.Columns(0)}
                WriteCacheXML(cacheSkladAkcije, "tblSkladAkcije", Now)
            End If
        End If
        cacheSkladAkcije_Constructed = True
    End Sub

End Class
