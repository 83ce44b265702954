' Stand-in cloud server: an invoice's payment methods (the payment grid of FaktureForm, FUFaktureForm, table NP). The goods
' header's save (SaveZag, its xDT a table named NP, on a header that is not a work order, kind 95) keeps the table's rows for
' the saved header (RMZ_ID) in the family FakturaNP; CloudRM Faktura_NP gives back those of ZagID with the columns the
' screens' grids and saves name (NP_RMZ_ID, NP_ID, NP_NAZIV, RMZ_UPLATA, RMZ_ID), none for a header not saved.
Partial Public Class Store

    ''' <summary>The invoice's payment methods (Faktura_NP), or Nothing for any other operation.</summary>
    Private Function PlacanjaFakture(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name <> "Faktura_NP" Then Return Nothing
        Dim t As New DataTable("NP")
        t.Columns.Add("NP_RMZ_ID", GetType(Integer)) : t.Columns.Add("NP_ID", GetType(Integer)) : t.Columns.Add("NP_NAZIV")
        t.Columns.Add("RMZ_UPLATA", GetType(Decimal)) : t.Columns.Add("RMZ_ID", GetType(Integer))
        SyncLock _lock
            For Each r In Redovi(Kept(firma, "FakturaNP", False)).Where(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(ulaz("ZagID")))
                Dim n = t.NewRow()
                For Each c As DataColumn In t.Columns
                    If r.Table.Columns.Contains(c.ColumnName) AndAlso Convert.ToString(r(c.ColumnName)) <> "" Then n(c) = Convert.ChangeType(r(c.ColumnName), c.DataType, Globalization.CultureInfo.InvariantCulture)
                Next
                t.Rows.Add(n)
            Next
        End SyncLock
        Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", t}, {"sMessage", ""}})
    End Function

    ''' <summary>Keeps the payment methods an invoice's header save sends (xDT named NP) for the saved header, in place of those kept before.</summary>
    Private Sub PlacanjaFakturePamti(firma As String, zaglavlje As DataRow, xDT As Object)
        Dim np = TryCast(xDT, DataTable)
        If np Is Nothing OrElse np.TableName <> "NP" OrElse Not np.Columns.Contains("NP_ID") OrElse Convert.ToString(zaglavlje("RMZ_VD")) = "95" Then Return
        Dim ds = Kept(firma, "FakturaNP", True)
        If ds.Tables.Count = 0 Then
            Dim t = ds.Tables.Add("tblFakturaNP")
            For Each k In {"NP_RMZ_ID", "NP_ID", "NP_NAZIV", "RMZ_UPLATA", "RMZ_ID"}
                t.Columns.Add(k, If(k = "NP_NAZIV", GetType(String), If(k = "RMZ_UPLATA", GetType(Decimal), GetType(Integer))))
            Next
        End If
        Dim tabela = ds.Tables(0)
        Dim id = CInt(zaglavlje("RMZ_ID"))
        For Each r In tabela.Select("RMZ_ID = " & id)
            tabela.Rows.Remove(r)
        Next
        Dim sljedeci = If(tabela.Rows.Count = 0, 0, tabela.Rows.Cast(Of DataRow)().Max(Function(x) CInt(x("NP_RMZ_ID"))))
        For Each r As DataRow In np.Rows
            If r.RowState = DataRowState.Deleted OrElse IsDBNull(r("NP_ID")) Then Continue For
            sljedeci += 1
            tabela.Rows.Add(sljedeci, r("NP_ID"), If(np.Columns.Contains("NP_NAZIV"), r("NP_NAZIV"), DBNull.Value), If(np.Columns.Contains("RMZ_UPLATA") AndAlso Not IsDBNull(r("RMZ_UPLATA")), r("RMZ_UPLATA"), 0D), id)
        Next
    End Sub

End Class
