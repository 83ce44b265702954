' Stand-in cloud server: the answers of the wholesale invoice screen's sub-dialogs, worked out from the kept rows.
' The output check (FaktureKontrolaIzlaza) and the pro-formas' status dialog: PromjeniStatusPredracuna keeps the status
' sent as the kept header's RMZ_ISPORUKA_STATUS (the column the status dialog sets on its caller's rows).
' The invoices of a buyer (FaktureSCHPregledForm), of the warehouse and buyer sent, dated up to the day sent: those that can
' be reversed (ListaIzdatihFakturaZaMoguciStornoZaPartnera) are the issued ones with a fiscal receipt's number (RMZ_BF, given
' as BrojFiskalnogIsjecka, which the pick hands back); the advance invoices (ListaAvansnihFakturaZaPartnera, their count
' PostojiLiAvansnaFaktura) are those of Avansne.vb not yet reversed (RMZ_OTAC_ID 0), each as ID, number, date and amount.
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme6(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "PromjeniStatusPredracuna"
                SyncLock _lock
                    Dim zag = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
                    For Each r In zag.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_ID") = Convert.ToString(ulaz("ZagID")))
                        r("RMZ_ISPORUKA_STATUS") = CShort(ulaz("status"))
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "ListaIzdatihFakturaZaMoguciStornoZaPartnera", "ListaAvansnihFakturaZaPartnera", "PostojiLiAvansnaFaktura"
                Dim avansne = op.Name <> "ListaIzdatihFakturaZaMoguciStornoZaPartnera"
                Dim t As New DataTable("Fakture")
                For Each k In {"ID", "RMZ_DOK", "RMZ_DATDOK", If(avansne, "IZNOS", "BrojFiskalnogIsjecka")}
                    t.Columns.Add(k, If(k = "ID", GetType(Integer), If(k = "RMZ_DATDOK", GetType(Date), If(k = "IZNOS", GetType(Decimal), GetType(String)))))
                Next
                SyncLock _lock
                    Dim zaglavlja = If(avansne, AvansneZaglavlja(firma).Where(Function(r) Tekst(r, "RMZ_OTAC_ID") = "" OrElse Tekst(r, "RMZ_OTAC_ID") = "0"),
                                       RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "RMZ_BF").Trim() <> ""))
                    Dim stavke = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta")
                    Dim iznos = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                    For Each z In zaglavlja.Where(Function(r) Tekst(r, "RMZ_SKLADISTE") = Convert.ToString(ulaz("Skladiste")) AndAlso Tekst(r, "RMZ_PARTNER") = Convert.ToString(ulaz("zaPartnera")) AndAlso
                                                      Not IsDBNull(r("RMZ_DATDOK")) AndAlso CDate(r("RMZ_DATDOK")).Date <= CDate(ulaz("NaDan")).Date).OrderBy(Function(r) CInt(r("RMZ_ID")))
                        t.Rows.Add(z("RMZ_ID"), z("RMZ_DOK"), z("RMZ_DATDOK"),
                                   If(avansne, CObj(stavke.Select("RMZ_ID = " & CInt(z("RMZ_ID"))).Sum(Function(r) iznos(r, "RMS_IZLAZVPV") + iznos(r, "RMS_IZLAZPOREZV"))), z("RMZ_BF")))
                    Next
                End SyncLock
                If op.Name = "PostojiLiAvansnaFaktura" Then Return New Dictionary(Of String, Object) From {{"", CShort(t.Rows.Count)}}
                Dim ds As New DataSet(op.Name) : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
        End Select
        Return Nothing
    End Function

End Class
