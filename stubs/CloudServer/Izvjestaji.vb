' Stand-in cloud server: the old stock and the sales realization (CloudRMServisi3), worked out from the goods documents
' kept in Roba.vb (family "Robno", tblRMZag / tblRMSta), as the bytes of a data set with the table UlaziIzlazi that
' RMStareZaliheReport and RMRealizacijaReport read. The chosen warehouses (tblSklad), article groups (tblArtGrupe) and,
' when sent, producers / importers (Proizvodjaci, Uvoznici: their till PLU) filter the lines; GroupPolja names the
' grouping fields (dbo.table.FIELD|...), whose values are GRUPA1, GRUPA2 ... of each row, one row per group and article.
' Report_StareZalihe: each article's stock up to the day (NaDan) whose last line (Vrsta 0 any document, 1 a line moving
' stock in or out, 2 a line in) is BrojDana days or more before it: KOLICINA the stock, VRIJEDNOST its value in less out
' at the price chosen (KontrolnoPolje 1 purchase, 2 selling, 3 retail), MaxiDatum that line's day, BrojDana the days since.
' Report_RealizacijeRazno: the invoices' (kinds 2x) lines in the period: KOLICINA out, VRIJEDNOST at the price chosen,
' nv the purchase value, MARZA, PDV and POPUST the lines' margin, tax and discount values, MARZAPOS the margin in % of nv.
' The collective invoice's print (CloudRM PrintFakturaZbirna): the partner's invoices' (or pro-formas') lines in the period
' (Faktura; none when the partner's type, P_TIPPARTNERA, is not among the types sent encrypted, NizTipova) and their tax per tariff (Porezi). The shifts' turnover (PrometSmjene_PoDatumuReport / _PoSmjeniReport, per receipt):
' the till receipts of the warehouse in the period or shifts with their amount, payments, tax and categories. The payments'
' pivot (CloudRMServisi2 FaktureNaciniPlacanja_Pivotkontrola): each kept payment of the warehouse's documents with its document;
' the turnover by payment method (CloudRMServisi Fakture_PrometPoNacinuPlacanja): those payments summed per method and group.
Partial Public Class Store

    ''' <summary>The answer of one of these reports, or Nothing for any other operation.</summary>
    Private Function Izvjestaji(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudRM" AndAlso op.Name = "PrintFakturaZbirna" Then Return New Dictionary(Of String, Object) From {{"", Zbirna(firma, ulaz)}, {"sMessage", ""}}
        If op.Contract = "ICloudRMServisi" AndAlso op.Name = "Fakture_PrometPoNacinuPlacanja" Then Return New Dictionary(Of String, Object) From {{"", PrometPoNacinuPlacanja(firma, ulaz)}}
        If op.Name = "FaktureNaciniPlacanja_Pivotkontrola" Then
            Dim ms As New IO.MemoryStream()
            PlacanjaPivot(firma, ulaz).WriteXml(ms, XmlWriteMode.WriteSchema)
            Return Odgovor(op, New Dictionary(Of String, Object) From {{"Bajtovi", ms.ToArray()}, {"IsZip", False}, {"Odgovor", ""}})
        End If
        If op.Contract = "ICloudRMServisi3" AndAlso {"PrometSmjene_PoDatumuReport", "PrometSmjene_PoSmjeniReport"}.Contains(op.Name) AndAlso CInt(ulaz("PoArtiklima")) = 0 Then Return New Dictionary(Of String, Object) From {{"", PrometSmjene(firma, ulaz)}}
        If op.Contract <> "ICloudRMServisi3" OrElse Not {"Report_StareZalihe", "Report_RealizacijeRazno"}.Contains(op.Name) Then Return Nothing
        Dim stare = op.Name = "Report_StareZalihe"
        SyncLock _lock
            Dim polje = Function(r As DataRow, k As String) If(r IsNot Nothing AndAlso r.Table.Columns.Contains(k), r(k), DBNull.Value)
            Dim broj = Function(r As DataRow, k As String) If(IsDBNull(polje(r, k)) OrElse Convert.ToString(polje(r, k)) = "", 0D, Convert.ToDecimal(polje(r, k), Globalization.CultureInfo.InvariantCulture))
            Dim artikli = Redovi(Kept(firma, "Artikli", False))
            Dim partneri = Redovi(Kept(firma, "Partneri", False))
            Dim artikal = Function(sifra As Object) artikli.FirstOrDefault(Function(a) Convert.ToString(a("ART_SIFRA")) = Convert.ToString(sifra))
            Dim robno = Kept(firma, "Robno", False)
            Dim zaglavlja = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMZag"), robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID"))), New Dictionary(Of String, DataRow))
            Dim stavke = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMSta"), robno.Tables("tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.ContainsKey(Convert.ToString(s("RMZ_ID")))).ToList(), New List(Of DataRow))
            Dim zag = Function(s As DataRow) zaglavlja(Convert.ToString(s("RMZ_ID")))
            Dim datum = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_DATDOK")), Date.MinValue, CDate(zag(s)("RMZ_DATDOK")).Date)
            Dim vrsta = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_VD")), 0, CInt(zag(s)("RMZ_VD")) \ 10)
            Dim izvor = CType(ulaz("DS"), DataSet)
            Dim izbor = Function(tabela As String) If(izvor IsNot Nothing AndAlso izvor.Tables.Contains(tabela), izvor.Tables(tabela).Rows.Cast(Of DataRow)().Select(Function(x) Convert.ToString(x(0))).ToList(), Nothing)
            Dim sklad = izbor("tblSklad"), grupeNiz = izbor("tblArtGrupe"), proizv = izbor("Proizvodjaci"), uvoz = izbor("Uvoznici")
            ' A producer or importer chosen by its till PLU is the partner of that PLU.
            Dim partnerPLU = Function(sifra As Object) Convert.ToString(polje(partneri.FirstOrDefault(Function(p) Convert.ToString(p("P_SIFRA")) = Convert.ToString(sifra)), "P_PLUKASE"))
            Dim uzeta = Function(s As DataRow) As Boolean
                            Dim a = artikal(s("RMS_SIFRA"))
                            Return (sklad Is Nothing OrElse sklad.Contains(Convert.ToString(zag(s)("RMZ_SKLADISTE")))) AndAlso
                                   (grupeNiz Is Nothing OrElse grupeNiz.Contains(Convert.ToString(polje(a, "ART_GRUPA")))) AndAlso
                                   (proizv Is Nothing OrElse proizv.Contains(partnerPLU(polje(a, "ART_PROIZVID")))) AndAlso
                                   (uvoz Is Nothing OrElse uvoz.Contains(partnerPLU(polje(a, "ART_UVOZNIK"))))
                        End Function
            Dim polja = Convert.ToString(ulaz("GroupPolja")).Split("|"c).Where(Function(x) x <> "").Select(Function(x) x.Substring(x.LastIndexOf("."c) + 1)).ToList()
            Dim vrijednostPolja = Function(s As DataRow, k As String) As String
                                      If k.StartsWith("RMZ_") Then Return Convert.ToString(polje(zag(s), k))
                                      If k.StartsWith("P_") Then Return Convert.ToString(polje(partneri.FirstOrDefault(Function(p) Convert.ToString(p("P_SIFRA")) = Convert.ToString(polje(zag(s), "RMZ_PARTNER"))), k))
                                      Return Convert.ToString(polje(artikal(s("RMS_SIFRA")), k))
                                  End Function
            Dim cijena = {"NV", "NV", "VPV", "MPV"}(Math.Max(0, Math.Min(CInt(ulaz("KontrolnoPolje")), 3)))
            Dim t As New DataTable("UlaziIzlazi")
            For i = 1 To Math.Max(polja.Count, 1)
                t.Columns.Add("GRUPA" & i)
            Next
            t.Columns.Add("SIFRA") : t.Columns.Add("NAZIV")
            For Each k In If(stare, {"KOLICINA", "VRIJEDNOST"}, {"KOLICINA", "VRIJEDNOST", "nv", "MARZA", "MARZAPOS", "PDV", "POPUST"})
                t.Columns.Add(k, GetType(Decimal))
            Next
            Dim linije As IEnumerable(Of DataRow)
            If stare Then
                t.Columns.Add("MaxiDatum", GetType(Date)) : t.Columns.Add("BrojDana", GetType(Integer))
                linije = stavke.Where(Function(s) datum(s) <= CDate(ulaz("NaDan")).Date AndAlso uzeta(s))
            Else
                linije = stavke.Where(Function(s) vrsta(s) = 2 AndAlso datum(s) >= CDate(ulaz("odDatuma")).Date AndAlso datum(s) <= CDate(ulaz("doDatuma")).Date AndAlso uzeta(s))
            End If
            For Each g In linije.GroupBy(Function(s) String.Join("|", polja.Select(Function(k) vrijednostPolja(s, k))) & "|" & Convert.ToString(s("RMS_SIFRA"))).OrderBy(Function(x) x.Key)
                Dim r = t.NewRow()
                For i = 0 To polja.Count - 1
                    r("GRUPA" & (i + 1)) = vrijednostPolja(g.First(), polja(i))
                Next
                r("SIFRA") = g.First()("RMS_SIFRA") : r("NAZIV") = polje(artikal(g.First()("RMS_SIFRA")), "ART_NAZIV")
                If stare Then
                    ' Pro-formas (kinds 3x) move no stock.
                    Dim zaliha = g.Where(Function(s) vrsta(s) <> 3).ToList()
                    r("KOLICINA") = zaliha.Sum(Function(s) broj(s, "RMS_ULAZ") - broj(s, "RMS_IZLAZ"))
                    r("VRIJEDNOST") = zaliha.Sum(Function(s) broj(s, "RMS_ULAZ" & cijena) - broj(s, "RMS_IZLAZ" & cijena))
                    Dim vrstaDatuma = CInt(ulaz("Vrsta"))
                    Dim zadnje = g.Where(Function(s) vrstaDatuma = 0 OrElse (vrstaDatuma = 1 AndAlso broj(s, "RMS_ULAZ") + broj(s, "RMS_IZLAZ") <> 0) OrElse (vrstaDatuma = 2 AndAlso broj(s, "RMS_ULAZ") <> 0)).Select(datum).DefaultIfEmpty(Date.MinValue).Max()
                    If CDec(r("KOLICINA")) = 0 OrElse zadnje = Date.MinValue Then Continue For
                    r("MaxiDatum") = zadnje
                    r("BrojDana") = CInt((CDate(ulaz("NaDan")).Date - zadnje).TotalDays)
                    If CInt(r("BrojDana")) < CInt(ulaz("BrojDana")) Then Continue For
                Else
                    r("KOLICINA") = g.Sum(Function(s) broj(s, "RMS_IZLAZ"))
                    r("VRIJEDNOST") = g.Sum(Function(s) broj(s, "RMS_IZLAZ" & cijena))
                    r("nv") = g.Sum(Function(s) broj(s, "RMS_IZLAZNV"))
                    r("MARZA") = g.Sum(Function(s) broj(s, "RMS_IZLAZMARZAV"))
                    r("MARZAPOS") = If(CDec(r("nv")) = 0, 0D, Math.Round(CDec(r("MARZA")) / CDec(r("nv")) * 100, 2))
                    r("PDV") = g.Sum(Function(s) broj(s, "RMS_IZLAZPOREZV"))
                    r("POPUST") = g.Sum(Function(s) broj(s, "RMS_POPUSTV"))
                End If
                t.Rows.Add(r)
            Next
            Dim izvjestaj As New DataSet("RMIzvjestaji1")
            izvjestaj.Tables.Add(t)
            Dim ms As New IO.MemoryStream()
            izvjestaj.WriteXml(ms, XmlWriteMode.WriteSchema)
            Return Odgovor(op, New Dictionary(Of String, Object) From {{"data", ms.ToArray()}, {"isZip", False}, {"sMessage", ""}})
        End SyncLock
    End Function

    ''' <summary>The shifts' turnover: the till receipts (headers with a till, RMZ_POS_KASA) of the warehouse in the period, or
    ''' in the shifts OdSmjene..DoSmjene, of the till SamoSaKase (0 or 255: every till): PrometSmjeneDT a row per receipt with
    ''' its amount (its lines' retail value), NP its payments per method, Porezi the lines' base and tax per tariff, KAT the
    ''' lines' retail value per category of their articles' groups.</summary>
    Private Function PrometSmjene(firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim odgovor As New DataSet("RMIzvjestaji1")
        Dim t = odgovor.Tables.Add("PrometSmjeneDT")
        t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_POS_KASA", GetType(Integer)) : t.Columns.Add("RMZ_POS_SMJENA", GetType(Integer)) : t.Columns.Add("VRIJEME", GetType(Date)) : t.Columns.Add("BF") : t.Columns.Add("Iznos", GetType(Decimal))
        Dim np = odgovor.Tables.Add("NP") : np.Columns.Add("NP_NAZIV") : np.Columns.Add("Uplata", GetType(Decimal))
        Dim porezi = odgovor.Tables.Add("Porezi")
        porezi.Columns.Add("RMS_TARIFA") : porezi.Columns.Add("RMS_POREZPOS", GetType(Decimal)) : porezi.Columns.Add("Osnovica", GetType(Decimal)) : porezi.Columns.Add("Porez", GetType(Decimal))
        Dim kat = odgovor.Tables.Add("KAT") : kat.Columns.Add("KAT") : kat.Columns.Add("IZNOS", GetType(Decimal))
        Dim broj = Function(r As DataRow, k As String) If(Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) OrElse Convert.ToString(r(k)) = "", 0D, Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture))
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", False)
            If robno Is Nothing OrElse Not robno.Tables.Contains("tblRMZag") OrElse Not robno.Tables("tblRMZag").Columns.Contains("RMZ_POS_KASA") Then Return odgovor
            Dim kasa = CInt(ulaz("SamoSaKase"))
            Dim uzet = Function(z As DataRow) As Boolean
                           If Convert.ToString(z("RMZ_SKLADISTE")) <> Convert.ToString(ulaz("Skladiste")) OrElse broj(z, "RMZ_POS_KASA") = 0 Then Return False
                           If kasa <> 0 AndAlso kasa <> 255 AndAlso broj(z, "RMZ_POS_KASA") <> kasa Then Return False
                           If ulaz.ContainsKey("OdSmjene") Then Return broj(z, "RMZ_POS_SMJENA") >= CInt(ulaz("OdSmjene")) AndAlso broj(z, "RMZ_POS_SMJENA") <= CInt(ulaz("DoSmjene"))
                           Return Not IsDBNull(z("RMZ_DATDOK")) AndAlso CDate(z("RMZ_DATDOK")).Date >= CDate(ulaz("OdDatuma")).Date AndAlso CDate(z("RMZ_DATDOK")).Date <= CDate(ulaz("DoDatuma")).Date
                       End Function
            Dim racuni = robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().Where(uzet).OrderBy(Function(z) CInt(z("RMZ_ID"))).ToList()
            Dim idevi = racuni.Select(Function(z) Convert.ToString(z("RMZ_ID"))).ToList()
            Dim stavke = If(robno.Tables.Contains("tblRMSta"), robno.Tables("tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) idevi.Contains(Convert.ToString(s("RMZ_ID")))).ToList(), New List(Of DataRow))
            For Each z In racuni
                t.Rows.Add(z("RMZ_DOK"), CInt(broj(z, "RMZ_POS_KASA")), CInt(broj(z, "RMZ_POS_SMJENA")), z("RMZ_DATDOK"), If(z.Table.Columns.Contains("RMZ_BF"), z("RMZ_BF"), DBNull.Value),
                           stavke.Where(Function(s) Convert.ToString(s("RMZ_ID")) = Convert.ToString(z("RMZ_ID"))).Sum(Function(s) broj(s, "RMS_IZLAZMPV")))
            Next
            For Each g In Redovi(Kept(firma, "FaktSta", False)).Where(Function(p) p.Table.Columns.Contains("NP_NAZIV") AndAlso idevi.Contains(Convert.ToString(p("RMZ_ID")))).GroupBy(Function(p) Convert.ToString(p("NP_NAZIV"))).OrderBy(Function(x) x.Key)
                np.Rows.Add(g.Key, g.Sum(Function(p) broj(p, "RMZ_UPLATA")))
            Next
            For Each g In stavke.GroupBy(Function(s) Convert.ToString(s("RMS_TARIFA")) & "|" & broj(s, "RMS_POREZPOS")).OrderBy(Function(x) x.Key)
                porezi.Rows.Add(g.First()("RMS_TARIFA"), broj(g.First(), "RMS_POREZPOS"), g.Sum(Function(s) broj(s, "RMS_IZLAZVPV")), g.Sum(Function(s) broj(s, "RMS_IZLAZPOREZV")))
            Next
            Dim artikli = Redovi(Kept(firma, "Artikli", False)), grupe = Redovi(Kept(firma, "GrupeArtikala", False))
            Dim kategorija = Function(s As DataRow) As String
                                 Dim a = artikli.FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(s("RMS_SIFRA")))
                                 Dim gr = If(a Is Nothing, Nothing, grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = Convert.ToString(a("ART_GRUPA"))))
                                 Return If(gr Is Nothing OrElse Not gr.Table.Columns.Contains("AGP_KATEGORIJA"), "", Convert.ToString(gr("AGP_KATEGORIJA")))
                             End Function
            For Each g In stavke.GroupBy(kategorija).OrderBy(Function(x) x.Key)
                kat.Rows.Add(g.Key, g.Sum(Function(s) broj(s, "RMS_IZLAZMPV")))
            Next
        End SyncLock
        Return odgovor
    End Function

    ''' <summary>The turnover by payment method (PrometFakturaDT): the payments kept with the documents (FaktSta, by RMZ_ID) of the
    ''' chosen warehouses in the period, summed (MPV) per method (PARTNER, as the report's recapitulation names it) within the
    ''' two groups the report lays out: Grupa 0 by warehouse (DOK the warehouse, NALOG the day), else by day (DOK the day, NALOG
    ''' the warehouse); with Nula_BezDnevne 2 or 3 also per user (KORISNIK: the header's RMZ_USERID), till (KASA) and shift (SMJENA).</summary>
    Private Function PrometPoNacinuPlacanja(firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim odgovor As New DataSet("RMIzvjestaji1")
        Dim t = odgovor.Tables.Add("PrometFakturaDT")
        Dim poSkladistu = CInt(ulaz("Grupa")) = 0, poKasi = CInt(ulaz("Nula_BezDnevne")) >= 2
        t.Columns.Add("DOK", If(poSkladistu, GetType(String), GetType(Date))) : t.Columns.Add("NALOG", If(poSkladistu, GetType(Date), GetType(String)))
        t.Columns.Add("KORISNIK") : t.Columns.Add("KASA") : t.Columns.Add("SMJENA") : t.Columns.Add("PARTNER") : t.Columns.Add("MPV", GetType(Decimal))
        Dim sklad = Convert.ToString(ulaz("nizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
        Dim tekst = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k), "", Convert.ToString(r(k)))
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", False)
            If robno Is Nothing OrElse Not robno.Tables.Contains("tblRMZag") Then Return odgovor
            Dim zaglavlja = robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim placanja = Redovi(Kept(firma, "FaktSta", False)).Where(Function(x) x.Table.Columns.Contains("NP_NAZIV") AndAlso x.Table.Columns.Contains("RMZ_ID") AndAlso zaglavlja.ContainsKey(Convert.ToString(x("RMZ_ID")))).
                Select(Function(x) Tuple.Create(x, zaglavlja(Convert.ToString(x("RMZ_ID"))))).
                Where(Function(x) sklad.Contains(Convert.ToString(x.Item2("RMZ_SKLADISTE"))) AndAlso Not IsDBNull(x.Item2("RMZ_DATDOK")) AndAlso
                                  CDate(x.Item2("RMZ_DATDOK")).Date >= CDate(ulaz("odDatum")).Date AndAlso CDate(x.Item2("RMZ_DATDOK")).Date <= CDate(ulaz("doDatum")).Date)
            For Each g In placanja.GroupBy(Function(x) String.Join("|", tekst(x.Item2, "RMZ_SKLADISTE"), CDate(x.Item2("RMZ_DATDOK")).ToString("yyyyMMdd"), If(poKasi, tekst(x.Item2, "RMZ_USERID") & "|" & tekst(x.Item2, "RMZ_POS_KASA") & "|" & tekst(x.Item2, "RMZ_POS_SMJENA"), ""), tekst(x.Item1, "NP_NAZIV"))).OrderBy(Function(x) x.Key)
                Dim z = g.First().Item2
                Dim dan As Object = CDate(z("RMZ_DATDOK")).Date, skl As Object = tekst(z, "RMZ_SKLADISTE")
                t.Rows.Add(If(poSkladistu, skl, dan), If(poSkladistu, dan, skl), If(poKasi, tekst(z, "RMZ_USERID"), ""), If(poKasi, tekst(z, "RMZ_POS_KASA"), ""), If(poKasi, tekst(z, "RMZ_POS_SMJENA"), ""),
                           tekst(g.First().Item1, "NP_NAZIV"), g.Sum(Function(x) If(IsDBNull(x.Item1("RMZ_UPLATA")), 0D, Convert.ToDecimal(x.Item1("RMZ_UPLATA"), Globalization.CultureInfo.InvariantCulture))))
            Next
        End SyncLock
        Return odgovor
    End Function

    ''' <summary>The payments' pivot: a row per payment kept with a document (family FaktSta, by RMZ_ID) of the warehouse in the
    ''' period, or (PoSmjeni) in the shifts OdSmjene..DoSmjene: the document's warehouse (and name), shift, till, number, day,
    ''' partner, recipient and the partner's type, its amount (MPV, its lines' retail value), the method (NP_NAZIV) and the
    ''' payment (RMZ_UPLATA). UserName and OdgodjenoPlacanje stay empty: nothing names what fills them.</summary>
    Private Function PlacanjaPivot(firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim odgovor As New DataSet("Grid")
        Dim t = odgovor.Tables.Add("Placanja")
        For Each k In {"RMZ_SKLADISTE", "SKL_NAZIV", "RMZ_POS_SMJENA", "RMZ_POS_KASA", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER", "RMZ_PRIMALAC", "P_TIP", "NP_NAZIV", "MPV", "RMZ_UPLATA", "UserName", "OdgodjenoPlacanje"}
            t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If(k = "MPV" OrElse k = "RMZ_UPLATA", GetType(Decimal), If(k.StartsWith("RMZ_POS") OrElse k = "RMZ_SKLADISTE", GetType(Integer), GetType(String)))))
        Next
        Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) OrElse Convert.ToString(r(k)) = "", 0D, Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture))
        Dim tekst = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k), "", Convert.ToString(r(k)))
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", False)
            If robno Is Nothing OrElse Not robno.Tables.Contains("tblRMZag") Then Return odgovor
            Dim zaglavlja = robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim stavke = If(robno.Tables.Contains("tblRMSta"), robno.Tables("tblRMSta").Rows.Cast(Of DataRow)().ToList(), New List(Of DataRow))
            Dim skladista = Redovi(Kept(firma, "Sklad", False)), partneri = Redovi(Kept(firma, "Partneri", False))
            For Each p In Redovi(Kept(firma, "FaktSta", False)).Where(Function(x) x.Table.Columns.Contains("NP_NAZIV") AndAlso x.Table.Columns.Contains("RMZ_ID")).OrderBy(Function(x) CInt(x("RMZ_ID")))
                Dim z As DataRow = Nothing
                If Not zaglavlja.TryGetValue(Convert.ToString(p("RMZ_ID")), z) OrElse Convert.ToString(z("RMZ_SKLADISTE")) <> Convert.ToString(ulaz("Skladiste")) Then Continue For
                If CBool(ulaz("PoSmjeni")) Then
                    If broj(z, "RMZ_POS_SMJENA") < CInt(ulaz("OdSmjene")) OrElse broj(z, "RMZ_POS_SMJENA") > CInt(ulaz("DoSmjene")) Then Continue For
                ElseIf IsDBNull(z("RMZ_DATDOK")) OrElse CDate(z("RMZ_DATDOK")).Date < CDate(ulaz("OdDatuma")).Date OrElse CDate(z("RMZ_DATDOK")).Date > CDate(ulaz("DoDatuma")).Date Then
                    Continue For
                End If
                Dim partner = partneri.FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = tekst(z, "RMZ_PARTNER"))
                t.Rows.Add(CInt(broj(z, "RMZ_SKLADISTE")), tekst(skladista.FirstOrDefault(Function(x) Convert.ToString(x("SKL_ID")) = Convert.ToString(z("RMZ_SKLADISTE"))), "SKL_NAZIV"),
                           CInt(broj(z, "RMZ_POS_SMJENA")), CInt(broj(z, "RMZ_POS_KASA")), tekst(z, "RMZ_DOK"), z("RMZ_DATDOK"), tekst(z, "RMZ_PARTNER"), tekst(z, "RMZ_PRIMALAC"), tekst(partner, "P_TIP"),
                           tekst(p, "NP_NAZIV"), stavke.Where(Function(s) Convert.ToString(s("RMZ_ID")) = Convert.ToString(z("RMZ_ID"))).Sum(Function(s) broj(s, "RMS_IZLAZMPV")), broj(p, "RMZ_UPLATA"), "", "")
            Next
        End SyncLock
        Return odgovor
    End Function

    ''' <summary>The collective invoice's print data: the lines (as IspisFakture prints an invoice) of the partner's documents of
    ''' the chosen warehouses in the period, Vrsta 1 the invoices (kinds 2x), 2 the pro-formas (3x); of the chosen groups
    ''' (sNizGrupa, none: all). Vrsta 0 ("odgodjeno") names no rule in the program and gives no lines.</summary>
    Private Function Zbirna(firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim odgovor As DataSet = IspisFakture(firma, 0)
        ' The tax recapitulation (Porezi, filled below): per tariff and rate, the lines' base and tax; there, empty, when no lines are given.
        Dim porezi = odgovor.Tables.Add("Porezi")
        porezi.Columns.Add("RMS_TARIFA") : porezi.Columns.Add("RMS_POREZPOS", GetType(Decimal)) : porezi.Columns.Add("Osnovica", GetType(Decimal)) : porezi.Columns.Add("Porez", GetType(Decimal))
        Dim vrsta = CInt(ulaz("Vrsta"))
        Dim sklad = Convert.ToString(ulaz("NizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
        Dim grupe = Convert.ToString(ulaz("sNizGrupa")).Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
        Dim odDana = CDate(ulaz("OdDat")).Date, doDana = CDate(ulaz("DoDat")).Date
        Dim tipovi = SifreIzListe(ulaz("NizTipova"))
        SyncLock _lock
            Dim artikli = Redovi(Kept(firma, "Artikli", False))
            Dim kupac = Redovi(Kept(firma, "Partneri", False)).FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(ulaz("Partner")))
            If tipovi.Count > 0 AndAlso Not tipovi.Contains(Tekst(kupac, "P_TIPPARTNERA")) Then Return odgovor
            Dim robno = Kept(firma, "Robno", False)
            If vrsta = 0 OrElse robno Is Nothing OrElse Not robno.Tables.Contains("tblRMZag") Then Return odgovor
            For Each z In robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().Where(Function(x) Not IsDBNull(x("RMZ_VD")) AndAlso CInt(x("RMZ_VD")) \ 10 = vrsta + 1 AndAlso
                                                                              Convert.ToString(x("RMZ_PARTNER")) = Convert.ToString(ulaz("Partner")) AndAlso sklad.Contains(Convert.ToString(x("RMZ_SKLADISTE"))) AndAlso
                                                                              Not IsDBNull(x("RMZ_DATDOK")) AndAlso CDate(x("RMZ_DATDOK")).Date >= odDana AndAlso CDate(x("RMZ_DATDOK")).Date <= doDana).OrderBy(Function(x) CDate(x("RMZ_DATDOK"))).ThenBy(Function(x) CInt(x("RMZ_ID")))
                For Each r As DataRow In IspisFakture(firma, CInt(z("RMZ_ID"))).Tables("Faktura").Rows
                    Dim a = artikli.FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(r("ARTIKAL_SIFRA")))
                    If grupe.Count > 0 AndAlso (a Is Nothing OrElse Not grupe.Contains(Convert.ToString(a("ART_GRUPA")))) Then Continue For
                    r("RBR") = odgovor.Tables("Faktura").Rows.Count + 1
                    odgovor.Tables("Faktura").ImportRow(r)
                Next
            Next
        End SyncLock
        For Each g In odgovor.Tables("Faktura").Rows.Cast(Of DataRow)().GroupBy(Function(x) Convert.ToString(x("RMS_TARIFA")) & "|" & Convert.ToString(x("RMS_POREZPOS"))).OrderBy(Function(x) x.Key)
            porezi.Rows.Add(g.First()("RMS_TARIFA"), g.First()("RMS_POREZPOS"), g.Sum(Function(x) CDec(x("OSNOVICA"))), g.Sum(Function(x) CDec(x("POREZ_PRECIZNI"))))
        Next
        Return odgovor
    End Function

End Class
