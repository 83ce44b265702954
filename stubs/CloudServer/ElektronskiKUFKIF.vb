' Stand-in cloud server: the VAT books' prints (KnjigePDV.vb) as the electronic KUF/KIF and the KIF's columns read them.
' The electronic KUF/KIF (GKElektroKUFKIF) reads the VAT book's print (KUFKIF_Standard) with "%" for the book and the
' order type (all, as "%" of the book already is) and reads, beside F01-F11, the columns it names of each row's ledger
' line (GKM_OPIS, GKM_PDVKNJIGA, GKM_DATNALOG, GKM_VN, GKM_NALOG, GKM_DUGUJE, GKM_GRADID, GKM_GALRANIA2, GKM_OPOMENA2)
' and of its partner (G_GRADIME, P_ULICA, P_PIB_LK, P_JIB, P_USISTEMUPDV, P_TIP, DRZAVA_ID: the country of the
' partner's city's canton, 1 the home country when not kept, as classMojaFirma's DrzavaID), and TD (empty: the screen
' sets it). KIF's F10_PR-F13_PR are named nowhere and are not given. The KIF's (and the extended KIF's) F07 internal
' invoices, F08 exports and F09 other exempt supplies (GKKUFKIFReport's headings) hold the invoice's amount (F06) when
' its line's VAT book is that one: 1979 internal, 1977 export, 1992 exempt (the books RMUpitnaImportExcel names).
Partial Public Class Store

    ''' <summary>The VAT book's print with the electronic book's columns and the KIF's kinds, or Nothing for any other operation.</summary>
    Private Function GK3(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name <> "KUFKIF_Standard" AndAlso op.Name <> "KIF_Prosireni" Then Return Nothing
        Dim kif = op.Name = "KIF_Prosireni" OrElse Convert.ToString(ulaz("KUFKIF")) <> "KUF"
        Dim vn = If(kif OrElse Convert.ToString(ulaz("VN")) = "%", "", Convert.ToString(ulaz("VN")))
        Dim knjiga = Convert.ToString(ulaz("Knjiga")), od = CDate(ulaz("OdDat")), doDat = CDate(ulaz("DoDat"))
        Dim kopija = New Dictionary(Of String, Object)(ulaz) : kopija("VN") = vn
        Dim odgovor = IspisKnjigePDV(op, firma, kopija)
        Dim t = CType(odgovor(""), DataSet).Tables(0)
        ' The same lines, in the same order, as KnjigePDV.vb's RedoviKnjige made the rows from.
        Dim stavke = StavkePDV(firma, kif).Where(Function(r) CDate(r("GKM_DATNALOG")).Date >= od.Date AndAlso CDate(r("GKM_DATNALOG")).Date <= doDat.Date AndAlso
                                                      (knjiga = "" OrElse knjiga = "%" OrElse Convert.ToString(r("GKM_PDVKNJIGA")) = knjiga) AndAlso (vn = "" OrElse Convert.ToString(r("GKM_VN")) = vn)).
                                                OrderBy(Function(r) CDate(r("GKM_DATNALOG"))).ThenBy(Function(r) CInt(r("GKM_ID"))).ToList()
        Dim gk = {"GKM_OPIS", "GKM_PDVKNJIGA", "GKM_DOK", "GKM_DATNALOG", "GKM_VN", "GKM_NALOG", "GKM_DUGUJE", "GKM_GRADID", "GKM_GALRANIA2", "GKM_OPOMENA2"}
        Dim par = {"G_GRADIME", "P_ULICA", "P_PIB_LK", "P_JIB", "P_USISTEMUPDV", "P_TIP"}
        For Each k In gk.Concat(par).Concat({"DRZAVA_ID", "TD"})
            t.Columns.Add(k, If(k = "GKM_DATNALOG" OrElse k = "GKM_OPOMENA2", GetType(Date), If(k = "GKM_DUGUJE", GetType(Decimal), If(k = "GKM_PDVKNJIGA" OrElse k = "P_USISTEMUPDV" OrElse k = "DRZAVA_ID" OrElse k = "GKM_GRADID", GetType(Integer), GetType(String)))))
        Next
        For i = 0 To Math.Min(t.Rows.Count, stavke.Count) - 1
            Dim r = stavke(i), n = t.Rows(i)
            For Each k In gk.Where(Function(c) r.Table.Columns.Contains(c) AndAlso Not IsDBNull(r(c)) AndAlso Convert.ToString(r(c)) <> "")
                n(k) = r(k)
            Next
            If IsDBNull(n("GKM_PDVKNJIGA")) Then n("GKM_PDVKNJIGA") = 0
            Dim p = Red(firma, "Partneri", "P_SIFRA", r("GKM_PARTNER"))
            For Each k In par
                n(k) = If(k = "P_USISTEMUPDV", CObj(If(Tekst(p, k) = "" OrElse Tekst(p, k) = "False", 0, If(Tekst(p, k) = "True", 1, CInt(Tekst(p, k))))), Tekst(p, k))
            Next
            Dim grad = If(Tekst(p, "P_GRADID") = "", Nothing, Red(firma, "Gradovi", "GRAD_ID", Tekst(p, "P_GRADID")))
            Dim kanton = If(grad Is Nothing, Nothing, Red(firma, "Kantoni", "KANTON_ID", Tekst(grad, "KANTON_ID")))
            n("DRZAVA_ID") = If(Tekst(kanton, "DRZAVA_ID") = "", 1, CInt(Tekst(kanton, "DRZAVA_ID")))
            n("TD") = ""
            If kif Then
                Dim b = CInt(n("GKM_PDVKNJIGA")), kolona = If(b = 1979, "F07", If(b = 1977, "F08", If(b = 1992, "F09", "")))
                If kolona <> "" Then n(kolona) = n("F06")
            End If
        Next
        Return odgovor
    End Function

End Class
