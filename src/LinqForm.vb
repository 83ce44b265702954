''' <summary>
''' Left-joins cached policy rows to cached partner rows by manufacturer code and shows the result
''' in the grid; a shared helper turns an object array into a one-row table.
''' </summary>
Public Class LinqForm

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Group Join with DefaultIfEmpty keeps every policy row, and one with no matching partner
        ' gets an empty name.
        Dim politike = From pol In classPolitike.cachePolitike
                        Group Join par In classPartneri.cachePartneri
                        On pol.Field(Of String)("POL_PROIZVODJAC") Equals par.Field(Of String)("P_SIFRA")
                        Into Group
                        From par In Group.DefaultIfEmpty()
                        Select POL_ID = pol("POL_ID"), POL_PROIZVODJAC = pol("POL_PROIZVODJAC"), p_NAZIV = If(par Is Nothing, String.Empty, par("P_NAZIV"))

        Dim dt As New DataTable
        dt = query_to_DataTable(politike)
        DG.DataSource = dt
        dt.Dispose()

    End Sub

    Public Shared Function GetDataTableFromArray(ByVal array As Object()) As DataTable

        Dim dt As New DataTable()
        For i As Integer = 0 To array.Length - 1
            dt.Columns.Add("Column" & (i + 1).ToString(), GetType(Object))
        Next
        ' Passing True accepts changes, so the loaded row is Unchanged.
        dt.LoadDataRow(array, True)
        Return dt

    End Function

End Class
