' Stand-in cloud server: more goods inquiries worked out from the goods documents kept in Roba.vb (family "Robno",
' tblRMZag / tblRMSta): the stock against the price list's minimum and maximum (Report_MinMax: each article of the
' warehouse's price list whose stock up to the day is below its minimum or above its maximum), the best-selling
' articles (Report_TopArtikli: the invoices' lines of the warehouses in the period per article, by quantity, margin or
' margin percent) and the cards as a table (Report_KarticeRM_Byte: Report_KarticeRM's lines, of every article when no
' code is named, as the bytes of a data set) and the services' trade book (Report_TKU: each invoice of the warehouse in
' the period with its service lines' retail value, per article group), the goods' trade book (Report_TKV: each goods
' document but orders and pro-formas, with its goods lines' value in and out, per article group) and the goods' value cards (RM_KarticeRobe_Report_PS,
' ..._Sint_PS: each line of the warehouses' articles of the chosen groups in the period, with its value in and out at
' the warehouses' price: selling for wholesale, retail for retail, purchase for production); the partners of a kind
' (RM_Lista_Partnera: those on documents whose partner account is of that account type, 152 buyers, 153 suppliers)
' and the sales by buyer / purchases by supplier (Report_ProdajaPoKupcima: the invoices' or calculations' lines of the
' chosen warehouses, partners (by till PLU) and groups in the period, summed by the grouping fields and article); the
' inventories of a warehouse kind (PopulateGridInventuraStanje: headers of kinds 8x) and the stock from them
' (ReportInventuraStanje: each article's counted quantity in the chosen inventories, plus what came in and less what
' went out of the first one's warehouse after its day, up to the day asked) and the material used (Utrosak_Materijala_
' Proizvoda: the work orders' (kind 95) material lines in the period of one material, or of the products of one code,
' each with its quantity and the product it is for with the product's quantity); the contracts with customers and
' suppliers the contracts' realization offers (UgovoriKupacaDobav_MRU: the kept contracts, Tenderi.vb, of both kinds with
' their partner's name, the last saved first).
Partial Public Class Store

    ''' <summary>The answer of one of these inquiries, or Nothing for any other operation.</summary>
    Private Function Upiti(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name = "UgovoriKupacaDobav_MRU" Then
            Dim pogled As New DataSet("Ugovori")
            SyncLock _lock
                Dim ugovori = Kept(firma, "TenderiZag", False)
                Dim t = ugovori.Tables(0).Clone()
                If Not t.Columns.Contains("P_NAZIV") Then t.Columns.Add("P_NAZIV")
                pogled.Tables.Add(t)
                For Each r In ugovori.Tables(0).Rows.Cast(Of DataRow)().OrderByDescending(Function(x) CInt(x("UG_ID")))
                    t.ImportRow(r)
                    Dim p = Redovi(Kept(firma, "Partneri", False)).FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(r("UG_ZAKUPACID")))
                    If p IsNot Nothing Then t.Rows(t.Rows.Count - 1)("P_NAZIV") = p("P_NAZIV")
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", pogled}}
        End If
        If Not {"Report_MinMax", "Report_TopArtikli", "Report_KarticeRM_Byte", "Report_TKU", "Report_TKV", "RM_KarticeRobe_Report_PS", "RM_KarticeRobe_Report_Sint_PS", "RM_Lista_Partnera", "Report_ProdajaPoKupcima", "PopulateGridInventuraStanje", "ReportInventuraStanje", "Utrosak_Materijala_Proizvoda"}.Contains(op.Name) Then Return Nothing
        If op.Name = "Report_KarticeRM_Byte" Then
            ' The cards' lines as Report_KarticeRM gives them (no code named: every article's).
            Dim plu = Convert.ToString(ulaz("NizSifriPlu")).Trim()
            If plu = "" Then
                SyncLock _lock
                    plu = String.Join(",", Redovi(Kept(firma, "Artikli", False)).Select(Function(a) Convert.ToString(If(a.Table.Columns.Contains("ART_POS_PLUKASE"), a("ART_POS_PLUKASE"), ""))).Where(Function(x) x <> ""))
                End SyncLock
            End If
            Dim kartice As New Operacija With {.Contract = op.Contract, .Name = "Report_KarticeRM"}
            Dim upit As New Dictionary(Of String, Object)(ulaz)
            upit("NizSifriPlu") = plu
            Dim ds = CType(RobniUpiti(kartice, firma, upit)(""), DataSet)
            Dim ms As New IO.MemoryStream()
            ds.WriteXml(ms, XmlWriteMode.WriteSchema)
            Return Odgovor(op, New Dictionary(Of String, Object) From {{op.Name & "Result", ms.ToArray()}, {"isZip", False}, {"sMessage", ""}})
        End If
        SyncLock _lock
            Dim artikli = Redovi(Kept(firma, "Artikli", False))
            Dim polje = Function(r As DataRow, k As String) If(r IsNot Nothing AndAlso r.Table.Columns.Contains(k), r(k), DBNull.Value)
            Dim broj = Function(r As DataRow, k As String) If(IsDBNull(polje(r, k)) OrElse Convert.ToString(polje(r, k)) = "", 0D, Convert.ToDecimal(polje(r, k), Globalization.CultureInfo.InvariantCulture))
            Dim artikal = Function(sifra As Object) artikli.FirstOrDefault(Function(a) Convert.ToString(a("ART_SIFRA")) = Convert.ToString(sifra))
            Dim robno = Kept(firma, "Robno", False)
            Dim zaglavlja = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMZag"), robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID"))), New Dictionary(Of String, DataRow))
            Dim stavke = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMSta"), robno.Tables("tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.ContainsKey(Convert.ToString(s("RMZ_ID")))).ToList(), New List(Of DataRow))
            Dim zag = Function(s As DataRow) zaglavlja(Convert.ToString(s("RMZ_ID")))
            Dim datum = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_DATDOK")), Date.MinValue, CDate(zag(s)("RMZ_DATDOK")).Date)
            ' The kind of a line's document (its tens: 2 invoices, 3 pro-formas, which move no stock).
            Dim vrsta = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_VD")), 0, CInt(zag(s)("RMZ_VD")) \ 10)
            Dim skladiste = Function(s As DataRow) Convert.ToString(zag(s)("RMZ_SKLADISTE"))
            Dim izvjestaj As New DataSet("RMIzvjestaji1")
            Dim t As DataTable
            If op.Name = "Report_MinMax" Then
                ' The warehouse's price list gives each article's minimum (SKC_MINKOL) and maximum (SKC_MAXKOL; 0: none).
                Dim sklad = Convert.ToString(ulaz("Skladiste")), naDan = CDate(ulaz("Datum")).Date
                t = izvjestaj.Tables.Add("RobnoTablica")
                For Each k In {"RMS_SIFRA", "ART_KATBR", "ART_NAZIV"}
                    t.Columns.Add(k)
                Next
                For Each k In {"RMS_ULAZ", "RMS_IZLAZ", "RMS_FC"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                For Each c In Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = sklad).OrderBy(Function(x) Convert.ToString(x("SKC_SIFRA")))
                    Dim sifra = Convert.ToString(c("SKC_SIFRA"))
                    Dim min = broj(c, "SKC_MINKOL"), max = broj(c, "SKC_MAXKOL")
                    If min = 0 AndAlso max = 0 Then Continue For
                    Dim stanje = stavke.Where(Function(s) Convert.ToString(s("RMS_SIFRA")) = sifra AndAlso skladiste(s) = sklad AndAlso datum(s) <= naDan AndAlso vrsta(s) <> 3).Sum(Function(s) broj(s, "RMS_ULAZ") - broj(s, "RMS_IZLAZ"))
                    If stanje >= min AndAlso (max = 0 OrElse stanje <= max) Then Continue For
                    Dim a = artikal(sifra)
                    t.Rows.Add(sifra, polje(a, "ART_KATBR"), polje(a, "ART_NAZIV"), min, max, stanje)
                Next
                Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sMessage", ""}}
            End If
            If op.Name = "Report_TKV" Then
                ' The goods' trade book: each goods document (no orders, pro-formas) of the warehouse in the period, by date, with
                ' its goods lines' (not services) value in (NV, VPV) and out (NV, discount, VPV) per article group.
                Dim sklad = Convert.ToString(ulaz("Sklad")), odDana = CDate(ulaz("OdDat")).Date, doDana = CDate(ulaz("DoDat")).Date
                Dim grupe = Redovi(Kept(firma, "GrupeArtikala", False))
                Dim partneri = Redovi(Kept(firma, "Partneri", False))
                t = izvjestaj.Tables.Add("RobnoTablica")
                t.Columns.Add("RBR", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                For Each k In {"VDNaziv", "AGP_KATEGORIJA", "AGP_NAZIV"}
                    t.Columns.Add(k)
                Next
                Dim vrijednosti = {"RMS_ULAZNV", "RMS_ULAZVPV", "RMS_IZLAZNV", "RMS_POPUSTV", "RMS_IZLAZVPV"}
                For Each k In vrijednosti
                    t.Columns.Add(k, GetType(Decimal))
                Next
                For Each g In stavke.Where(Function(s) Not {1, 3}.Contains(vrsta(s)) AndAlso skladiste(s) = sklad AndAlso datum(s) >= odDana AndAlso datum(s) <= doDana AndAlso Convert.ToString(polje(artikal(s("RMS_SIFRA")), "ART_VRSTA")) <> "347").
                        GroupBy(Function(s) Tuple.Create(CInt(s("RMZ_ID")), Convert.ToString(polje(artikal(s("RMS_SIFRA")), "ART_GRUPA")))).OrderBy(Function(x) datum(x.First())).ThenBy(Function(x) x.Key.Item1)
                    Dim z = zag(g.First())
                    Dim grupa = grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = g.Key.Item2)
                    Dim partner = partneri.FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(polje(z, "RMZ_PARTNER")))
                    Dim red = t.Rows.Add(t.Rows.Count + 1, z("RMZ_DATDOK"), Convert.ToString(polje(z, "RMZ_DOK")) & " " & Convert.ToString(If(IsDBNull(polje(partner, "P_NAZIV")), polje(z, "RMZ_PARTNER"), partner("P_NAZIV"))),
                                         g.Key.Item2, polje(grupa, "AGP_NAZIV"))
                    For Each k In vrijednosti
                        red(k) = g.Sum(Function(s) broj(s, k))
                    Next
                Next
                Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sMessage", ""}}
            End If
            If op.Name = "Report_TKU" Then
                ' Each invoice (kinds 2x) of the warehouse in the period, by date, with its service lines' (ART_VRSTA 347) retail value per article group.
                Dim sklad = Convert.ToString(ulaz("Sklad")), odDana = CDate(ulaz("OdDat")).Date, doDana = CDate(ulaz("DoDat")).Date
                Dim grupe = Redovi(Kept(firma, "GrupeArtikala", False))
                Dim partneri = Redovi(Kept(firma, "Partneri", False))
                t = izvjestaj.Tables.Add("RobnoTablica")
                t.Columns.Add("RBR", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                For Each k In {"VDNaziv", "AGP_KATEGORIJA", "AGP_NAZIV"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
                For Each g In stavke.Where(Function(s) vrsta(s) = 2 AndAlso skladiste(s) = sklad AndAlso datum(s) >= odDana AndAlso datum(s) <= doDana AndAlso Convert.ToString(polje(artikal(s("RMS_SIFRA")), "ART_VRSTA")) = "347").
                        GroupBy(Function(s) Tuple.Create(CInt(s("RMZ_ID")), Convert.ToString(polje(artikal(s("RMS_SIFRA")), "ART_GRUPA")))).OrderBy(Function(x) datum(x.First())).ThenBy(Function(x) x.Key.Item1)
                    Dim z = zag(g.First())
                    Dim grupa = grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = g.Key.Item2)
                    Dim partner = partneri.FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(polje(z, "RMZ_PARTNER")))
                    t.Rows.Add(t.Rows.Count + 1, z("RMZ_DATDOK"), Convert.ToString(polje(z, "RMZ_DOK")) & " " & Convert.ToString(If(IsDBNull(polje(partner, "P_NAZIV")), polje(z, "RMZ_PARTNER"), partner("P_NAZIV"))),
                               g.Key.Item2, polje(grupa, "AGP_NAZIV"), g.Sum(Function(s) broj(s, "RMS_IZLAZMPV")))
                Next
                Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sMessage", ""}}
            End If
            If op.Name.StartsWith("RM_KarticeRobe") Then
                Dim sklad = Convert.ToString(ulaz("nizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim grupeNiz = Convert.ToString(ulaz("nizGrupa")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim odDana = CDate(ulaz("OdDat")).Date, doDana = CDate(ulaz("DoDat")).Date
                Dim predracuni = ulaz.ContainsKey("predracuniOT") AndAlso CBool(ulaz("predracuniOT"))
                Dim cijena = If(CInt(ulaz("VS")) = 2, "MPV", If(CInt(ulaz("VS")) = 3, "NV", "VPV"))
                Dim grupe = Redovi(Kept(firma, "GrupeArtikala", False))
                t = izvjestaj.Tables.Add("KarticeRobe")
                For Each k In {"AGP_KATEGORIJA", "AGP_NAZIV", "RMS_SIFRA", "ART_NAZIV", "RMZ_DOK", "VDNaziv", "NALOG"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RMZ_DATDOK", GetType(Date))
                For Each k In {"NC", "RMS_ULAZ", "RMS_IZLAZ", "RMS_ULAZMARZAV", "RMS_IZLAZMARZAV", "RMS_ULAZPOREZV", "RMS_IZLAZPOREZV", "Duguje", "Potrazuje", "Saldo", "Stanje", "NV_SALDO"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                For Each s In stavke.Where(Function(x) sklad.Contains(skladiste(x)) AndAlso grupeNiz.Contains(Convert.ToString(polje(artikal(x("RMS_SIFRA")), "ART_GRUPA"))) AndAlso
                                                   datum(x) >= odDana AndAlso datum(x) <= doDana AndAlso (predracuni OrElse vrsta(x) <> 3)).OrderBy(Function(x) Convert.ToString(x("RMS_SIFRA"))).ThenBy(Function(x) datum(x)).ThenBy(Function(x) CInt(x("RMS_ID")))
                    Dim z = zag(s), a = artikal(s("RMS_SIFRA"))
                    Dim grupa = grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = Convert.ToString(polje(a, "ART_GRUPA")))
                    Dim r = t.NewRow()
                    r("AGP_KATEGORIJA") = polje(grupa, "AGP_KATEGORIJA") : r("AGP_NAZIV") = polje(grupa, "AGP_NAZIV") : r("RMS_SIFRA") = s("RMS_SIFRA") : r("ART_NAZIV") = polje(a, "ART_NAZIV")
                    r("RMZ_DOK") = polje(z, "RMZ_DOK") : r("VDNaziv") = polje(z, "RMZ_VD") : r("RMZ_DATDOK") = polje(z, "RMZ_DATDOK")
                    r("NALOG") = If(IsDBNull(polje(z, "RMZ_VN")), DBNull.Value, CObj(Convert.ToString(z("RMZ_VN")) & "-" & Convert.ToString(polje(z, "RMZ_NALOG"))))
                    For Each k In {"NC", "ULAZ", "IZLAZ", "ULAZMARZAV", "IZLAZMARZAV", "ULAZPOREZV", "IZLAZPOREZV"}
                        r(If(k = "NC", k, "RMS_" & k)) = broj(s, "RMS_" & k)
                    Next
                    r("Duguje") = broj(s, "RMS_ULAZ" & cijena) : r("Potrazuje") = broj(s, "RMS_IZLAZ" & cijena)
                    r("Saldo") = CDec(r("Duguje")) - CDec(r("Potrazuje")) : r("Stanje") = broj(s, "RMS_ULAZ") - broj(s, "RMS_IZLAZ") : r("NV_SALDO") = broj(s, "RMS_ULAZNV") - broj(s, "RMS_IZLAZNV")
                    t.Rows.Add(r)
                Next
                Dim ms As New IO.MemoryStream()
                izvjestaj.WriteXml(ms, XmlWriteMode.WriteSchema)
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"Bajtovi", ms.ToArray()}, {op.Name & "Result", ms.ToArray()}, {"IsZip", False}, {"sMessage", ""}})
            End If
            If op.Name = "RM_Lista_Partnera" Then
                Dim konta = Redovi(Kept(firma, "Konta", False)).Where(Function(x) Convert.ToString(polje(x, "K_TIPKONTA")) = Convert.ToString(ulaz("xNiz"))).Select(Function(x) Convert.ToString(x("K_KONTO"))).ToList()
                Dim sifre = zaglavlja.Values.Where(Function(z) konta.Contains(Convert.ToString(polje(z, "RMZ_KONTOPAR")))).Select(Function(z) Convert.ToString(z("RMZ_PARTNER"))).Distinct().ToList()
                t = New DataTable("Partneri")
                For Each k In {"P_SIFRA", "P_NAZIV", "P_TipPartnera", "P_PLUKASE"}
                    t.Columns.Add(k)
                Next
                For Each pr In Redovi(Kept(firma, "Partneri", False)).Where(Function(x) sifre.Contains(Convert.ToString(x("P_SIFRA")))).OrderBy(Function(x) Convert.ToString(x("P_SIFRA")))
                    t.Rows.Add(pr("P_SIFRA"), polje(pr, "P_NAZIV"), polje(pr, "P_TIP"), polje(pr, "P_PLUKASE"))
                Next
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
            End If
            If op.Name = "Report_ProdajaPoKupcima" Then
                ' KontrolnoPolje 0: the suppliers' calculations (in, purchase value); 1 to 3: the buyers' invoices (out) at the
                ' purchase, selling or retail price.
                Dim izvor = CType(ulaz("DS"), DataSet)
                Dim izbor = Function(tabela As String) If(izvor.Tables.Contains(tabela), izvor.Tables(tabela).Rows.Cast(Of DataRow)().Select(Function(x) Convert.ToString(x(0))).ToList(), Nothing)
                Dim sklad = izbor("tblSklad"), plu = izbor("tblPartneri"), grupeNiz = izbor("tblArtGrupe")
                Dim partneri = Redovi(Kept(firma, "Partneri", False))
                Dim sifre = partneri.Where(Function(x) plu.Contains(Convert.ToString(polje(x, "P_PLUKASE")))).Select(Function(x) Convert.ToString(x("P_SIFRA"))).ToList()
                Dim odDana = CDate(ulaz("odDatuma")).Date, doDana = CDate(ulaz("doDatuma")).Date
                Dim cijena = CInt(ulaz("KontrolnoPolje"))
                Dim strana = If(cijena = 0, "RMS_ULAZ", "RMS_IZLAZ")
                Dim iznos = strana & {"NV", "NV", "VPV", "MPV"}(Math.Max(0, Math.Min(cijena, 3)))
                Dim polja = Convert.ToString(ulaz("GroupPolja")).Split("|"c).Where(Function(x) x <> "").Select(Function(x) x.Substring(x.LastIndexOf("."c) + 1)).ToList()
                Dim grupe = Redovi(Kept(firma, "GrupeArtikala", False))
                Dim vrijednostPolja = Function(s As DataRow, k As String) As String
                                          If k.StartsWith("RMZ_") Then Return Convert.ToString(polje(zag(s), k))
                                          If k.StartsWith("AGP_") Then Return Convert.ToString(polje(grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = Convert.ToString(polje(artikal(s("RMS_SIFRA")), "ART_GRUPA"))), k))
                                          Return Convert.ToString(polje(artikal(s("RMS_SIFRA")), k))
                                      End Function
                t = izvjestaj.Tables.Add("ProdajaPoKupcima")
                For Each k In polja
                    t.Columns.Add(k)
                    If k = "RMZ_PARTNER" Then t.Columns.Add("P_NAZIV")
                Next
                t.Columns.Add("RMS_SIFRA") : t.Columns.Add("ART_NAZIV") : t.Columns.Add("KOL", GetType(Decimal)) : t.Columns.Add("IZNOS", GetType(Decimal))
                Dim linije = stavke.Where(Function(x) vrsta(x) = If(cijena = 0, 6, 2) AndAlso sklad.Contains(skladiste(x)) AndAlso sifre.Contains(Convert.ToString(polje(zag(x), "RMZ_PARTNER"))) AndAlso
                                              (grupeNiz Is Nothing OrElse grupeNiz.Contains(Convert.ToString(polje(artikal(x("RMS_SIFRA")), "ART_GRUPA")))) AndAlso datum(x) >= odDana AndAlso datum(x) <= doDana)
                For Each g In linije.GroupBy(Function(x) String.Join("|", polja.Select(Function(k) vrijednostPolja(x, k))) & "|" & Convert.ToString(x("RMS_SIFRA"))).OrderBy(Function(x) x.Key)
                    Dim r = t.NewRow()
                    For Each k In polja
                        r(k) = vrijednostPolja(g.First(), k)
                        If k = "RMZ_PARTNER" Then r("P_NAZIV") = polje(partneri.FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = CStr(r(k))), "P_NAZIV")
                    Next
                    r("RMS_SIFRA") = g.First()("RMS_SIFRA") : r("ART_NAZIV") = polje(artikal(g.First()("RMS_SIFRA")), "ART_NAZIV")
                    r("KOL") = g.Sum(Function(x) broj(x, strana)) : r("IZNOS") = g.Sum(Function(x) broj(x, iznos))
                    t.Rows.Add(r)
                Next
                Dim ms As New IO.MemoryStream()
                izvjestaj.WriteXml(ms, XmlWriteMode.WriteSchema)
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"data", ms.ToArray()}, {"isZip", False}, {"sMessage", ""}})
            End If
            If op.Name = "PopulateGridInventuraStanje" Then
                Dim skladista = Redovi(Kept(firma, "Sklad", False))
                t = izvjestaj.Tables.Add("Inventure")
                t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMZ_SKLADISTE", GetType(Integer)) : t.Columns.Add("SKL_NAZIV")
                For Each z In zaglavlja.Values.Where(Function(x) Not IsDBNull(polje(x, "RMZ_VD")) AndAlso CInt(x("RMZ_VD")) \ 10 = 8 AndAlso VrstaSkladista(firma, CInt(x("RMZ_SKLADISTE"))) = CInt(ulaz("VS"))).OrderBy(Function(x) CInt(x("RMZ_ID")))
                    t.Rows.Add(z("RMZ_ID"), polje(z, "RMZ_DOK"), polje(z, "RMZ_DATDOK"), z("RMZ_SKLADISTE"), polje(skladista.FirstOrDefault(Function(x) Convert.ToString(x("SKL_ID")) = Convert.ToString(z("RMZ_SKLADISTE"))), "SKL_NAZIV"))
                Next
                Return New Dictionary(Of String, Object) From {{"", izvjestaj}}
            End If
            If op.Name = "ReportInventuraStanje" Then
                Dim inventure = Convert.ToString(ulaz("NizZags")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim sklad = Convert.ToString(ulaz("PrvoSkladisteID")), prvi = CDate(ulaz("PrviDatum")).Date, naDan = CDate(ulaz("StanjeNaDan")).Date
                Dim popis = stavke.Where(Function(x) inventure.Contains(Convert.ToString(x("RMZ_ID")))).ToList()
                Dim promet = stavke.Where(Function(x) skladiste(x) = sklad AndAlso vrsta(x) <> 8 AndAlso vrsta(x) <> 3 AndAlso datum(x) > prvi AndAlso datum(x) <= naDan).ToList()
                t = izvjestaj.Tables.Add("InventuraStanje")
                t.Columns.Add("RMS_SIFRA") : t.Columns.Add("ART_NAZIV")
                For Each k In {"INVENTURA", "ULAZ", "IZLAZ", "STANJE"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                For Each sifra In popis.Select(Function(x) Convert.ToString(x("RMS_SIFRA"))).Distinct().OrderBy(Function(x) x)
                    Dim popisano = popis.Where(Function(x) Convert.ToString(x("RMS_SIFRA")) = sifra).Sum(Function(x) broj(x, "RMS_GARANCIJA"))
                    Dim ulazi = promet.Where(Function(x) Convert.ToString(x("RMS_SIFRA")) = sifra).Sum(Function(x) broj(x, "RMS_ULAZ"))
                    Dim izlazi = promet.Where(Function(x) Convert.ToString(x("RMS_SIFRA")) = sifra).Sum(Function(x) broj(x, "RMS_IZLAZ"))
                    t.Rows.Add(sifra, polje(artikal(sifra), "ART_NAZIV"), popisano, ulazi, izlazi, popisano + ulazi - izlazi)
                Next
                Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sMessage", ""}}
            End If
            If op.Name = "Utrosak_Materijala_Proizvoda" Then
                Dim sifra = Convert.ToString(ulaz("Sifra")), proizvod = CInt(ulaz("isProizvod")) = 1
                Dim odDana = CDate(ulaz("Od_Datuma")).Date, doDana = CDate(ulaz("Do_Datuma")).Date
                Dim proizvodi = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRNProizvodi"), robno.Tables("tblRNProizvodi").Rows.Cast(Of DataRow)().ToList(), New List(Of DataRow))
                Dim zaProizvod = Function(s As DataRow) proizvodi.FirstOrDefault(Function(x) Convert.ToString(x("RMS_ID")) = Convert.ToString(polje(s, "RMS_OTACID")))
                t = izvjestaj.Tables.Add("Utrosak")
                For Each k In {"SIFRA_MAT", "NAZIV_MAT", "JM_MAT", "IZLAZ_MAT", "SIFRA_PRO", "NAZIV_PRO", "JM_PRO", "ULAZ_PRO"}
                    t.Columns.Add(k, If(k.StartsWith("IZLAZ") OrElse k.StartsWith("ULAZ"), GetType(Decimal), GetType(String)))
                Next
                For Each s In stavke.Where(Function(x) Convert.ToString(polje(zag(x), "RMZ_VD")) = "95" AndAlso datum(x) >= odDana AndAlso datum(x) <= doDana AndAlso
                                                   If(proizvod, Convert.ToString(polje(zaProizvod(x), "RMS_SIFRA")) = sifra, Convert.ToString(x("RMS_SIFRA")) = sifra)).OrderBy(Function(x) datum(x)).ThenBy(Function(x) CInt(x("RMS_ID")))
                    Dim p = zaProizvod(s), m = artikal(s("RMS_SIFRA")), a = artikal(polje(p, "RMS_SIFRA"))
                    t.Rows.Add(s("RMS_SIFRA"), polje(m, "ART_NAZIV"), polje(m, "ART_JM"), broj(s, "RMS_IZLAZ"), polje(p, "RMS_SIFRA"), polje(a, "ART_NAZIV"), polje(a, "ART_JM"), broj(p, "RMS_ULAZ"))
                Next
                Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sMessage", ""}}
            End If
            ' Report_TopArtikli: the invoices' lines of the warehouses in the period, per article; Vrsta orders them by
            ' quantity (0), margin (1, selling less purchase value) or margin percent (2).
            Dim niz = Convert.ToString(ulaz("nizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
            Dim od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date
            Dim poretak = CInt(ulaz("Vrsta"))
            izvjestaj.DataSetName = "RMIzvjestaji"
            t = izvjestaj.Tables.Add("DT_TopArtikli")
            t.Columns.Add("RBR", GetType(Integer))
            For Each k In {"SIFRA", "NAZIV", "JM"}
                t.Columns.Add(k)
            Next
            For Each k In {"KOL", "MARZA", "VPV", "MPV"}
                t.Columns.Add(k, GetType(Decimal))
            Next
            Dim prodaja = stavke.Where(Function(s) vrsta(s) = 2 AndAlso niz.Contains(skladiste(s)) AndAlso datum(s) >= od AndAlso datum(s) <= doDat).GroupBy(Function(s) Convert.ToString(s("RMS_SIFRA"))).
                Select(Function(g) New With {.Sifra = g.Key, .Kol = g.Sum(Function(s) broj(s, "RMS_IZLAZ")), .Nv = g.Sum(Function(s) broj(s, "RMS_IZLAZNV")), .Vpv = g.Sum(Function(s) broj(s, "RMS_IZLAZVPV")), .Mpv = g.Sum(Function(s) broj(s, "RMS_IZLAZMPV"))}).ToList()
            Dim kljuc = Function(x As Object) As Decimal
                            If poretak = 0 Then Return x.Kol
                            If poretak = 1 Then Return x.Vpv - x.Nv
                            Return If(x.Nv = 0, 0D, (x.Vpv - x.Nv) / x.Nv)
                        End Function
            For Each x In prodaja.OrderByDescending(Function(p) kljuc(p)).ThenBy(Function(p) p.Sifra)
                Dim a = artikal(x.Sifra)
                t.Rows.Add(t.Rows.Count + 1, x.Sifra, polje(a, "ART_NAZIV"), polje(a, "ART_JM"), x.Kol, x.Vpv - x.Nv, x.Vpv, x.Mpv)
            Next
            Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sOdgovor", ""}}
        End SyncLock
    End Function

End Class
