' Members of classGKDnevni that its callers use but neither piece declares.

Partial Public Class classGKDnevni

    ''' <summary>
    ''' Posts one general ledger journal (VN, Nalog, DatNalog) through CloudGK Knjizi, the journal
    ''' handed over as one row FIELD1 VN, FIELD2 number, FIELD3 date, as the posting screens give
    ''' a journal; bKnjizi as the service takes it. sMessage gets the service's answer (empty when
    ''' it took the journal) or the error.
    ''' </summary>
    Friend Shared Sub Knjizi_Single(ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal bKnjizi As Boolean, ByRef sMessage As String)
        Dim dt As New DataTable("Proknjizeno")
        dt.Columns.Add("FIELD1", GetType(String))
        dt.Columns.Add("FIELD2", GetType(String))
        dt.Columns.Add("FIELD3", GetType(String))
        dt.Rows.Add(VN, Nalog, CStr(DatNalog))
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            client.Knjizi(gFirmaGUID, ds, bKnjizi, False, sMessage)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sMessage = ex.Message
            GlobalServiceMessage("classGKDnevni-Knjizi_Single", ex.ToString)
        End Try
    End Sub

End Class
