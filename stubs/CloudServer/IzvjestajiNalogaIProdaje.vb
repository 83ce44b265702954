' Stand-in cloud server: more goods reports worked out from the goods documents kept in Roba.vb (family "Robno",
' tblRMZag / tblRMSta): the lines of posted orders (Report_Nalozi: each line of the documents posted on the orders named
' "VN|NALOG|DATNALOG,...", with its kind (VDNaziv: the kind's number, no list of kinds' names is kept), its article's
' name and group's name and its purchase and retail values in and out) and
' the articles' sales (ProdajaArtiklaInfo: each line of the documents of the kind asked, 2x invoices, 3x pro-formas, of
' the articles named by code, catalogue number, name or group, of the buyer or recipient named, posted, unposted or
' all, with its warehouse, partner's name, document, quantity out and prices; the count of lines as the message) and
' the discounts (Popust_PopulateGrid: each invoice line with a discount, percent or amount, in the warehouses of the kind
' asked in the period, with its article's and buyer's names; the user's name IME stays empty: the users are the
' sign-in's, not kept here);
' the article info (ArtikalInfo_Datumi: per article named and warehouse, or summed, the stock before the period and up to
' its end, out and invoiced in it, in and out today, the price list's prices; no reservations are kept, REZERVACIJA and
' the discounted prices stay empty), an article's purchases (ArtikalInfoNabavka: its calculations' lines) and its months
' (ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia: invoiced out and calculated in per month of the day's year and the one before)
' and the articles by producer (Report_ArtiProizRazno: the lines of the chosen warehouses, groups, producers and cost
' centres in the period per article under the grouping fields, quantities and values in and out at the chosen price and the
' lines' margins in and out; the partner types sent encrypted, "|"-joined, narrow them to the documents of such partners).
Partial Public Class Store

    ''' <summary>The answer of one of these reports, or Nothing for any other operation.</summary>
    Private Function Izvjestaji2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"Report_Nalozi", "ProdajaArtiklaInfo", "Popust_PopulateGrid", "ArtikalInfo_Datumi", "ArtikalInfoNabavka", "ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia", "Report_ArtiProizRazno"}.Contains(op.Name) Then Return Nothing
        SyncLock _lock
            Dim artikli = Redovi(Kept(firma, "Artikli", False))
            Dim grupe = Redovi(Kept(firma, "GrupeArtikala", False))
            Dim partneri = Redovi(Kept(firma, "Partneri", False))
            Dim robno = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim stavke = RobnaTabela(robno, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.ContainsKey(Convert.ToString(s("RMZ_ID")))).ToList()
            Dim zag = Function(s As DataRow) zaglavlja(Convert.ToString(s("RMZ_ID")))
            Dim polje = Function(r As DataRow, k As String) If(r IsNot Nothing AndAlso r.Table.Columns.Contains(k), r(k), DBNull.Value)
            Dim broj = Function(r As DataRow, k As String) If(IsDBNull(polje(r, k)) OrElse Convert.ToString(polje(r, k)) = "", CObj(DBNull.Value), CObj(Convert.ToDecimal(polje(r, k), Globalization.CultureInfo.InvariantCulture)))
            Dim artikal = Function(s As DataRow) artikli.FirstOrDefault(Function(a) Convert.ToString(a("ART_SIFRA")) = Convert.ToString(s("RMS_SIFRA")))
            Dim naziv = Function(sifra As Object) Tekst(partneri.FirstOrDefault(Function(p) Convert.ToString(p("P_SIFRA")) = Convert.ToString(sifra)), "P_NAZIV")
            Dim t As New DataTable("RobnoTablica")
            If op.Name = "Report_Nalozi" Then
                ' Each order as the screen names it: kind|number|date (the date as the program writes it).
                Dim nalozi = Convert.ToString(ulaz("NizNaloga")).Split(","c).Select(Function(n) n.Split("|"c)).Where(Function(n) n.Length = 3).ToList()
                Dim naNalogu = Function(z As DataRow) Not IsDBNull(polje(z, "RMZ_DATNALOG")) AndAlso nalozi.Any(Function(n) n(0) = Tekst(z, "RMZ_VN") AndAlso n(1) = Tekst(z, "RMZ_NALOG") AndAlso
                                                                                                           Date.Parse(n(2)).Date = CDate(z("RMZ_DATNALOG")).Date)
                For Each k In {"RMZ_SKLADISTE", "VDNaziv", "RMZ_DOK", "RMZ_DATDOK", "RMS_SIFRA", "ART_NAZIV", "AGP_NAZIV", "RMS_ULAZNV", "RMS_ULAZMPV", "RMS_IZLAZNV", "RMS_IZLAZMPV"}
                    t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If(k.StartsWith("RMS_") AndAlso k <> "RMS_SIFRA", GetType(Decimal), GetType(String))))
                Next
                For Each s In stavke.Where(Function(x) naNalogu(zag(x)))
                    Dim z = zag(s), a = artikal(s)
                    Dim grupa = grupe.FirstOrDefault(Function(g) Convert.ToString(g("AGP_ID")) = Tekst(a, "ART_GRUPA"))
                    t.Rows.Add(Tekst(z, "RMZ_SKLADISTE"), Tekst(z, "RMZ_VD"), Tekst(z, "RMZ_DOK"), polje(z, "RMZ_DATDOK"), s("RMS_SIFRA"), Tekst(a, "ART_NAZIV"), Tekst(grupa, "AGP_NAZIV"),
                               broj(s, "RMS_ULAZNV"), broj(s, "RMS_ULAZMPV"), broj(s, "RMS_IZLAZNV"), broj(s, "RMS_IZLAZMPV"))
                Next
                Dim ds As New DataSet("Izvjestaji1")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            End If
            Dim uslov = Function(k As String) If(ulaz.ContainsKey(k), Convert.ToString(ulaz(k)).Trim(), "")
            Dim vd = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_VD")), 0, CInt(zag(s)("RMZ_VD")) \ 10)
            Dim kolicina = Function(s As DataRow, k As String) If(IsDBNull(broj(s, k)), 0D, CDec(broj(s, k)))
            Dim dan = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_DATDOK")), Date.MinValue, CDate(zag(s)("RMZ_DATDOK")).Date)
            ' The lines that move stock: all but the pro-formas (3x) and the orders (1x).
            Dim robna = stavke.Where(Function(s) Not {1, 3}.Contains(vd(s))).ToList()
            If op.Name = "ArtikalInfoNabavka" Then
                ' The article's purchases: its calculations' (6x) lines, newest first.
                For Each k In {"RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER", "RMZ_DOKPRATECI", "RMS_ULAZ", "RMS_FC", "RMS_POPUSTPOS", "RMS_NC", "RMS_ULAZNV"}
                    t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If(k.StartsWith("RMS_"), GetType(Decimal), GetType(String))))
                Next
                For Each s In stavke.Where(Function(x) vd(x) = 6 AndAlso Convert.ToString(x("RMS_SIFRA")) = Convert.ToString(ulaz("xNiz"))).OrderByDescending(dan)
                    Dim z = zag(s)
                    t.Rows.Add(Tekst(z, "RMZ_SKLADISTE"), Tekst(z, "RMZ_DOK"), polje(z, "RMZ_DATDOK"), Tekst(z, "RMZ_PARTNER"), Tekst(z, "RMZ_DOKPRATECI"), broj(s, "RMS_ULAZ"), broj(s, "RMS_FC"), broj(s, "RMS_POPUSTPOS"), broj(s, "RMS_NC"), broj(s, "RMS_ULAZNV"))
                Next
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
            End If
            If op.Name = "ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia" Then
                ' The article's sales (invoices, 2x: IZLAZ) and purchases (calculations, 6x: ULAZ) per month (KLJUC yyyyMM) of the day's year and the one before.
                Dim mjesecno As New DataSet("ProdajaNabavka")
                For Each par In {Tuple.Create("Prodaja", "IZLAZ", 2), Tuple.Create("Nabava", "ULAZ", 6)}
                    Dim m = mjesecno.Tables.Add(par.Item1)
                    m.Columns.Add("RMS_SIFRA") : m.Columns.Add("KLJUC", GetType(Integer)) : m.Columns.Add(par.Item2, GetType(Decimal))
                    Dim godina = CDate(ulaz("naDan")).Year
                    For Each g In stavke.Where(Function(x) vd(x) = par.Item3 AndAlso Convert.ToString(x("RMS_SIFRA")) = Convert.ToString(ulaz("zaSifru")) AndAlso dan(x).Year >= godina - 1 AndAlso dan(x).Year <= godina).
                                        GroupBy(Function(x) dan(x).Year * 100 + dan(x).Month)
                        m.Rows.Add(ulaz("zaSifru"), g.Key, g.Sum(Function(x) kolicina(x, "RMS_" & par.Item2)))
                    Next
                Next
                Return New Dictionary(Of String, Object) From {{"", mjesecno}}
            End If
            If op.Name = "ArtikalInfo_Datumi" Then
                ' Each article named (code, catalogue number, name, group, substitute, producer, brand; empty: any) with kept lines,
                ' per warehouse (summed over them, no warehouse, when JeZbirno_JeKupac): the stock before the period (POC), up to its
                ' end (STANJE, also RASPOLOZIVO: no reservations are kept), out in it (IZLAZ), invoiced in it (PRODAJA), in and out
                ' today (DNEVNIULAZ, DNEVNIIZLAZ) and the warehouse's price list's purchase, selling and retail prices (NC, VPC, MPC).
                Dim od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date, zbirno = CBool(ulaz("JeZbirno_JeKupac"))
                Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                Dim jeste = Function(a As DataRow, k As String, u As String) {"", "0", "%"}.Contains(uslov(u)) OrElse String.Equals(Tekst(a, k), uslov(u), StringComparison.OrdinalIgnoreCase)
                Dim odabrani = artikli.Where(Function(a) jeste(a, "ART_SIFRA", "Sifra") AndAlso jeste(a, "ART_KATBR", "KataloskiBr") AndAlso jeste(a, "ART_ZAMJENSKI", "ZamjenskaGrupa") AndAlso
                                                         jeste(a, "ART_PROIZVID", "Proizvodjac") AndAlso jeste(a, "ART_BREND", "Brend") AndAlso (uslov("Grupe") = "" OrElse uslov("Grupe") = "0" OrElse Tekst(a, "ART_GRUPA") = uslov("Grupe")) AndAlso
                                                         (uslov("NazivArtikla") = "" OrElse Tekst(a, "ART_NAZIV").IndexOf(uslov("NazivArtikla"), StringComparison.OrdinalIgnoreCase) >= 0)).ToList()
                For Each k In {"SKLADISTE", "ART_SIFRA", "ART_KATBR", "ART_NAZIV", "RASPOLOZIVO", "POC", "STANJE", "IZLAZ", "PRODAJA", "DNEVNIULAZ", "REZERVACIJA", "DNEVNIIZLAZ", "NC", "VPC", "VPCNeto", "POPUSTPOS", "MPC", "MPCNeto", "ART_NAZIV2", "ART_ZAMJENSKI", "ART_JM", "ART_VRSTA", "ART_GRUPA", "ART_PROIZVID", "SKC_OPIS"}
                    t.Columns.Add(k, If({"RASPOLOZIVO", "POC", "STANJE", "IZLAZ", "PRODAJA", "DNEVNIULAZ", "REZERVACIJA", "DNEVNIIZLAZ", "NC", "VPC", "VPCNeto", "POPUSTPOS", "MPC", "MPCNeto"}.Contains(k), GetType(Decimal), GetType(String)))
                Next
                For Each a In odabrani
                    Dim sifra = Tekst(a, "ART_SIFRA")
                    For Each g In robna.Where(Function(x) Convert.ToString(x("RMS_SIFRA")) = sifra).GroupBy(Function(x) If(zbirno, "", Tekst(zag(x), "RMZ_SKLADISTE")))
                        Dim stanje = Function(uslovDana As Func(Of Date, Boolean)) g.Where(Function(x) uslovDana(dan(x))).Sum(Function(x) kolicina(x, "RMS_ULAZ") - kolicina(x, "RMS_IZLAZ"))
                        Dim doKraja = stanje(Function(d) d <= doDat)
                        Dim cijena = cijene.FirstOrDefault(Function(c) Tekst(c, "SKC_SKLADISTE") = g.Key AndAlso Tekst(c, "SKC_SIFRA") = sifra)
                        Dim cj = Function(k As String) If(cijena Is Nothing, CObj(DBNull.Value), broj(cijena, k))
                        t.Rows.Add(g.Key, sifra, Tekst(a, "ART_KATBR"), Tekst(a, "ART_NAZIV"), doKraja, stanje(Function(d) d < od), doKraja,
                                   g.Where(Function(x) dan(x) >= od AndAlso dan(x) <= doDat).Sum(Function(x) kolicina(x, "RMS_IZLAZ")),
                                   g.Where(Function(x) vd(x) = 2 AndAlso dan(x) >= od AndAlso dan(x) <= doDat).Sum(Function(x) kolicina(x, "RMS_IZLAZ")),
                                   g.Where(Function(x) dan(x) = Today).Sum(Function(x) kolicina(x, "RMS_ULAZ")), DBNull.Value, g.Where(Function(x) dan(x) = Today).Sum(Function(x) kolicina(x, "RMS_IZLAZ")),
                                   cj("SKC_NC"), cj("SKC_CIJENABEZ"), DBNull.Value, DBNull.Value, cj("SKC_CIJENASA"), DBNull.Value,
                                   Tekst(a, "ART_NAZIV2"), Tekst(a, "ART_ZAMJENSKI"), Tekst(a, "ART_JM"), Tekst(a, "ART_VRSTA"), Tekst(a, "ART_GRUPA"), Tekst(a, "ART_PROIZVID"), Tekst(cijena, "SKC_OPIS"))
                    Next
                Next
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
            End If
            If op.Name = "Report_ArtiProizRazno" Then
                ' The lines (not pro-formas or orders) of the chosen warehouses in the period, of the groups, producers (importers) and
                ' cost centres (recipients) sent (a table not sent: all), per article under the grouping fields (GroupPolja, in order:
                ' producer, group, cost centre, warehouse, partner type; each by its name): quantities in and out, the stock, the values
                ' in (DUGUJE) and out (POTRAZUJE) at the price chosen (KontrolnoPolje 1 purchase, 2 selling, 3 retail), their
                ' difference, and the margins in and out (the lines' RMS_ULAZMARZAV, RMS_IZLAZMARZAV). The partner types (table
                ' TipPartnera, its one value encrypted, P_TIPPARTNERA "|"-joined) take the documents of partners of those types.
                Dim izbor = CType(ulaz("DS"), DataSet)
                Dim od = CDate(ulaz("odDatuma")).Date, doDat = CDate(ulaz("doDatuma")).Date
                Dim lista = Function(tabela As String) If(izbor IsNot Nothing AndAlso izbor.Tables.Contains(tabela), izbor.Tables(tabela).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(0))).ToList(), Nothing)
                Dim sklad = lista("tblSklad"), grp = lista("tblArtGrupe"), proiz = If(lista("Proizvodjaci"), lista("Uvoznici")), oj = If(lista("ObrJed"), lista("Primaoci"))
                Dim tipovi = If(lista("TipPartnera") Is Nothing, Nothing, lista("TipPartnera").SelectMany(Function(x) Desifrirano(x).Split("|"c)).ToList())
                Dim obrJed = Redovi(Kept(firma, "ObrJed", False)), skladista = Redovi(Kept(firma, "Sklad", False))
                Dim partner = Function(sifra As String) partneri.FirstOrDefault(Function(x) Tekst(x, "P_SIFRA") = sifra)
                Dim proizvodjac = Function(a As DataRow) If(CInt(ulaz("ProizvUvoznik")) = 0, Tekst(a, "ART_PROIZVID"), Tekst(a, "ART_UVOZNIK"))
                Dim primalac = Function(z As DataRow) If(CInt(ulaz("ObrJedPrimalac")) = 0, Tekst(obrJed.FirstOrDefault(Function(o) Tekst(o, "OJ_ID") = Tekst(z, "RMZ_OBRJED")), "OJ_PLUKASE"), Tekst(partner(Tekst(z, "RMZ_PRIMALAC")), "P_PLUKASE"))
                Dim vrijednost = Function(k As String) Tekst(grupe.FirstOrDefault(Function(g) Tekst(g, "AGP_ID") = k), "AGP_NAZIV")
                Dim grupa = Function(polje2 As String, s As DataRow) As String
                                Dim z = zag(s), a = artikal(s)
                                Select Case polje2.Substring(polje2.LastIndexOf("."c) + 1)
                                    Case "ART_PROIZVID" : Return Tekst(partner(Tekst(a, "ART_PROIZVID")), "P_NAZIV")
                                    Case "ART_GRUPA" : Return vrijednost(Tekst(a, "ART_GRUPA"))
                                    Case "RMZ_OBRJED" : Return Tekst(obrJed.FirstOrDefault(Function(o) Tekst(o, "OJ_ID") = Tekst(z, "RMZ_OBRJED")), "OJ_NAZIV")
                                    Case "RMZ_SKLADISTE" : Return Tekst(skladista.FirstOrDefault(Function(o) Tekst(o, "SKL_ID") = Tekst(z, "RMZ_SKLADISTE")), "SKL_NAZIV")
                                    Case Else : Return Tekst(partner(Tekst(z, "RMZ_PARTNER")), "P_TIPPARTNERA")
                                End Select
                            End Function
                Dim polja = Convert.ToString(ulaz("GroupPolja")).Split("|"c).Where(Function(x) x <> "").ToList()
                Dim cijena = {"NV", "NV", "VPV", "MPV"}(Math.Max(0, Math.Min(3, CInt(ulaz("KontrolnoPolje")))))
                Dim odabrane = robna.Where(Function(x) dan(x) >= od AndAlso dan(x) <= doDat AndAlso (sklad Is Nothing OrElse sklad.Contains(Tekst(zag(x), "RMZ_SKLADISTE"))) AndAlso
                                                        (grp Is Nothing OrElse grp.Contains(Tekst(artikal(x), "ART_GRUPA"))) AndAlso (proiz Is Nothing OrElse proiz.Contains(Tekst(partner(proizvodjac(artikal(x))), "P_PLUKASE"))) AndAlso
                                                        (oj Is Nothing OrElse oj.Contains(primalac(zag(x)))) AndAlso (tipovi Is Nothing OrElse tipovi.Contains(Tekst(partner(Tekst(zag(x), "RMZ_PARTNER")), "P_TIPPARTNERA")))).ToList()
                For Each k In {"GRUPA1", "GRUPA2", "GRUPA3", "GRUPA4", "GRUPA5", "SIFRA", "NAZIV"}
                    t.Columns.Add(k)
                Next
                For Each k In {"ULAZ", "IZLAZ", "STANJE", "DUGUJE", "POTRAZUJE", "SALDO", "UMARZA", "RMARZA"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                For Each g In odabrane.GroupBy(Function(x) String.Join(ChrW(1), polja.Select(Function(pp) grupa(pp, x)).Concat({Convert.ToString(x("RMS_SIFRA"))})))
                    Dim prvi = g.First(), zbir = Function(k As String) g.Sum(Function(x) kolicina(x, k))
                    Dim r = t.Rows.Add()
                    For i = 0 To Math.Min(polja.Count, 5) - 1
                        r("GRUPA" & (i + 1)) = grupa(polja(i), prvi)
                    Next
                    r("SIFRA") = prvi("RMS_SIFRA") : r("NAZIV") = Tekst(artikal(prvi), "ART_NAZIV")
                    r("ULAZ") = zbir("RMS_ULAZ") : r("IZLAZ") = zbir("RMS_IZLAZ") : r("STANJE") = zbir("RMS_ULAZ") - zbir("RMS_IZLAZ")
                    r("DUGUJE") = zbir("RMS_ULAZ" & cijena) : r("POTRAZUJE") = zbir("RMS_IZLAZ" & cijena) : r("SALDO") = zbir("RMS_ULAZ" & cijena) - zbir("RMS_IZLAZ" & cijena)
                    r("UMARZA") = zbir("RMS_ULAZMARZAV") : r("RMARZA") = zbir("RMS_IZLAZMARZAV")
                Next
                Dim izvjestaj As New DataSet("ArtProizv")
                izvjestaj.Tables.Add(t) : t.TableName = "ArtProizvDT"
                Dim ms As New IO.MemoryStream()
                izvjestaj.WriteXml(ms, XmlWriteMode.WriteSchema)
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"data", ms.ToArray()}, {"isZip", False}, {"sMessage", ""}})
            End If
            If op.Name = "Popust_PopulateGrid" Then
                ' The invoices' (kinds 2x) lines with a discount (percent or amount) in the warehouses of the kind (VS) in the period.
                Dim od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date
                Dim popust = Function(s As DataRow) As Boolean
                                 Dim z = zag(s)
                                 If IsDBNull(polje(z, "RMZ_VD")) OrElse CInt(z("RMZ_VD")) \ 10 <> 2 OrElse IsDBNull(polje(z, "RMZ_DATDOK")) Then Return False
                                 If CDate(z("RMZ_DATDOK")).Date < od OrElse CDate(z("RMZ_DATDOK")).Date > doDat Then Return False
                                 If VrstaSkladista(firma, CInt(z("RMZ_SKLADISTE"))) <> CInt(ulaz("VS")) Then Return False
                                 Return Not (IsDBNull(broj(s, "RMS_POPUSTPOS")) OrElse CDec(broj(s, "RMS_POPUSTPOS")) = 0) OrElse Not (IsDBNull(broj(s, "RMS_POPUSTV")) OrElse CDec(broj(s, "RMS_POPUSTV")) = 0)
                             End Function
                For Each k In {"RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "RMS_SIFRA", "ART_NAZIV", "RMS_IZLAZ", "RMS_IZLAZMPV", "RMS_POPUSTV", "RMS_POPUSTPOS", "RMS_POPUSTRACUNICA", "RMS_POPUSTOPIS", "IME", "RMS_DATUM_VRIJEME", "P_NAZIV"}
                    t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If({"RMS_IZLAZ", "RMS_IZLAZMPV", "RMS_POPUSTV", "RMS_POPUSTPOS"}.Contains(k), GetType(Decimal), GetType(String))))
                Next
                For Each s In stavke.Where(popust)
                    Dim z = zag(s)
                    t.Rows.Add(Tekst(z, "RMZ_SKLADISTE"), Tekst(z, "RMZ_DOK"), polje(z, "RMZ_DATDOK"), s("RMS_SIFRA"), Tekst(artikal(s), "ART_NAZIV"), broj(s, "RMS_IZLAZ"), broj(s, "RMS_IZLAZMPV"),
                               broj(s, "RMS_POPUSTV"), broj(s, "RMS_POPUSTPOS"), Tekst(s, "RMS_POPUSTRACUNICA"), Tekst(s, "RMS_POPUSTOPIS"), "",
                               Tekst(s, "RMS_DATUM_VRIJEME"), naziv(Tekst(z, "RMZ_PARTNER")))
                Next
                Dim popusti As New DataSet("Grid")
                popusti.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", popusti}, {"sMessage", ""}}
            End If
            ' ProdajaArtiklaInfo: an empty field names every article (partner); group "0" every group.
            Dim status = CInt(ulaz("StatusKnjizeno"))
            Dim odabrana = Function(s As DataRow) As Boolean
                               Dim z = zag(s), a = artikal(s)
                               If IsDBNull(polje(z, "RMZ_VD")) OrElse CInt(z("RMZ_VD")) \ 10 <> CInt(ulaz("VrstaDok")) Then Return False
                               Dim knjizeno = Not IsDBNull(polje(z, "RMZ_KNJIZENO")) AndAlso CBool(z("RMZ_KNJIZENO"))
                               If status <> 2 AndAlso knjizeno <> (status = 1) Then Return False
                               If uslov("Sifra") <> "" AndAlso Not String.Equals(Convert.ToString(s("RMS_SIFRA")), uslov("Sifra"), StringComparison.OrdinalIgnoreCase) Then Return False
                               If uslov("KataloskiBr") <> "" AndAlso Not String.Equals(Tekst(a, "ART_KATBR"), uslov("KataloskiBr"), StringComparison.OrdinalIgnoreCase) Then Return False
                               If uslov("NazivArtikla") <> "" AndAlso Tekst(a, "ART_NAZIV").IndexOf(uslov("NazivArtikla"), StringComparison.OrdinalIgnoreCase) < 0 Then Return False
                               If uslov("Grupe") <> "" AndAlso uslov("Grupe") <> "0" AndAlso Tekst(a, "ART_GRUPA") <> uslov("Grupe") Then Return False
                               Return uslov("Kupac_Primalac") = "" OrElse Tekst(z, If(CBool(ulaz("JeZbirno_JeKupac")), "RMZ_PARTNER", "RMZ_PRIMALAC")) = uslov("Kupac_Primalac")
                           End Function
            For Each k In {"SKLADISTE", "ART_SIFRA", "ART_NAZIV", "ART_KATBR", "KUPAC", "RMZ_DOK", "RMZ_DATDOK", "RMS_IZLAZ", "RMS_VPC", "RMS_MPC", "RMS_POPUSTPOS", "RMZ_POS_SIFRAOSIGURANJA", "RMS_ROK", "RMZ_BF", "RMZ_OBRJED", "RMZ_VOZAC", "RMS_GARANCIJA", "ART_RANG"}
                t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If({"RMS_IZLAZ", "RMS_VPC", "RMS_MPC", "RMS_POPUSTPOS"}.Contains(k), GetType(Decimal), GetType(String))))
            Next
            For Each s In stavke.Where(odabrana)
                Dim z = zag(s), a = artikal(s)
                Dim partner = Tekst(z, If(CBool(ulaz("JeZbirno_JeKupac")), "RMZ_PARTNER", "RMZ_PRIMALAC"))
                t.Rows.Add(Tekst(z, "RMZ_SKLADISTE"), s("RMS_SIFRA"), Tekst(a, "ART_NAZIV"), Tekst(a, "ART_KATBR"), naziv(partner), Tekst(z, "RMZ_DOK"), polje(z, "RMZ_DATDOK"),
                           broj(s, "RMS_IZLAZ"), broj(s, "RMS_VPC"), broj(s, "RMS_MPC"), broj(s, "RMS_POPUSTPOS"), Tekst(z, "RMZ_POS_SIFRAOSIGURANJA"), Tekst(s, "RMS_ROK"),
                           Tekst(z, "RMZ_BF"), Tekst(z, "RMZ_OBRJED"), Tekst(z, "RMZ_VOZAC"), Tekst(s, "RMS_GARANCIJA"), Tekst(a, "ART_RANG"))
            Next
            Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", CStr(t.Rows.Count)}})
        End SyncLock
    End Function

End Class
