' Stand-in cloud server: the IQVIA export's answers (ZENDELOR: the customers' contracts' Export IQVIA, UpitnaDatumiForm
' 3000; CloudRMServisi8 *_FZO), from what was kept. The company is the distributor; its code (DIST CODE) is its JIB.
' Supplier_FZO: the company's record (MojaFirma: name, address, city, ZIP, JIB, PIB). Products_FZO: the kept articles
' that have an FZO code (ART_FZO), by their code, with catalogue number, description (ART_HTMLOPIS), type, tariff, group's
' name, packaging and producer's name; no fund price is kept (empty). Customer_FZO: the kept partners, their street and
' city. ContractFile_FZO: the customers' contracts (UG_TIP 0) in force in the period (from UG_DATUMPOCETKA, else their
' date, to UG_ZAVRSETKA, none open), table Zaglavlja, and their items (LOT: UGS_NAPOMENA), table Stavke.
' PurchaseFile_FZO: the customers' purchases, the kept invoices (kinds 2x) dated in the period with their tender
' (RMZ_REAL_UGOVORID), table Zaglavlja, and their lines with discount, table Stavke.
Partial Public Class Store

    ''' <summary>The export's answer, or Nothing for any other operation.</summary>
    Private Function FZO(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudRMServisi8" OrElse Not op.Name.EndsWith("_FZO") Then Return Nothing
        Dim ds As New DataSet("IQVIA")
        Dim tabela = Function(ime As String, kolone As String()) As DataTable
                         Dim t = ds.Tables.Add(ime)
                         For Each k In kolone
                             t.Columns.Add(k, If(k.EndsWith(" DATE"), GetType(Date), GetType(String)))
                         Next
                         Return t
                     End Function
        Dim datum = Function(r As DataRow, k As String) If(Tekst(r, k) = "", CObj(DBNull.Value), CDate(r(k)))
        Dim od = If(ulaz.ContainsKey("datumOd"), CDate(ulaz("datumOd")).Date, Date.MinValue), doDat = If(ulaz.ContainsKey("datumDo"), CDate(ulaz("datumDo")).Date, Date.MaxValue)
        SyncLock _lock
            Dim firmaRed = Red(firma, "MojaFirma", Nothing, Nothing)
            Dim dist = Tekst(firmaRed, "JIB")
            Select Case op.Name
                Case "Supplier_FZO"
                    tabela("Supplier", {"DIST CODE", "DIST NAME", "DIST ADDRESS", "DIST CITY", "DIST ZIP", "DIST REG CODE", "DIST TAX CODE"}).Rows.Add(
                        dist, Tekst(firmaRed, "FirmaIme"), Tekst(firmaRed, "Adresa"), Tekst(firmaRed, "GradIme"), Tekst(firmaRed, "ZIP"), dist, Tekst(firmaRed, "PIB"))
                Case "Products_FZO"
                    Dim t = tabela("Products", {"PRODUCT CODE", "PRODUCT NAME", "PRODUCT CAT NO", "PRODUCT DESCRIPTION", "PRODUCT TYPE", "PRODUCT TARIF", "PRODUCT GROUP", "PRODUCT PACKAGING", "MANUFACTURER", "FOND PRICE"})
                    For Each a In Redovi(Kept(firma, "Artikli", False)).Where(Function(x) Tekst(x, "ART_FZO").Trim() <> "")
                        t.Rows.Add(Tekst(a, "ART_SIFRA"), Tekst(a, "ART_NAZIV"), Tekst(a, "ART_KATBR"), Tekst(a, "ART_HTMLOPIS"), Tekst(a, "ART_VRSTA"), Tekst(a, "ART_TARIFA"),
                                   Tekst(Red(firma, "GrupeArtikala", "AGP_ID", Tekst(a, "ART_GRUPA")), "AGP_NAZIV"), Tekst(a, "ART_PAKOVANJE"), NazivPartnera(firma, Tekst(a, "ART_PROIZVID")), "")
                    Next
                Case "Customer_FZO"
                    Dim t = tabela("Customers", {"CUST CODE", "CUST NAME", "CUST ADDRESS", "CUST CITY"})
                    For Each p In Redovi(Kept(firma, "Partneri", False))
                        t.Rows.Add(Tekst(p, "P_SIFRA"), Tekst(p, "P_NAZIV"), Tekst(p, "P_ULICA"), Tekst(p, "G_GRADIME"))
                    Next
                Case "ContractFile_FZO"
                    Dim z = tabela("Zaglavlja", {"CONTRACT CODE", "CONTRACT NUMBER", "CONTRACT DATE", "CONTRACT TITLE", "CONTRACT DESCRIPTION", "CONTRACT END DATE", "CONTRACT STATUS", "DIST CODE", "CONTRACT VALUE"})
                    Dim s = tabela("Stavke", {"ITEM ID", "CONTRACT CODE", "PRODUCT CODE", "ITEM QUANTITY", "ITEM WHS PRICE", "ITEM RET PRICE", "ITEM LOT"})
                    For Each u In Redovi(Kept(firma, "TenderiZag", False)).Where(Function(x) Tekst(x, "UG_TIP") = "0" AndAlso Tekst(x, "UG_DATUMUGOVORA") <> "")
                        Dim pocetak = CDate(If(Tekst(u, "UG_DATUMPOCETKA") = "", u("UG_DATUMUGOVORA"), u("UG_DATUMPOCETKA"))).Date
                        If pocetak > doDat OrElse (Tekst(u, "UG_ZAVRSETKA") <> "" AndAlso CDate(u("UG_ZAVRSETKA")).Date < od) Then Continue For
                        z.Rows.Add(Tekst(u, "UG_ID"), Tekst(u, "UG_BROJUGOVORA"), datum(u, "UG_DATUMUGOVORA"), Tekst(u, "UG_NASLOV"), Tekst(u, "UG_NAPOMENA"), datum(u, "UG_ZAVRSETKA"), Tekst(u, "UG_STATUSUGOVORAID"), dist, Tekst(u, "UG_TOTALVRIJEDNOST"))
                        For Each i In Redovi(Kept(firma, "TenderiSta", False)).Where(Function(x) Tekst(x, "UG_ID") = Tekst(u, "UG_ID"))
                            s.Rows.Add(Tekst(i, "UGS_ID"), Tekst(i, "UG_ID"), Tekst(i, "UGS_SIFRA"), Tekst(i, "UGS_TRAZENAKOLICINA"), Tekst(i, "UGS_UGOVORENAVPC"), Tekst(i, "UGS_UGOVORENAMPC"), Tekst(i, "UGS_NAPOMENA"))
                        Next
                    Next
                Case "PurchaseFile_FZO"
                    Dim z = tabela("Zaglavlja", {"PURCHASE CODE", "PURCHASE NUMBER", "DIST CODE", "CUST CODE", "CONTRACT CODE", "PURCHASE DATE"})
                    Dim s = tabela("Stavke", {"PURCHASE CODE", "ITEM ID", "PRODUCT CODE", "PURCHASE QUANTITY", "PURCHASE PRICE", "PURCHASE VALUE", "PURCHASE DISCOUNT", "PURCHASE DISCOUNT VALUE"})
                    Dim robno = Kept(firma, "Robno", True)
                    For Each f In RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_VD").Length = 2 AndAlso Tekst(x, "RMZ_VD").StartsWith("2") AndAlso Tekst(x, "RMZ_DATDOK") <> "")
                        If CDate(f("RMZ_DATDOK")).Date < od OrElse CDate(f("RMZ_DATDOK")).Date > doDat Then Continue For
                        z.Rows.Add(Tekst(f, "RMZ_ID"), Tekst(f, "RMZ_DOK"), dist, Tekst(f, "RMZ_PARTNER"), If(Tekst(f, "RMZ_REAL_UGOVORID") = "0", "", Tekst(f, "RMZ_REAL_UGOVORID")), datum(f, "RMZ_DATDOK"))
                        For Each i In RobnaTabela(robno, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_ID") = Tekst(f, "RMZ_ID"))
                            s.Rows.Add(Tekst(i, "RMZ_ID"), Tekst(i, "RMS_ID"), Tekst(i, "RMS_SIFRA"), Tekst(i, "RMS_IZLAZ"), Tekst(i, "RMS_VPC"), Tekst(i, "RMS_IZLAZVPV"), Tekst(i, "RMS_POPUSTPOS"), Tekst(i, "RMS_POPUSTV"))
                        Next
                    Next
                Case Else
                    Return Nothing
            End Select
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ds}}
    End Function

End Class
