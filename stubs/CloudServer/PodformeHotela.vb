' Stand-in cloud server: the answers of sub-dialogs opened only from other screens, worked out from the kept rows.
' The hotel journal's "stays > invoices" link (HotelFakturePovezi): the property's kept stays (family "Posjete") with the
' invoice they are linked to (FP_PopulateGridDnevnik), the hotel warehouse's kept invoices (Roba.vb's headers,
' FP_PopulateGridFakture), and the link (FP_Povezi: the invoice's id kept on the stay as POSS_FAKTURA_ID). The visit
' window's guest browse (PosjeteSingleBrowse): the kept stays; its reservation copy (PosjeteMaster: Master_PopulateGrid, the
' property's kept rooms; CopyRez_Snimi, the stay copied under the next id into each chosen room).
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme4(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        Select Case op.Name
            Case "FP_PopulateGridDnevnik"
                Dim t As New DataTable("Dnevnik")
                For Each k In {"POSS_ID", "OdDatum", "DoDatum", "Osoba", "BrojSobe", "POSS_SOB_TIP", "POSS_SOB_KAT", "POSS_FAKTURA_ID"}
                    t.Columns.Add(k, If(k = "POSS_ID", GetType(Integer), If(k.EndsWith("Datum"), GetType(Date), GetType(String))))
                Next
                SyncLock _lock
                    Dim sobe = Redovi(Kept(firma, "Sobe", False))
                    For Each p In Redovi(Kept(firma, "Posjete", False)).Where(Function(r) s(r("POSS_OBJEKATID")) = s(ulaz("ObjekatID")))
                        Dim dan = Function(bor As String, rez As String) If(IsDBNull(p(bor)), p(rez), p(bor))
                        t.Rows.Add(p("POSS_ID"), dan("POSS_ODBOR", "POSS_ODREZ"), dan("POSS_DOBOR", "POSS_DOREZ"), p("POSS_OSOBAIME"),
                                   sobe.Where(Function(x) s(x("ID")) = s(p("POSS_SOB_ID"))).Select(Function(x) s(x("Broj"))).FirstOrDefault(),
                                   p("POSS_SOB_TIP"), p("POSS_SOB_KAT"), If(p.Table.Columns.Contains("POSS_FAKTURA_ID"), p("POSS_FAKTURA_ID"), DBNull.Value))
                    Next
                End SyncLock
                Dim ds As New DataSet(op.Name) : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "FP_PopulateGridFakture"
                Dim ds As New DataSet(op.Name)
                SyncLock _lock
                    Dim zag = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
                    Dim t = zag.Clone()
                    For Each r In zag.Rows.Cast(Of DataRow)().Where(Function(x) s(x("RMZ_SKLADISTE")) = s(ulaz("SkladID")))
                        t.ImportRow(r)
                    Next
                    ds.Tables.Add(t)
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "PosjeteSingleBrowse"
                ' The visit window's guest browse: the kept stays, whose guest, address and document fill a new stay.
                Dim ds As New DataSet(op.Name)
                SyncLock _lock
                    Dim posjete = Kept(firma, "Posjete", False)
                    ds.Tables.Add(If(posjete Is Nothing OrElse posjete.Tables.Count = 0, New DataTable("Posjete"), posjete.Tables(0).Copy()))
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "Master_PopulateGrid"
                ' The visit's master window: the property's kept rooms.
                Dim t As New DataTable("Sobe")
                For Each k In {"SOB_ID", "SOB_BROJ", "SOB_TIPID", "SOB_KATEGORIJAID"}
                    t.Columns.Add(k, If(k = "SOB_ID", GetType(Integer), GetType(String)))
                Next
                SyncLock _lock
                    For Each r In Redovi(Kept(firma, "Sobe", False)).Where(Function(x) s(x("ObjekatID")) = s(ulaz("ObjekatID"))).OrderBy(Function(x) s(x("Broj")))
                        t.Rows.Add(r("ID"), r("Broj"), r("Tip"), r("Kat"))
                    Next
                End SyncLock
                Dim ds As New DataSet(op.Name) : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "CopyRez_Snimi"
                ' The reservation copied: the stay FromID again, under the next id, in each room of ChildSobeIDS.
                SyncLock _lock
                    Dim tp = Kept(firma, "Posjete", True).Tables(0)
                    Dim izvor = tp.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) s(r("POSS_ID")) = s(ulaz("FromID")))
                    If izvor Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "Boravak " & s(ulaz("FromID")) & " ne postoji."}}
                    For Each soba In s(ulaz("ChildSobeIDS")).Split({","c}, StringSplitOptions.RemoveEmptyEntries)
                        Dim n = tp.NewRow()
                        n.ItemArray = izvor.ItemArray
                        n("POSS_ID") = tp.Rows.Cast(Of DataRow)().Max(Function(r) CInt(r("POSS_ID"))) + 1
                        n("POSS_SOB_ID") = CInt(soba)
                        tp.Rows.Add(n)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "FP_Povezi"
                SyncLock _lock
                    Dim p = Redovi(Kept(firma, "Posjete", False)).FirstOrDefault(Function(r) s(r("POSS_ID")) = s(ulaz("POSS_ID")))
                    If p Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "Boravak " & s(ulaz("POSS_ID")) & " ne postoji."}}
                    If Not p.Table.Columns.Contains("POSS_FAKTURA_ID") Then p.Table.Columns.Add("POSS_FAKTURA_ID", GetType(Integer))
                    p("POSS_FAKTURA_ID") = ulaz("FakturaID")
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
        End Select
        Return Nothing
    End Function

End Class
