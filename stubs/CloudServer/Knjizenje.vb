' Stand-in cloud server: the posting of documents into the general ledger and the VAT books, computed from what the
' program kept. An outgoing invoice (the goods invoices of Knjizenje_Robno, the service invoices of FU_Knjizi) becomes an
' order of ledger lines (family GKStavke, as GKSingleShemaForm's KIF posting writes them): the buyer's account (the
' header's RMZ_KONTOPAR, else the company's KontoKupacBHPravno) debited with the gross and carrying the invoice's VAT
' (book, base, tax), each article's income account (ART_USLUGEPRIHOD) credited with its lines' net, and the company's
' output VAT account (KontoIzlazniPDV) with the tax. The VAT books (KUFKIF_PopulateGW_Byte) and the VAT return
' (PDVObrazac) are read from the ledger lines that carry VAT: the customers' accounts (type 152) for KIF, the
' suppliers' (153) for KUF.
Partial Public Class Store

    ''' <summary>The answer of a posting or VAT-book operation, or Nothing for any other operation.</summary>
    Private Function Knjizenje(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        ' The incoming invoices' posting and input VAT account (UlazneKnjizenje.vb).
        Dim ulazne = UlazneKnjizenje(op, firma, ulaz) : If ulazne IsNot Nothing Then Return ulazne
        ' The VAT books' prints (KnjigePDV.vb).
        Dim ispis = IspisKnjigePDV(op, firma, ulaz) : If ispis IsNot Nothing Then Return ispis
        Select Case op.Name
            Case "FU_Knjizi"
                Dim ids = Convert.ToString(ulaz("xNizFaktura")).Split(","c).Select(Function(s) s.Trim()).Where(Function(s) s <> "").Select(Function(s) CInt(s)).ToList()
                Proknjizi(firma, ids, Convert.ToString(ulaz("VN")), Convert.ToString(ulaz("Nalog")), CDate(ulaz("DatNalog")), Convert.ToString(ulaz("Opis")))
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "Knjizenje_Robno"
                ' Only the invoices (kinds 21-23) are posted here (the incoming invoices before, UlazneKnjizenje.vb); the
                ' other documents (calculations) are answered as any other operation.
                If Not {21, 22, 23}.Contains(CInt(ulaz("VD"))) Then Return Nothing
                Dim dokumenti = CType(ulaz("DTKnjizi"), DataTable)
                Dim ids = dokumenti.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("ID"))).ToList()
                Proknjizi(firma, ids, Convert.ToString(ulaz("VN")), Convert.ToString(ulaz("Nalog")), CDate(ulaz("DatumNaloga")), Convert.ToString(ulaz("Opis")))
                ' The posted documents go back as they were sent; the screen takes them off its list.
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", dokumenti.Copy()}, {"sMessage", ""}})
            Case "KUFKIF_PopulateGW_Byte"
                Dim knjiga As New DataSet("KnjigePDV")
                knjiga.Tables.Add(KnjigaPDV(firma, Convert.ToString(ulaz("MyPosiljalac")), CInt(ulaz("zaGodinu")), CInt(ulaz("Vrsta"))))
                Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(knjiga)}, {"isZip", True}, {"sMessage", ""}}
            Case "PopulateGridNaloga_RobnoVN", "PopulateGridNaloga_Nalozi"
                ' The posted goods orders of the year (Period " AND YEAR(GKM_DATNALOG) = <year>"): their kinds, or one kind's orders.
                Dim godina = CInt(Text.RegularExpressions.Regex.Match(Convert.ToString(ulaz("Period")), "\d{4}").Value)
                Dim nalozi = ProknjizenaZaglavlja(firma).Where(Function(z) CDate(z("RMZ_DATNALOG")).Year = godina)
                Dim t As New DataTable("Nalozi")
                t.Columns.Add("VN") : If op.Name = "PopulateGridNaloga_Nalozi" Then t.Columns.Add("NALOG") : t.Columns.Add("DATNALOG", GetType(Date))
                For Each g In nalozi.Where(Function(z) op.Name = "PopulateGridNaloga_RobnoVN" OrElse Tekst(z, "RMZ_VN") = Convert.ToString(ulaz("VN"))).
                              GroupBy(Function(z) If(op.Name = "PopulateGridNaloga_RobnoVN", Tekst(z, "RMZ_VN"), Tekst(z, "RMZ_VN") & "|" & Tekst(z, "RMZ_NALOG") & "|" & CDate(z("RMZ_DATNALOG")).ToString("s")))
                    Dim z = g.First()
                    If op.Name = "PopulateGridNaloga_RobnoVN" Then t.Rows.Add(Tekst(z, "RMZ_VN")) Else t.Rows.Add(Tekst(z, "RMZ_VN"), Tekst(z, "RMZ_NALOG"), CDate(z("RMZ_DATNALOG")))
                Next
                Dim ds As New DataSet("Nalozi")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            Case "PovratNaloga_Grid", "PovratNaloga_Povrat"
                ' The order's documents in the chosen warehouse (and of the number given); the take-back clears their marks
                ' and removes the order's ledger lines made from them.
                SyncLock _lock
                    Dim dokumenti = ProknjizenaZaglavlja(firma).Where(Function(z) Tekst(z, "RMZ_VN") = Convert.ToString(ulaz("xVN")) AndAlso Tekst(z, "RMZ_NALOG") = Convert.ToString(ulaz("xNALOG")) AndAlso
                                                                          CDate(z("RMZ_DATNALOG")).Date = CDate(ulaz("xDATNALOG")).Date AndAlso Tekst(z, "RMZ_SKLADISTE") = Convert.ToString(ulaz("xSkladiste")) AndAlso
                                                                          (Convert.ToString(ulaz("BrojDokumentaZaPovrat")) = "" OrElse Tekst(z, "RMZ_DOK") = Convert.ToString(ulaz("BrojDokumentaZaPovrat")))).ToList()
                    If op.Name = "PovratNaloga_Grid" Then
                        Dim t = dokumenti.FirstOrDefault()?.Table.Clone()
                        If t Is Nothing Then t = New DataTable("Dokumenti")
                        For Each z In dokumenti
                            t.ImportRow(z)
                        Next
                        Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
                    End If
                    Dim ids = dokumenti.Select(Function(z) CInt(z("RMZ_ID"))).ToList()
                    Dim gk = Kept(firma, "GKStavke", True).Tables(0)
                    For Each r In gk.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("GKM_VN")) = Convert.ToString(ulaz("xVN")) AndAlso Convert.ToString(x("GKM_NALOG")) = Convert.ToString(ulaz("xNALOG")) AndAlso
                                                                       Not IsDBNull(x("GKM_VEZNIID")) AndAlso ids.Contains(CInt(x("GKM_VEZNIID")))).ToList()
                        gk.Rows.Remove(r)
                    Next
                    For Each z In dokumenti
                        z("RMZ_KNJIZENO") = 0 : z("RMZ_VN") = DBNull.Value : z("RMZ_NALOG") = DBNull.Value : z("RMZ_DATNALOG") = DBNull.Value
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", ""}, {"odgovor", ids.Count}})
                End SyncLock
            Case "PDVObrazac"
                Return New Dictionary(Of String, Object) From {{"", PrijavaPDV(firma, CDate(ulaz("OdDat")), CDate(ulaz("DoDat")))}, {"OdDat", ulaz("OdDat")}, {"sMessage", ""}}
        End Select
        Return Nothing
    End Function

    ''' <summary>The first row of a kept family's first table whose column has the value (any row when kolona is Nothing).</summary>
    Private Function Red(firma As String, porodica As String, kolona As String, vrijednost As Object) As DataRow
        Dim ds = Kept(firma, porodica, False)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
        Return ds.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) kolona Is Nothing OrElse (r.Table.Columns.Contains(kolona) AndAlso Convert.ToString(r(kolona)) = Convert.ToString(vrijednost)))
    End Function

    ''' <summary>The kept goods headers marked as posted.</summary>
    Private Function ProknjizenaZaglavlja(firma As String) As List(Of DataRow)
        SyncLock _lock
            Dim zaglavlja = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
            Return zaglavlja.Rows.Cast(Of DataRow)().Where(Function(z) z.Table.Columns.Contains("RMZ_KNJIZENO") AndAlso Not IsDBNull(z("RMZ_KNJIZENO")) AndAlso CBool(z("RMZ_KNJIZENO")) AndAlso Not IsDBNull(z("RMZ_DATNALOG"))).ToList()
        End SyncLock
    End Function

    Private Shared Function Tekst(r As DataRow, kolona As String) As String
        Return If(r Is Nothing OrElse Not r.Table.Columns.Contains(kolona), "", Convert.ToString(r(kolona)))
    End Function

    ''' <summary>Posts the kept invoices (header ids) as one order: VN, number and date as the program sent them.</summary>
    Private Sub Proknjizi(firma As String, ids As List(Of Integer), vn As String, nalog As String, datNalog As Date, opis As String)
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag"), stavke = RobnaTabela(robno, "tblRMSta")
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            Dim firmaRed = Red(firma, "MojaFirma", Nothing, Nothing)
            Dim sljedeci = gk.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("GKM_ID"))).DefaultIfEmpty(0).Max()
            For Each id In ids
                Dim z = zaglavlja.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("RMZ_ID")) = id)
                If z Is Nothing Then Continue For
                Dim linije = stavke.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r("RMZ_ID")) AndAlso CInt(r("RMZ_ID")) = id).ToList()
                Dim iznos = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                Dim neto = linije.Sum(Function(r) iznos(r, "RMS_IZLAZVPV")), porez = linije.Sum(Function(r) iznos(r, "RMS_IZLAZPOREZV"))
                Dim partner = Tekst(z, "RMZ_PARTNER")
                Dim kontoKupca = Tekst(z, "RMZ_KONTOPAR")
                If kontoKupca = "" Then kontoKupca = Tekst(firmaRed, "KontoKupacBHPravno")
                Dim dodaj = Function(konto As String, duguje As Decimal, potrazuje As Decimal) As DataRow
                                Dim n = gk.NewRow()
                                sljedeci += 1
                                n("GKM_ID") = sljedeci : n("GKM_VN") = vn : n("GKM_NALOG") = nalog : n("GKM_DATNALOG") = datNalog : n("GKM_GODINA") = CShort(datNalog.Year)
                                n("GKM_KONTO") = konto : n("GKM_PROTUKONTO") = "" : n("GKM_OBRJED") = Tekst(z, "RMZ_OBRJED") : n("GKM_PARTNER") = partner : n("GKM_GRADID") = 0
                                n("GKM_OPIS") = If(opis <> "", opis, Tekst(z, "RMZ_NAPOMENA")) : n("GKM_DOK") = Tekst(z, "RMZ_DOK") : n("GKM_DATDOK") = z("RMZ_DATDOK") : n("GKM_DPO") = z("RMZ_DPO")
                                n("GKM_DUGUJE") = duguje : n("GKM_POTRAZUJE") = potrazuje : n("GKM_SALDO") = duguje - potrazuje
                                n("GKM_PDVKNJIGA") = 0 : n("GKM_PDVOSNOVICAULAZ") = 0D : n("GKM_PDVOSNOVICAIZLAZ") = 0D : n("GKM_PDVIZNOS") = 0D : n("GKM_DPDV") = 0D
                                n("GKM_VRSTAUNOSA") = 0 : n("GKM_VEZNIID") = id : n("GKM_KNJIZENO") = True : n("GKM_DATUM_VRIJEME") = Date.Now
                                Dim k = Red(firma, "Konta", "K_KONTO", konto)
                                n("K_OPISKONTA") = Tekst(k, "K_OPISKONTA") : n("K_TIPKONTA") = Tekst(k, "K_TIPKONTA")
                                n("PARTNER") = Tekst(Red(firma, "Partneri", "P_SIFRA", partner), "P_NAZIV") : n("PROTUKONTO") = ""
                                gk.Rows.Add(n)
                                Return n
                            End Function
                ' The buyer's line carries the invoice's VAT for the KIF (GKSingleShemaForm.Knjizenje_KIF).
                Dim kupac = dodaj(kontoKupca, neto + porez, 0D)
                kupac("GKM_PDVKNJIGA") = If(IsDBNull(z("RMZ_PDVKNJIGA")), 0, z("RMZ_PDVKNJIGA"))
                kupac("GKM_PDVOSNOVICAIZLAZ") = neto : kupac("GKM_PDVIZNOS") = porez
                For Each prihod In linije.GroupBy(Function(r) Tekst(Red(firma, "Artikli", "ART_SIFRA", r("RMS_SIFRA")), "ART_USLUGEPRIHOD"))
                    dodaj(prihod.Key, 0D, prihod.Sum(Function(r) iznos(r, "RMS_IZLAZVPV")))
                Next
                If porez <> 0 Then dodaj(Tekst(firmaRed, "KontoIzlazniPDV"), 0D, porez)
                z("RMZ_KNJIZENO") = 1 : z("RMZ_VN") = vn : z("RMZ_NALOG") = nalog : z("RMZ_DATNALOG") = datNalog
            Next
        End SyncLock
    End Sub

    ''' <summary>The ledger lines that carry VAT of one book (KIF: customers' accounts, KUF: suppliers').</summary>
    Private Function StavkePDV(firma As String, kif As Boolean) As List(Of DataRow)
        Dim tipovi As New Dictionary(Of String, String)
        Dim tip = If(kif, "152", "153")
        Dim osnovica = If(kif, "GKM_PDVOSNOVICAIZLAZ", "GKM_PDVOSNOVICAULAZ")
        Return Knjizenja(firma, tipovi).Where(Function(r) If(tipovi.ContainsKey(Convert.ToString(r("GKM_KONTO"))), tipovi(Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r("K_TIPKONTA"))) = tip AndAlso
                                                  (Iznos(r, osnovica) <> 0 OrElse Iznos(r, "GKM_PDVIZNOS") <> 0)).ToList()
    End Function

    ''' <summary>
    ''' A VAT book of the year (table KUFKIF of the seed): a row per ledger line with VAT. KIF: PDV1 the base, PDV2 the tax;
    ''' KUF: PDV1 the base, PDV2 the deductible tax; IZNOS the gross. The book's name is the resource of its kind (Vrsta).
    ''' </summary>
    Private Function KnjigaPDV(firma As String, posiljalac As String, godina As Integer, vrsta As Integer) As DataTable
        Dim kif = posiljalac = "KIF"
        Dim t As DataTable
        SyncLock _lock
            t = Kept(firma, "KUFKIF", True).Tables(0).Clone()
        End SyncLock
        Dim nazivi = If(kif, {1989, 1637, 253, 2008}, {1988, 2009})
        For Each r In StavkePDV(firma, kif).Where(Function(x) CDate(x("GKM_DATNALOG")).Year = godina).OrderBy(Function(x) CDate(x("GKM_DATNALOG"))).ThenBy(Function(x) CInt(x("GKM_ID")))
            Dim p = Red(firma, "Partneri", "P_SIFRA", r("GKM_PARTNER"))
            Dim n = t.NewRow()
            n("ID") = r("GKM_ID") : n("RBR") = 0 : n("NALOG") = r("GKM_NALOG") : n("DATNALOG") = r("GKM_DATNALOG") : n("MJESEC") = CDate(r("GKM_DATNALOG")).Month
            n("DOK") = r("GKM_DOK") : n("DATDOK") = r("GKM_DATDOK") : n("OPIS") = r("GKM_OPIS") : n("P_SIFRA") = r("GKM_PARTNER")
            n("PARTNER") = Tekst(p, "P_NAZIV") : n("PIB") = Tekst(p, "P_JIB") : n("P_TIP") = If(Tekst(p, "P_TIP") = "", "0", Tekst(p, "P_TIP"))
            n("KNJIGA") = If(IsDBNull(r("GKM_PDVKNJIGA")), 0, r("GKM_PDVKNJIGA")) : n("KnjigaNaziv") = nazivi(Math.Min(Math.Max(vrsta, 0), nazivi.Length - 1)).ToString()
            n("PDV1") = Iznos(r, If(kif, "GKM_PDVOSNOVICAIZLAZ", "GKM_PDVOSNOVICAULAZ")) : n("PDV2") = Iznos(r, "GKM_PDVIZNOS") : n("PDV3") = 0D
            n("IZNOS") = Math.Abs(Iznos(r, "GKM_DUGUJE") - Iznos(r, "GKM_POTRAZUJE"))
            n("D_PDV") = CShort(Iznos(r, "GKM_DPDV")) : n("GRADID") = If(IsDBNull(r("GKM_GRADID")), 0, r("GKM_GRADID"))
            n("GKM_OBRJED") = r("GKM_OBRJED") : n("DOCFLAG") = 0 : n("GKM_DDC") = ""
            t.Rows.Add(n)
        Next
        Return t
    End Function

    ''' <summary>
    ''' The VAT return (table PDVObrazac) of the period: the supplies' base (P11) and output VAT (P51) from the KIF lines,
    ''' the purchases' base (P21) and input VAT (P41) from the KUF lines; the fields nothing posted (exports, imports,
    ''' farmers, final consumption by region) are zero.
    ''' </summary>
    Private Function PrijavaPDV(firma As String, od As Date, doDat As Date) As DataSet
        Dim t As New DataTable("PDVObrazac")
        For Each k In {"P01", "P03", "P04", "P05A", "P05B", "P06"}
            t.Columns.Add(k)
        Next
        For Each k In {"P11", "P12", "P13", "P21", "P22", "P23", "P32", "P33", "P34", "P41", "P42", "P43", "P51"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        Dim uPeriodu = Function(r As DataRow) CDate(r("GKM_DATNALOG")).Date >= od.Date AndAlso CDate(r("GKM_DATNALOG")).Date <= doDat.Date
        Dim izlazi = StavkePDV(firma, True).Where(uPeriodu).ToList(), ulazi = StavkePDV(firma, False).Where(uPeriodu).ToList()
        Dim n = t.NewRow()
        For Each k In {"P12", "P13", "P22", "P23", "P32", "P33", "P34", "P42", "P43"}
            n(k) = 0D
        Next
        n("P11") = izlazi.Sum(Function(r) Iznos(r, "GKM_PDVOSNOVICAIZLAZ")) : n("P51") = izlazi.Sum(Function(r) Iznos(r, "GKM_PDVIZNOS"))
        n("P21") = ulazi.Sum(Function(r) Iznos(r, "GKM_PDVOSNOVICAULAZ")) : n("P41") = ulazi.Sum(Function(r) Iznos(r, "GKM_PDVIZNOS"))
        t.Rows.Add(n)
        Dim ds As New DataSet("RMIzvjestaji")
        ds.Tables.Add(t)
        Return ds
    End Function

End Class
