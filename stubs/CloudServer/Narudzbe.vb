' Stand-in cloud server: the consolidated supplier order (CloudRMServisi4 ZbirneNar_*, the supplier orders' header
' wizard NarudzbeDobavWizardZag and its order NarudzbeDobavZbirna). Its "baskets" are the customer orders Roba.vb keeps
' (family "Robno", kinds 12 and 13, quantity RMS_ULAZ); a consolidated order (family "ZbirneNar": tblZbirneZag NAZ_ID,
' NAZ_DOK, NAZ_DATDOK, NAZ_NAPOMENA, NAZ_ZAKLJUCENA; tblZbirneKorpe its baskets; tblZbirneSta one line per article,
' NAS_KOLICINA the baskets' sum, NAS_NARUCITI what is ordered from suppliers, NAS_PRENOS, NAS_ZAOSTATAK, NAS_ODBIJENO;
' tblZbirneStaX each supplier's quantity and price of a line) is made from the checked baskets, takes more or gives one
' back, and when each line is dealt with is closed into one supplier order (kind 11, the ordered quantity in
' RMS_POS_UDIOZAVODA as the order screen keeps it) per supplier, in the first basket's warehouse.
' The supplier order's wizard from the work orders (NarudzbeDobavWizardRadN) puts their material lines on the order
' (NarudzbeDob_RadniNalog) and reads a warehouse's stock from the same kept lines (StanjeArtikalaSvihNaSkladistu).
Partial Public Class Store

    ''' <summary>The answer of a consolidated-order operation, or Nothing for any other operation.</summary>
    Private Function ZbirneNarudzbe(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name = "NarudzbeDob_Auto" OrElse op.Name = "RM_NarudzbeDob_NaruciDoMax" Then Return NarudzbaPoPrijedlogu(op, firma, ulaz)
        If op.Name = "NarudzbeDob_RadniNalog" OrElse op.Name = "StanjeArtikalaSvihNaSkladistu" Then Return IzRadnihNaloga(op, firma, ulaz)
        If Not (op.Name.StartsWith("ZbirneNar_") OrElse op.Name = "ZbirneNarSta_Narucivanje_Snimi") Then Return Nothing
        Dim vrijednost = Function(k As String) As Object
                             Dim v As Object = Nothing
                             ulaz.TryGetValue(k, v)
                             Return v
                         End Function
        Dim niz = Function(k As String) Convert.ToString(vrijednost(k)).Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
        SyncLock _lock
            Dim zn = Kept(firma, "ZbirneNar", True)
            Dim zag = ZbirnaTabela(zn, "tblZbirneZag", {"NAZ_ID", "NAZ_DOK", "NAZ_DATDOK", "NAZ_NAPOMENA", "NAZ_ZAKLJUCENA"})
            Dim korpe = ZbirnaTabela(zn, "tblZbirneKorpe", {"NAK_ID", "NAZ_ID", "RMZ_ID"})
            Dim sta = ZbirnaTabela(zn, "tblZbirneSta", {"NAS_ID", "NAZ_ID", "NAS_SIFRA", "NAS_KOLICINA", "NAS_NARUCITI", "NAS_PRENOS", "NAS_ZAOSTATAK", "NAS_ODBIJENO"})
            Dim stax = ZbirnaTabela(zn, "tblZbirneStaX", {"NASX_ID", "NAS_ID", "NASX_DOBAV", "NASX_KOLICINA", "NASX_NC"})
            Dim robno = Kept(firma, "Robno", True)
            Dim rmz = RobnaTabela(robno, "tblRMZag"), rms = RobnaTabela(robno, "tblRMSta")
            Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) OrElse Convert.ToString(r(k)) = "", 0D, Convert.ToDecimal(r(k)))
            Dim tekst = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), "", Convert.ToString(r(k)))
            Dim artikli = Redovi(Kept(firma, "Artikli", False))
            Dim artikal = Function(sifra As String) artikli.FirstOrDefault(Function(a) Convert.ToString(a("ART_SIFRA")) = sifra)
            Dim partner = Function(sifra As String) Redovi(Kept(firma, "Partneri", False)).FirstOrDefault(Function(p) Convert.ToString(p("P_SIFRA")) = sifra)
            Dim skladNaziv = Function(id As String) tekst(Redovi(Kept(firma, "Sklad", False)).FirstOrDefault(Function(s) Convert.ToString(s("SKL_ID")) = id), "SKL_NAZIV")
            Dim uZbirnoj = New HashSet(Of String)(korpe.Rows.Cast(Of DataRow)().Select(Function(k) Convert.ToString(k("RMZ_ID"))))
            Dim aktivna = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(z) broj(z, "NAZ_ZAKLJUCENA") = 0)
            Dim korpeNarudzbe = Function(nazId As String) korpe.Rows.Cast(Of DataRow)().Where(Function(k) Convert.ToString(k("NAZ_ID")) = nazId).Select(Function(k) Convert.ToString(k("RMZ_ID"))).ToList()
            Dim linije = Function(nazId As String) sta.Rows.Cast(Of DataRow)().Where(Function(s) Convert.ToString(s("NAZ_ID")) = nazId).ToList()
            ' A list of baskets (customer orders) as the wizard's grids show them.
            Dim listaKorpi = Function(ids As IEnumerable(Of String)) As DataTable
                                 Dim t As New DataTable("Korpe")
                                 For Each k In {"RMZ_ID", "RMZ_SKLADISTE", "SKL_NAZIV", "RMZ_DOK", "RMZ_DATDOK", "RMZ_VD", "RMZ_KNJIZENO", "RMZ_POS_STATUS", "POS_STATUS", "PARTNERNAZIV", "RMZ_NAPOMENA"}
                                     t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If({"RMZ_ID", "RMZ_SKLADISTE", "RMZ_VD", "RMZ_KNJIZENO", "RMZ_POS_STATUS"}.Contains(k), GetType(Integer), GetType(String))))
                                 Next
                                 For Each z In rmz.Rows.Cast(Of DataRow)().Where(Function(x) ids.Contains(Convert.ToString(x("RMZ_ID"))))
                                     t.Rows.Add(z("RMZ_ID"), z("RMZ_SKLADISTE"), skladNaziv(tekst(z, "RMZ_SKLADISTE")), z("RMZ_DOK"), z("RMZ_DATDOK"), z("RMZ_VD"), CInt(broj(z, "RMZ_KNJIZENO")), CInt(broj(z, "RMZ_POS_STATUS")),
                                                tekst(z, "RMZ_POS_STATUS"), tekst(partner(tekst(z, "RMZ_PARTNER")), "P_NAZIV"), tekst(z, "RMZ_NAPOMENA"))
                                 Next
                                 Return t
                             End Function
            ' The lines of a consolidated order from its baskets: each article's quantity the sum of the baskets' lines;
            ' an article's kept line keeps what was ordered, transferred, left and rejected of it.
            Dim preracunaj = Sub(nazId As String)
                                 Dim ids = korpeNarudzbe(nazId)
                                 Dim zbir = rms.Rows.Cast(Of DataRow)().Where(Function(s) ids.Contains(Convert.ToString(s("RMZ_ID")))).GroupBy(Function(s) Convert.ToString(s("RMS_SIFRA"))).ToDictionary(Function(g) g.Key, Function(g) g.Sum(Function(s) broj(s, "RMS_ULAZ")))
                                 For Each s In linije(nazId).Where(Function(x) Not zbir.ContainsKey(Convert.ToString(x("NAS_SIFRA"))) AndAlso broj(x, "NAS_NARUCITI") = 0)
                                     sta.Rows.Remove(s)
                                 Next
                                 For Each par In zbir
                                     Dim s = linije(nazId).FirstOrDefault(Function(x) Convert.ToString(x("NAS_SIFRA")) = par.Key)
                                     If s Is Nothing Then s = sta.Rows.Add(NajveciId(zn) + 1, CInt(nazId), par.Key, 0D, 0D, 0D, 0D, 0D)
                                     s("NAS_KOLICINA") = par.Value
                                 Next
                                 For Each s In linije(nazId).Where(Function(x) Not zbir.ContainsKey(Convert.ToString(x("NAS_SIFRA"))))
                                     s("NAS_KOLICINA") = 0D
                                 Next
                             End Sub
            Select Case op.Name
                Case "ZbirneNar_PopulateGrid"
                    ' The customer orders in no consolidated order yet.
                    Dim ids = rmz.Rows.Cast(Of DataRow)().Where(Function(z) {12, 13}.Contains(CInt(broj(z, "RMZ_VD"))) AndAlso Not uZbirnoj.Contains(Convert.ToString(z("RMZ_ID")))).Select(Function(z) Convert.ToString(z("RMZ_ID"))).ToList()
                    Dim ds As New DataSet("Narudzbe")
                    ds.Tables.Add(listaKorpi(ids))
                    Return New Dictionary(Of String, Object) From {{"", ds}}
                Case "ZbirneNar_PopulateGridAktivna"
                    ' The open consolidated order (table 0) and its baskets (table 1); none open: no table.
                    Dim ds As New DataSet("Narudzbe")
                    If aktivna IsNot Nothing Then
                        Dim t = zag.Clone()
                        t.ImportRow(aktivna)
                        ds.Tables.Add(t)
                        ds.Tables.Add(listaKorpi(korpeNarudzbe(Convert.ToString(aktivna("NAZ_ID")))))
                    End If
                    Return New Dictionary(Of String, Object) From {{"", ds}}
                Case "ZbirneNar_NovaNarudzba"
                    ' A new consolidated order of the day sent, numbered on from the last, with the baskets named (nizID).
                    Dim id = NajveciId(zn) + 1
                    Dim dok = (zag.Rows.Cast(Of DataRow)().Select(Function(z) CInt(Val(tekst(z, "NAZ_DOK")))).DefaultIfEmpty(0).Max() + 1).ToString("000000")
                    zag.Rows.Add(id, dok, CDate(vrijednost("NaDan")), "", 0)
                    For Each k In niz("nizID")
                        korpe.Rows.Add(NajveciId(zn) + 1, id, CInt(k))
                    Next
                    preracunaj(CStr(id))
                    Return New Dictionary(Of String, Object) From {{"", id}}
                Case "ZbirneNar_DodajJednuNarudzbuNaZbirnu"
                    ' The newly checked baskets (noviNiz) join the order (NazID), whose lines are counted again.
                    For Each k In niz("noviNiz").Where(Function(x) Not uZbirnoj.Contains(x))
                        korpe.Rows.Add(NajveciId(zn) + 1, CInt(vrijednost("NazID")), CInt(k))
                    Next
                    preracunaj(Convert.ToString(vrijednost("NazID")))
                    Return New Dictionary(Of String, Object) From {{"", True}}
                Case "ZbirneNar_SkiniJednuNarudzbuIzZbirne"
                    ' One basket (rmzID) leaves the order it is in; the order's lines are counted again.
                    Dim k = korpe.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(vrijednost("rmzID")))
                    If k Is Nothing Then Return New Dictionary(Of String, Object) From {{"", False}, {"sMsg", ""}}
                    Dim nazId = Convert.ToString(k("NAZ_ID"))
                    korpe.Rows.Remove(k)
                    preracunaj(nazId)
                    Return New Dictionary(Of String, Object) From {{"", True}, {"sMsg", ""}}
                Case "ZbirneNar_OsvjeziPostojeceKolicine"
                    preracunaj(Convert.ToString(vrijednost("NazID")))
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "ZbirneNar_GridStavki"
                    ' The order's lines with their articles and what is available in the warehouse asked (skladStanja: the
                    ' kept lines in less out; orders and pro-formas move none); table StaX the suppliers' quantities.
                    Dim ds As New DataSet("Narudzba")
                    Dim t = ds.Tables.Add("Sta")
                    For Each k In {"NAS_ID", "NAS_SIFRA", "ART_KATBR", "ART_ORGBROJ", "ART_NAZIV", "ART_JM", "ART_GRUPA", "AGP_NAZIV", "RMS_TARIFA", "ART_ZAMJENSKI", "ART_PROIZVID", "NAS_KOLICINA", "NAS_NARUCITI", "NAS_PRENOS", "NAS_ZAOSTATAK", "NAS_ODBIJENO", "RASPOLOZIVO"}
                        t.Columns.Add(k, If(k = "NAS_ID", GetType(Integer), If(k.StartsWith("NAS_") AndAlso k <> "NAS_SIFRA" OrElse k = "RASPOLOZIVO", GetType(Decimal), GetType(String))))
                    Next
                    Dim sklad = Convert.ToString(vrijednost("skladStanja"))
                    Dim uSkladistu = rmz.Rows.Cast(Of DataRow)().Where(Function(z) tekst(z, "RMZ_SKLADISTE") = sklad AndAlso Not {1, 3}.Contains(CInt(broj(z, "RMZ_VD")) \ 10)).Select(Function(z) Convert.ToString(z("RMZ_ID"))).ToList()
                    For Each s In linije(Convert.ToString(vrijednost("ID")))
                        Dim sifra = Convert.ToString(s("NAS_SIFRA"))
                        Dim a = artikal(sifra)
                        Dim stanje = rms.Rows.Cast(Of DataRow)().Where(Function(x) uSkladistu.Contains(Convert.ToString(x("RMZ_ID"))) AndAlso Convert.ToString(x("RMS_SIFRA")) = sifra).Sum(Function(x) broj(x, "RMS_ULAZ") - broj(x, "RMS_IZLAZ"))
                        t.Rows.Add(s("NAS_ID"), sifra, tekst(a, "ART_KATBR"), tekst(a, "ART_ORGBROJ"), tekst(a, "ART_NAZIV"), tekst(a, "ART_JM"), tekst(a, "ART_GRUPA"), "", tekst(a, "ART_TARIFA"), tekst(a, "ART_ZAMJENSKI"), tekst(a, "ART_PROIZVID"),
                                   broj(s, "NAS_KOLICINA"), broj(s, "NAS_NARUCITI"), broj(s, "NAS_PRENOS"), broj(s, "NAS_ZAOSTATAK"), broj(s, "NAS_ODBIJENO"), stanje)
                    Next
                    Dim naruceno = ds.Tables.Add("StaX")
                    naruceno.Columns.Add("NAS_ID", GetType(Integer)) : naruceno.Columns.Add("NASX_DOBAV") : naruceno.Columns.Add("NASX_KOLICINA", GetType(Decimal)) : naruceno.Columns.Add("P_NAZIV") : naruceno.Columns.Add("NASX_NC", GetType(Decimal))
                    Dim nasIds = t.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("NAS_ID"))).ToList()
                    For Each r In stax.Rows.Cast(Of DataRow)().Where(Function(y) nasIds.Contains(Convert.ToString(y("NAS_ID"))))
                        naruceno.Rows.Add(r("NAS_ID"), r("NASX_DOBAV"), broj(r, "NASX_KOLICINA"), tekst(partner(tekst(r, "NASX_DOBAV")), "P_NAZIV"), broj(r, "NASX_NC"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ds}}
                Case "ZbirneNarSta_Narucivanje_Snimi"
                    ' A supplier's quantity and price of a line (a new one, or a change of that supplier's, pojedinacnaIzmjeni);
                    ' the line's ordered quantity is the sum of its suppliers'.
                    If Convert.ToString(vrijednost("Dobav")).Trim() = "" Then Return New Dictionary(Of String, Object) From {{"", "Dobavljač?"}}
                    Dim nasId = Convert.ToString(vrijednost("nasID"))
                    Dim s = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(y) Convert.ToString(y("NAS_ID")) = nasId)
                    If s Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "NAS_ID " & nasId & "?"}}
                    Dim r = stax.Rows.Cast(Of DataRow)().FirstOrDefault(Function(y) Convert.ToString(y("NAS_ID")) = nasId AndAlso Convert.ToString(y("NASX_DOBAV")) = Convert.ToString(vrijednost("Dobav")))
                    If r IsNot Nothing AndAlso True.Equals(vrijednost("pojedinacnaIzmjeni")) Then
                        r("NASX_KOLICINA") = CDec(vrijednost("Kolicina")) : r("NASX_NC") = CDec(vrijednost("NC"))
                    Else
                        stax.Rows.Add(NajveciId(zn) + 1, CInt(nasId), vrijednost("Dobav"), CDec(vrijednost("Kolicina")), CDec(vrijednost("NC")))
                    End If
                    s("NAS_NARUCITI") = stax.Rows.Cast(Of DataRow)().Where(Function(y) Convert.ToString(y("NAS_ID")) = nasId).Sum(Function(y) broj(y, "NASX_KOLICINA"))
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "ZbirneNar_OdbijSvuKolicinuJedneStavke"
                    ' What is left of the line, neither ordered nor transferred, is rejected.
                    Dim s = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(y) Convert.ToString(y("NAS_ID")) = Convert.ToString(vrijednost("NasID")))
                    If s Is Nothing Then Return New Dictionary(Of String, Object) From {{"", False}}
                    s("NAS_ODBIJENO") = Math.Max(0D, broj(s, "NAS_KOLICINA") - broj(s, "NAS_NARUCITI") - broj(s, "NAS_PRENOS"))
                    s("NAS_ZAOSTATAK") = 0D
                    Return New Dictionary(Of String, Object) From {{"", True}}
                Case "ZbirneNar_ZakljuciNarudzbu"
                    ' A line not wholly dealt with (ordered, transferred, left or rejected) keeps the order open: NEDOSTAJE
                    ' and those lines; else each supplier's lines become a supplier order and the order goes to the archive.
                    Dim nazId = Convert.ToString(vrijednost("NAZID"))
                    Dim z = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(y) Convert.ToString(y("NAZ_ID")) = nazId)
                    If z Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "NAZ_ID " & nazId & "?"}}
                    Dim nedostaje = linije(nazId).Where(Function(s) broj(s, "NAS_NARUCITI") + broj(s, "NAS_PRENOS") + broj(s, "NAS_ZAOSTATAK") + broj(s, "NAS_ODBIJENO") < broj(s, "NAS_KOLICINA")).
                        Select(Function(s) s("NAS_SIFRA") & " " & tekst(artikal(Convert.ToString(s("NAS_SIFRA"))), "ART_NAZIV") & ": " & (broj(s, "NAS_KOLICINA") - broj(s, "NAS_NARUCITI") - broj(s, "NAS_PRENOS") - broj(s, "NAS_ZAOSTATAK") - broj(s, "NAS_ODBIJENO")).ToString("0.###", Globalization.CultureInfo.InvariantCulture)).ToList()
                    If nedostaje.Count > 0 Then Return New Dictionary(Of String, Object) From {{"", "NEDOSTAJE|" & String.Join("|", nedostaje)}}
                    Dim prva = rmz.Rows.Cast(Of DataRow)().FirstOrDefault(Function(y) korpeNarudzbe(nazId).Contains(Convert.ToString(y("RMZ_ID"))))
                    Dim nasIds = linije(nazId).ToDictionary(Function(s) Convert.ToString(s("NAS_ID")), Function(s) Convert.ToString(s("NAS_SIFRA")))
                    For Each dobavljac In stax.Rows.Cast(Of DataRow)().Where(Function(y) nasIds.ContainsKey(Convert.ToString(y("NAS_ID")))).GroupBy(Function(y) Convert.ToString(y("NASX_DOBAV")))
                        Dim h As New DataTable("tblRMZag")
                        h.Columns.Add("RMZ_SKLADISTE", GetType(Integer)) : h.Columns.Add("RMZ_VD", GetType(Integer)) : h.Columns.Add("RMZ_DATDOK", GetType(Date)) : h.Columns.Add("RMZ_PARTNER") : h.Columns.Add("RMZ_NAPOMENA")
                        h.Rows.Add(If(prva Is Nothing, 0, CInt(broj(prva, "RMZ_SKLADISTE"))), 11, z("NAZ_DATDOK"), dobavljac.Key, "Zbirna narudžba " & tekst(z, "NAZ_DOK"))
                        Dim l As New DataTable("tblRMSta")
                        l.Columns.Add("RMS_SIFRA") : l.Columns.Add("RMS_POS_UDIOZAVODA", GetType(Decimal)) : l.Columns.Add("RMS_NC", GetType(Decimal))
                        For Each y In dobavljac
                            l.Rows.Add(nasIds(Convert.ToString(y("NAS_ID"))), broj(y, "NASX_KOLICINA"), broj(y, "NASX_NC"))
                        Next
                        NoviDokument(firma, h.Rows(0), l.Rows.Cast(Of DataRow)(), New String()() {})
                    Next
                    z("NAZ_ZAKLJUCENA") = 1
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "ZbirneNar_ArhivaGrid"
                    Dim ds As New DataSet("Zbirne")
                    Dim t = zag.Clone()
                    For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(y) broj(y, "NAZ_ZAKLJUCENA") <> 0)
                        t.ImportRow(z)
                    Next
                    ds.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", ds}}
                Case "ZbirneNar_CboDobavljacaNaNarudzbi", "ZbirneNar_PregledPoDobavljacu"
                    ' The suppliers ordered from on the order (code, name), zipped; and each supplier's lines (Dobav: one supplier, "" all).
                    Dim nasIds = linije(Convert.ToString(vrijednost("NazID"))).ToDictionary(Function(s) Convert.ToString(s("NAS_ID")), Function(s) Convert.ToString(s("NAS_SIFRA")))
                    Dim redovi = stax.Rows.Cast(Of DataRow)().Where(Function(y) nasIds.ContainsKey(Convert.ToString(y("NAS_ID")))).ToList()
                    Dim ds As New DataSet("Dobavljaci")
                    Dim t = ds.Tables.Add("Dobavljaci")
                    If op.Name = "ZbirneNar_CboDobavljacaNaNarudzbi" Then
                        t.Columns.Add("P_SIFRA") : t.Columns.Add("P_NAZIV")
                        For Each d In redovi.Select(Function(y) Convert.ToString(y("NASX_DOBAV"))).Distinct().OrderBy(Function(y) y)
                            t.Rows.Add(d, tekst(partner(d), "P_NAZIV"))
                        Next
                        Return Odgovor(op, New Dictionary(Of String, Object) From {{"ZbirneNar_CboDobavljacaNaNarudzbiResult", Zip.Spakuj(ds)}})
                    End If
                    For Each k In {"NASX_DOBAV", "P_NAZIV", "NAS_SIFRA", "ART_NAZIV", "ART_JM"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("NASX_KOLICINA", GetType(Decimal)) : t.Columns.Add("NASX_NC", GetType(Decimal)) : t.Columns.Add("IZNOS", GetType(Decimal))
                    Dim dobav = Convert.ToString(vrijednost("Dobav"))
                    For Each y In redovi.Where(Function(r) dobav = "" OrElse Convert.ToString(r("NASX_DOBAV")) = dobav).OrderBy(Function(r) Convert.ToString(r("NASX_DOBAV"))).ThenBy(Function(r) nasIds(Convert.ToString(r("NAS_ID"))))
                        Dim sifra = nasIds(Convert.ToString(y("NAS_ID")))
                        t.Rows.Add(y("NASX_DOBAV"), tekst(partner(Convert.ToString(y("NASX_DOBAV"))), "P_NAZIV"), sifra, tekst(artikal(sifra), "ART_NAZIV"), tekst(artikal(sifra), "ART_JM"), broj(y, "NASX_KOLICINA"), broj(y, "NASX_NC"), broj(y, "NASX_KOLICINA") * broj(y, "NASX_NC"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ds}}
            End Select
        End SyncLock
        Return Nothing
    End Function

    ''' <summary>
    ''' The supplier order's lines proposed by its wizards, put on the order (ZagID; an article's line there takes the new
    ''' quantity): NarudzbeDob_Auto orders for Dani days at Posto percent of what the checked warehouses (xNizSklad) sold
    ''' a day in the period (invoices' lines), less their stock, rounded up (ZaokruziKol) or to three decimals;
    ''' RM_NarudzbeDob_NaruciDoMax orders up to the maximum of the warehouse's price list (SKC_MAXKOL) less the stock of
    ''' the warehouse (all warehouses: bSvaSkladista) up to the day, only below the minimum (SKC_MINKOL) when
    ''' samoIspodMinimum is 1. Both take the articles of the groups named (xNizGrupa / nizGrupa of Vrsta 0; producers 1,
    ''' importers 2; none named: all) and, unless told otherwise, only those the supplier's calculations brought; the
    ''' stock is the kept lines in less out (orders and pro-formas move none). The price is the price list's purchase price.
    ''' </summary>
    Private Function NarudzbaPoPrijedlogu(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim vrijednost = Function(k As String) As Object
                             Dim v As Object = Nothing
                             ulaz.TryGetValue(k, v)
                             Return v
                         End Function
        Dim auto = op.Name = "NarudzbeDob_Auto"
        Dim niz = Function(k As String) Convert.ToString(vrijednost(k)).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
        Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) OrElse Convert.ToString(r(k)) = "", 0D, Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture))
        Dim tekst = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), "", Convert.ToString(r(k)))
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim rmz = RobnaTabela(robno, "tblRMZag"), rms = RobnaTabela(robno, "tblRMSta")
            Dim narudzba = rmz.Rows.Cast(Of DataRow)().FirstOrDefault(Function(z) Convert.ToString(z("RMZ_ID")) = Convert.ToString(vrijednost("ZagID")))
            If narudzba Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "ZagID " & Convert.ToString(vrijednost("ZagID")) & "?"}}
            Dim skladNarudzbe = tekst(narudzba, "RMZ_SKLADISTE")
            Dim skladista = If(auto, niz("xNizSklad"), If(True.Equals(vrijednost("bSvaSkladista")), Nothing, New List(Of String) From {Convert.ToString(vrijednost("Skladiste"))}))
            Dim doDana = If(auto, CDate(vrijednost("Dodat")).Date, CDate(vrijednost("Datum")).Date)
            Dim zaglavlja = rmz.Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim vrsta = Function(s As DataRow) CInt(broj(zaglavlja(Convert.ToString(s("RMZ_ID"))), "RMZ_VD")) \ 10
            Dim datum = Function(s As DataRow) If(IsDBNull(zaglavlja(Convert.ToString(s("RMZ_ID")))("RMZ_DATDOK")), Date.MinValue, CDate(zaglavlja(Convert.ToString(s("RMZ_ID")))("RMZ_DATDOK")).Date)
            Dim uSkladistima = Function(s As DataRow) skladista Is Nothing OrElse skladista.Contains(tekst(zaglavlja(Convert.ToString(s("RMZ_ID"))), "RMZ_SKLADISTE"))
            Dim linije = rms.Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.ContainsKey(Convert.ToString(s("RMZ_ID")))).ToList()
            Dim stanje = Function(sifra As String) linije.Where(Function(s) Convert.ToString(s("RMS_SIFRA")) = sifra AndAlso uSkladistima(s) AndAlso Not {1, 3}.Contains(vrsta(s)) AndAlso datum(s) <= doDana).Sum(Function(s) broj(s, "RMS_ULAZ") - broj(s, "RMS_IZLAZ"))
            Dim dobavljac = Convert.ToString(vrijednost("Dobavljac"))
            Dim samoOdDobavljaca = If(auto, True.Equals(vrijednost("SamoOdDobavljaca")), CInt(vrijednost("bezObziraDobavljaca")) = 0)
            Dim odDobavljaca = New HashSet(Of String)(linije.Where(Function(s) vrsta(s) = 6 AndAlso tekst(zaglavlja(Convert.ToString(s("RMZ_ID"))), "RMZ_PARTNER") = dobavljac).Select(Function(s) Convert.ToString(s("RMS_SIFRA"))))
            Dim grupe = niz(If(auto, "xNizGrupa", "nizGrupa"))
            Dim poljeGrupe = If(auto, "ART_GRUPA", {"ART_GRUPA", "ART_PROIZVID", "ART_UVOZNIK"}(Math.Max(0, Math.Min(2, CInt(vrijednost("Vrsta"))))))
            Dim artikli = Redovi(Kept(firma, "Artikli", False)).ToDictionary(Function(a) Convert.ToString(a("ART_SIFRA")))
            Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(c) Convert.ToString(c("SKC_SKLADISTE")) = If(auto, skladNarudzbe, Convert.ToString(vrijednost("Skladiste")))).ToList()
            Dim prijedlog As New Dictionary(Of String, Decimal)
            If auto Then
                Dim dana = Math.Max(1, (doDana - CDate(vrijednost("OdDat")).Date).Days + 1)
                For Each g In linije.Where(Function(s) vrsta(s) = 2 AndAlso uSkladistima(s) AndAlso datum(s) >= CDate(vrijednost("OdDat")).Date AndAlso datum(s) <= doDana).GroupBy(Function(s) Convert.ToString(s("RMS_SIFRA")))
                    Dim kolicina = g.Sum(Function(s) broj(s, "RMS_IZLAZ")) / dana * CInt(vrijednost("Dani")) * CInt(vrijednost("Posto")) / 100D - stanje(g.Key)
                    prijedlog(g.Key) = If(True.Equals(vrijednost("ZaokruziKol")), Math.Ceiling(kolicina), Math.Round(kolicina, 3))
                Next
            Else
                For Each c In cijene.Where(Function(x) broj(x, "SKC_MAXKOL") > 0)
                    Dim sifra = Convert.ToString(c("SKC_SIFRA"))
                    Dim naStanju = stanje(sifra)
                    If CInt(vrijednost("samoIspodMinimum")) = 1 AndAlso naStanju >= broj(c, "SKC_MINKOL") Then Continue For
                    prijedlog(sifra) = broj(c, "SKC_MAXKOL") - naStanju
                Next
            End If
            Dim stavke = linije.Where(Function(s) Convert.ToString(s("RMZ_ID")) = Convert.ToString(narudzba("RMZ_ID"))).ToList()
            For Each par In prijedlog.Where(Function(x) x.Value > 0 AndAlso artikli.ContainsKey(x.Key) AndAlso (grupe.Count = 0 OrElse grupe.Contains(tekst(artikli(x.Key), poljeGrupe))) AndAlso (Not samoOdDobavljaca OrElse odDobavljaca.Contains(x.Key))).OrderBy(Function(x) x.Key)
                Dim s = stavke.FirstOrDefault(Function(x) Convert.ToString(x("RMS_SIFRA")) = par.Key)
                If s Is Nothing Then
                    s = rms.NewRow()
                    s(0) = NajveciId(robno) + 1 : s("RMZ_ID") = narudzba("RMZ_ID") : s("RMS_SIFRA") = par.Key
                    s("RMS_NC") = broj(cijene.FirstOrDefault(Function(c) Convert.ToString(c("SKC_SIFRA")) = par.Key), "SKC_NC")
                    rms.Rows.Add(s)
                End If
                s("RMS_POS_UDIOZAVODA") = par.Value
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

    ''' <summary>
    ''' The supplier order's wizard from the work orders (NarudzbeDobavWizardRadN). StanjeArtikalaSvihNaSkladistu: each
    ''' article's stock in the warehouse (SkladID) up to the day (NaDan), as SIFRA, STANJE: the kept lines in less out
    ''' (orders and pro-formas move none), of posted documents only when Knjizeno is 1 ("%": all). NarudzbeDob_RadniNalog:
    ''' the material lines sent (DSSta: RMS_SIFRA, ZANARUCIT) put on the supplier order (ZagID), one line per article with
    ''' the sum of what is to be ordered of it in RMS_POS_UDIOZAVODA (as the order screen keeps it; an article's line
    ''' there takes the new quantity) and the price list's purchase price.
    ''' </summary>
    Private Function IzRadnihNaloga(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) OrElse Convert.ToString(r(k)) = "", 0D, Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture))
        Dim tekst = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), "", Convert.ToString(r(k)))
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim rmz = RobnaTabela(robno, "tblRMZag"), rms = RobnaTabela(robno, "tblRMSta")
            If op.Name = "StanjeArtikalaSvihNaSkladistu" Then
                Dim samoKnjizeno = Convert.ToString(ulaz("Knjizeno")) = "1"
                Dim zaglavlja = rmz.Rows.Cast(Of DataRow)().Where(Function(z) tekst(z, "RMZ_SKLADISTE") = Convert.ToString(ulaz("SkladID")) AndAlso Not {1, 3}.Contains(CInt(broj(z, "RMZ_VD")) \ 10) AndAlso
                                                                     (IsDBNull(z("RMZ_DATDOK")) OrElse CDate(z("RMZ_DATDOK")).Date <= CDate(ulaz("NaDan")).Date) AndAlso
                                                                     (Not samoKnjizeno OrElse {"1", "TRUE"}.Contains(tekst(z, "RMZ_KNJIZENO").ToUpperInvariant()))).Select(Function(z) Convert.ToString(z("RMZ_ID"))).ToList()
                Dim ds As New DataSet("Stanje")
                Dim t = ds.Tables.Add("Stanje")
                t.Columns.Add("SIFRA") : t.Columns.Add("STANJE", GetType(Decimal))
                For Each g In rms.Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.Contains(Convert.ToString(s("RMZ_ID")))).GroupBy(Function(s) Convert.ToString(s("RMS_SIFRA"))).OrderBy(Function(x) x.Key)
                    t.Rows.Add(g.Key, g.Sum(Function(s) broj(s, "RMS_ULAZ") - broj(s, "RMS_IZLAZ")))
                Next
                Return New Dictionary(Of String, Object) From {{"", ds}}
            End If
            Dim narudzba = rmz.Rows.Cast(Of DataRow)().FirstOrDefault(Function(z) Convert.ToString(z("RMZ_ID")) = Convert.ToString(ulaz("ZagID")))
            If narudzba Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "ZagID " & Convert.ToString(ulaz("ZagID")) & "?"}}
            Dim poslano = TryCast(ulaz("DSSta"), DataSet)
            Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(c) Convert.ToString(c("SKC_SKLADISTE")) = tekst(narudzba, "RMZ_SKLADISTE")).ToList()
            If poslano IsNot Nothing AndAlso poslano.Tables.Count > 0 Then
                For Each g In poslano.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) broj(r, "ZANARUCIT") > 0).GroupBy(Function(r) tekst(r, "RMS_SIFRA"))
                    Dim s = rms.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(narudzba("RMZ_ID")) AndAlso Convert.ToString(x("RMS_SIFRA")) = g.Key)
                    If s Is Nothing Then
                        s = rms.NewRow()
                        s(0) = NajveciId(robno) + 1 : s("RMZ_ID") = narudzba("RMZ_ID") : s("RMS_SIFRA") = g.Key
                        s("RMS_NC") = broj(cijene.FirstOrDefault(Function(c) Convert.ToString(c("SKC_SIFRA")) = g.Key), "SKC_NC")
                        rms.Rows.Add(s)
                    End If
                    s("RMS_POS_UDIOZAVODA") = g.Sum(Function(r) broj(r, "ZANARUCIT"))
                Next
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

    ''' <summary>The kept table of the consolidated orders of that name, with its columns (ids and the header's closed mark whole numbers).</summary>
    Private Shared Function ZbirnaTabela(ds As DataSet, ime As String, kolone As String()) As DataTable
        If Not ds.Tables.Contains(ime) Then
            Dim t = ds.Tables.Add(ime)
            For Each k In kolone
                t.Columns.Add(k, If(k.EndsWith("_ID") OrElse k = "NAZ_ZAKLJUCENA", GetType(Integer), If(k = "NAZ_DATDOK", GetType(Date), If(k.EndsWith("_DOK") OrElse k.EndsWith("SIFRA") OrElse k.EndsWith("DOBAV") OrElse k.EndsWith("NAPOMENA"), GetType(String), GetType(Decimal)))))
            Next
        End If
        Return ds.Tables(ime)
    End Function

End Class
