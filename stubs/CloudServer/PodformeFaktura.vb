' Stand-in cloud server: the answers of the wholesale invoice screen's sub-dialogs, worked out from the kept rows.
' The output check (FaktureKontrolaIzlaza) and the pro-formas' status dialog: PromjeniStatusPredracuna keeps the status
' sent as the kept header's RMZ_ISPORUKA_STATUS (the column the status dialog sets on its caller's rows).
' The invoices of a buyer (FaktureSCHPregledForm), of the warehouse and buyer sent, dated up to the day sent: those that can
' be reversed (ListaIzdatihFakturaZaMoguciStornoZaPartnera) are the issued ones with a fiscal receipt's number (RMZ_BF, given
' as BrojFiskalnogIsjecka, which the pick hands back); the advance invoices (ListaAvansnihFakturaZaPartnera, their count
' PostojiLiAvansnaFaktura) are those of Avansne.vb not yet reversed (RMZ_OTAC_ID 0), each as ID, number, date and amount.
' An invoice's lines from a calculation (ResponseForm "Fakture_Kalkulacije"): the kept calculations (kinds 6x) of the warehouse
' sent with their supplier's name (Prijenosnice_PopulateKalkulacijeZaSerivs); the lines picked (SIFRA, KOLICINA, NC, VPC,
' MPC, ROK) kept as the invoice's lines, their amounts the quantity times VPC and MPC (Faktura_iz_Kalkulacije).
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
            Case "Prijenosnice_PopulateKalkulacijeZaSerivs"
                Dim t As New DataTable("Kalkulacije")
                For Each k In {"RMZ_ID", "RMZ_DOK", "RMZ_DATDOK", "P_NAZIV"}
                    t.Columns.Add(k, If(k = "RMZ_ID", GetType(Integer), If(k = "RMZ_DATDOK", GetType(Date), GetType(String))))
                Next
                SyncLock _lock
                    For Each z In RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "RMZ_VD").StartsWith("6") AndAlso Tekst(r, "RMZ_SKLADISTE") = Convert.ToString(ulaz("ID"))).OrderBy(Function(r) CInt(r("RMZ_ID")))
                        t.Rows.Add(z("RMZ_ID"), z("RMZ_DOK"), z("RMZ_DATDOK"), Tekst(Red(firma, "Partneri", "P_SIFRA", z("RMZ_PARTNER")), "P_NAZIV"))
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
            Case "Faktura_iz_Kalkulacije"
                Dim n = 0
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim stavke = RobnaTabela(ds, "tblRMSta")
                    Dim broj = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                    For Each r As DataRow In CType(ulaz("DTStavke"), DataTable).Rows
                        Dim s = stavke.NewRow()
                        Dim v = Sub(k As String, x As Object) If stavke.Columns.Contains(k) Then s(k) = x
                        s(0) = NajveciId(ds) + 1 : s("RMZ_ID") = CInt(ulaz("uZagID"))
                        v("RMS_SIFRA", r("SIFRA")) : v("RMS_IZLAZ", broj(r, "KOLICINA")) : v("RMS_NC", broj(r, "NC")) : v("RMS_VPC", broj(r, "VPC")) : v("RMS_MPC", broj(r, "MPC"))
                        v("RMS_IZLAZVPV", broj(r, "KOLICINA") * broj(r, "VPC")) : v("RMS_IZLAZMPV", broj(r, "KOLICINA") * broj(r, "MPC"))
                        v("RMS_IZLAZPOREZV", broj(r, "KOLICINA") * (broj(r, "MPC") - broj(r, "VPC"))) : v("RMS_ROK", r("ROK"))
                        stavke.Rows.Add(s)
                        n += 1
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", ""}, {"odgovor", n}})
        End Select
        Return Nothing
    End Function

End Class
