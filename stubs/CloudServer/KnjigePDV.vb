' Stand-in cloud server: the prints of the VAT books, computed from the ledger lines that carry VAT (Knjizenje.vb's
' StavkePDV: the customers' accounts for KIF, the suppliers' for KUF) whose order date is in the period. The standard
' print (KUFKIF_Standard, GKKUFKIFReport) has the columns its headings name: F01 the row's number, F02 the invoice's
' number, F03 its date, F04 the partner's name, F05 his tax number; KUF: F06 the amount without VAT, F07 with it, F08
' the farmers' lump sum, F09 the VAT in the invoice, F10 the deductible, F11 the non-deductible VAT; KIF: F06 the
' invoice's amount, F07 internal invoices, F08 exports, F09 other exempt supplies, F10 the base, F11 the VAT; F27 the
' VAT in the ledger (the input VAT account's debit, the output VAT account's credit, of the period). The extended KIF
' (KIF_Prosireni, GKKIFProsireniReport) has the same rows (F12, F13, named nowhere, zero), the income accounts' (6...)
' credit of the period (GKM_KONTO, SESTICA) and the output VAT account's (F47).
Partial Public Class Store

    ''' <summary>The answer of a VAT book print, or Nothing for any other operation.</summary>
    Private Function IspisKnjigePDV(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "KUFKIF_Standard"
                Dim kuf = Convert.ToString(ulaz("KUFKIF")) = "KUF"
                ' KIF sends a flag where KUF sends the order type (GKKUFKIFForm.Printaj): only KUF's is a filter.
                Dim vn = If(kuf, Convert.ToString(ulaz("VN")), "")
                Dim ds As New DataSet("RMIzvjestaji")
                ds.Tables.Add(RedoviKnjige(firma, Not kuf, CDate(ulaz("OdDat")), CDate(ulaz("DoDat")), Convert.ToString(ulaz("Knjiga")), vn))
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            Case "KIF_Prosireni"
                Dim od = CDate(ulaz("OdDat")), doDat = CDate(ulaz("DoDat"))
                Dim ds As New DataSet("RMIzvjestaji")
                Dim t = RedoviKnjige(firma, True, od, doDat, Convert.ToString(ulaz("Knjiga")), "")
                t.Columns.Add("F12", GetType(Decimal)) : t.Columns.Add("F13", GetType(Decimal))
                For Each r As DataRow In t.Rows
                    r("F12") = 0D : r("F13") = 0D
                Next
                ds.Tables.Add(t)
                Dim prihodi = ds.Tables.Add("Prihodi")
                prihodi.Columns.Add("GKM_KONTO") : prihodi.Columns.Add("SESTICA", GetType(Decimal))
                For Each g In StavkePerioda(firma, od, doDat).Where(Function(r) Convert.ToString(r("GKM_KONTO")).StartsWith("6")).GroupBy(Function(r) Convert.ToString(r("GKM_KONTO"))).OrderBy(Function(x) x.Key)
                    prihodi.Rows.Add(g.Key, g.Sum(Function(r) Iznos(r, "GKM_POTRAZUJE") - Iznos(r, "GKM_DUGUJE")))
                Next
                ds.Tables.Add("PDV").Columns.Add("F47", GetType(Decimal))
                ds.Tables("PDV").Rows.Add(PDVuKnjizi(firma, True, od, doDat))
                Return New Dictionary(Of String, Object) From {{"", ds}, {"OdDat", od}, {"sMessage", ""}}
        End Select
        Return Nothing
    End Function

    ''' <summary>The ledger lines whose order date is in the period.</summary>
    Private Function StavkePerioda(firma As String, od As Date, doDat As Date) As List(Of DataRow)
        Return Knjizenja(firma, New Dictionary(Of String, String)).Where(Function(r) CDate(r("GKM_DATNALOG")).Date >= od.Date AndAlso CDate(r("GKM_DATNALOG")).Date <= doDat.Date).ToList()
    End Function

    ''' <summary>The VAT in the ledger of the period: the output VAT account's credit (KIF) or the input VAT account's debit (KUF).</summary>
    Private Function PDVuKnjizi(firma As String, kif As Boolean, od As Date, doDat As Date) As Decimal
        Dim konto = If(kif, Tekst(Red(firma, "MojaFirma", Nothing, Nothing), "KontoIzlazniPDV"), KontoPretporeza(firma))
        Dim stavke = StavkePerioda(firma, od, doDat).Where(Function(r) Convert.ToString(r("GKM_KONTO")) = konto)
        Return If(kif, stavke.Sum(Function(r) Iznos(r, "GKM_POTRAZUJE") - Iznos(r, "GKM_DUGUJE")), stavke.Sum(Function(r) Iznos(r, "GKM_DUGUJE") - Iznos(r, "GKM_POTRAZUJE")))
    End Function

    ''' <summary>The rows of a VAT book's print (table KUFKIF) of the period, of the book (Knjiga, "%" all) and order type (VN, "" all).</summary>
    Private Function RedoviKnjige(firma As String, kif As Boolean, od As Date, doDat As Date, knjiga As String, vn As String) As DataTable
        Dim t As New DataTable("KUFKIF")
        For Each k In {"F01", "F02", "F03", "F04", "F05", "F06", "F07", "F08", "F09", "F10", "F11", "F27", "MJESEC"}
            t.Columns.Add(k, If(k = "F03", GetType(Date), If(k = "F01" OrElse k = "MJESEC", GetType(Integer), If(k = "F02" OrElse k = "F04" OrElse k = "F05", GetType(String), GetType(Decimal)))))
        Next
        Dim pdvKnjige = PDVuKnjizi(firma, kif, od, doDat)
        Dim stavke = StavkePDV(firma, kif).Where(Function(r) CDate(r("GKM_DATNALOG")).Date >= od.Date AndAlso CDate(r("GKM_DATNALOG")).Date <= doDat.Date AndAlso
                                                      (knjiga = "" OrElse knjiga = "%" OrElse Convert.ToString(r("GKM_PDVKNJIGA")) = knjiga) AndAlso (vn = "" OrElse Convert.ToString(r("GKM_VN")) = vn)).
                                                OrderBy(Function(r) CDate(r("GKM_DATNALOG"))).ThenBy(Function(r) CInt(r("GKM_ID")))
        Dim broj = 0
        For Each r In stavke
            broj += 1
            Dim p = Red(firma, "Partneri", "P_SIFRA", r("GKM_PARTNER"))
            Dim bruto = Math.Abs(Iznos(r, "GKM_DUGUJE") - Iznos(r, "GKM_POTRAZUJE")), pdv = Iznos(r, "GKM_PDVIZNOS")
            Dim n = t.NewRow()
            n("F01") = broj : n("F02") = r("GKM_DOK") : n("F03") = r("GKM_DATDOK") : n("F04") = Tekst(p, "P_NAZIV") : n("F05") = Tekst(p, "P_JIB")
            If kif Then
                n("F06") = bruto : n("F07") = 0D : n("F08") = 0D : n("F09") = 0D : n("F10") = Iznos(r, "GKM_PDVOSNOVICAIZLAZ") : n("F11") = pdv
            Else
                ' The non-deductible VAT is what the gross holds over the base and the deductible VAT.
                Dim osnovica = Iznos(r, "GKM_PDVOSNOVICAULAZ")
                n("F06") = osnovica : n("F07") = bruto : n("F08") = 0D : n("F09") = bruto - osnovica : n("F10") = pdv : n("F11") = bruto - osnovica - pdv
            End If
            n("F27") = pdvKnjige : n("MJESEC") = CDate(r("GKM_DATNALOG")).Month
            t.Rows.Add(n)
        Next
        Return t
    End Function

End Class
