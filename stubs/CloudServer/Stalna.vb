' Stand-in cloud server: the fixed-asset journal's computed answers (CloudGK), worked out from the journal's kept lines
' (family SSStavke, SSDnevnik.vb), the asset list (family Stalna: SS_NOMGRUPA, SS_OBRJED) and the nomenclature groups
' (family NomGrupe: NG_POSTOTAK the yearly rate, NG_KONTO the asset's account, NG_KONTOISP its value correction,
' NG_KONTOAM the depreciation cost, NG_KONTORAS the write-off cost): the assets for the service jobs with their debit,
' credit and balance, the depreciation (by months or days) and write-off journals, the posting of an order (its lines
' marked posted and, with the ledger, written to family GKStavke), the deletes of lines and orders, the
' posted orders of a year, the recapitulation of a period, the assets' tiles (list and print), the inventories
' (headers, the items made for a header, an item's save, the posting into a write-off order, a header's items exported to
' a sheet, the assets counted on an auxiliary document checked), the opening state of a
' year, the lists on a day, the cards and the lending; and the volunteers' items, made from their header and the workers.
Partial Public Class Store

    Private Shared ReadOnly StalnaOperacije As String() = {"PopulateGW_Stalna_Servisi", "Amortizacija_Stalna", "AmortizacijaDnevna_Stalna", "Rashod_Stalna", "Knjizi_Stalna", "BrisiNalog_Stalna", "BrisiStavku_Stalna", "PopulateGridPlociceSQL", "StalnaPlocice", "PopulateGridNaloga_Stalna", "StalnaRekapitulacija",
        "PopulateCBOGodinaSSInventura", "PopulateGRIDZagSSInventura", "PopulateGRIDStaSSInventura", "SS_INV_DajMiSljedeciBrojDokumenta", "SS_INV_DaLiInventuraSaOvimBrojemVecPostoji",
        "SS_INV_SaveZag", "SS_INV_KreirajSveStavkeZaInventuru", "SS_INV_DeleteZag", "SS_INV_DeleteSta",
        "GK_SS_PocStanje_Byte", "Stalna_Izvjestaj5Polja", "KarticeIzvjestajBrziByte", "SS_INV_SaveSta", "SS_INV_Knjizi",
        "SS_StorniranjeNaloga", "SS_Posto_PopulateGRID", "SSMaster_ImportExcel_Novi", "SS_INV_XLSImport", "SS_INV_XLSExport",
        "PopulateGRIDSSInventuraIzPomDok", "SSInventuraIzPomDok"}

    Private Shared Function SSIznos(r As DataRow, kolona As String) As Decimal
        Return If(r.Table.Columns.Contains(kolona) AndAlso Not IsDBNull(r(kolona)), CDec(r(kolona)), 0D)
    End Function

    ''' <summary>A kept family's first table's rows (none when nothing is kept).</summary>
    Private Function SSRedovi(firma As String, porodica As String) As DataRow()
        Dim ds = Kept(firma, porodica, False)
        Return If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataRow() {}, ds.Tables(0).Rows.Cast(Of DataRow)().ToArray())
    End Function

    ''' <summary>The answer of one of StalnaOperacije; Nothing for any other operation.</summary>
    Private Function StalnaSredstva(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name = "VOL_PopulateGridSta" Then VolonterskeStavke(firma, ulaz) : Return Nothing
        If op.Name = "VOL_PopulateGridZag" Then VolonterskiMjeseci(firma, ulaz) : Return Nothing
        If op.Name = "VOL_FinNalog" Then Return VolonterskiNalog(firma, ulaz)
        If op.Contract = "ICloudSifrarnici" AndAlso {"PopulateGrid_Reversi", "Snimi_Revers", "Print_Reversi"}.Contains(op.Name) AndAlso {"5", "Stalna", ""}.Contains(Convert.ToString(ulaz("MyPosiljalac"))) Then Return SSReversi(op, firma, ulaz)
        If Not StalnaOperacije.Contains(op.Name) OrElse (op.Contract <> "ICloudGK" AndAlso Not op.Name.StartsWith("SS_INV_") AndAlso op.Name <> "SSMaster_ImportExcel_Novi") Then Return Nothing
        ' The recapitulation names its company FrimaID.
        If ulaz.ContainsKey("FrimaID") Then firma = Convert.ToString(ulaz("FrimaID"))
        SyncLock _lock
            ' While no line is kept, an empty table of the lines' columns (not kept).
            Dim stavke = Kept(firma, "SSStavke", False)
            Dim linije = If(stavke Is Nothing OrElse stavke.Tables.Count = 0, Nothing, stavke.Tables(0))
            If linije Is Nothing Then
                Dim t As New DataTable("tblSSMaster")
                For Each k In {"SSM_ID:Int32", "SSM_VN", "SSM_NALOG", "SSM_DATNALOG:DateTime", "SSM_GODINA:Int16", "SSM_SIFRA", "SSM_PROTUKONTO", "SSM_OPIS", "SSM_DOK", "SSM_DATDOK:DateTime", "SSM_DUGUJE:Decimal", "SSM_POTRAZUJE:Decimal", "SSM_SALDO:Decimal", "SSM_KNJIZENO:Boolean"}
                    Dim d = k.Split(":"c)
                    t.Columns.Add(d(0), If(d.Length > 1, Type.GetType("System." & d(1)), GetType(String)))
                Next
                linije = t
            End If
            Dim sredstva = SSRedovi(firma, "Stalna")
            Dim grupe = SSRedovi(firma, "NomGrupe")
            Dim grupa = Function(sifra As String) As DataRow
                            Dim s = sredstva.FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = sifra)
                            If s Is Nothing Then Return Nothing
                            Return grupe.FirstOrDefault(Function(g) Convert.ToString(g("NG_GRUPA")) = Convert.ToString(s("SS_NOMGRUPA")))
                        End Function
            Dim saldo = Function(sifra As String) linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra).Sum(Function(x) SSIznos(x, "SSM_DUGUJE") - SSIznos(x, "SSM_POTRAZUJE"))
            Select Case op.Name
                Case "PopulateGW_Stalna_Servisi"
                    ' Each asset with its journal's debit, credit and balance; those with nothing left are not offered.
                    Dim t As New DataTable("Servisi")
                    t.Columns.Add("SS_SIFRA") : t.Columns.Add("SS_NAZIV") : t.Columns.Add("SS_DATUMNAB", GetType(Date)) : t.Columns.Add("OJ_NAZIV") : t.Columns.Add("SS_NOMGRUPA")
                    t.Columns.Add("DUG", GetType(Decimal)) : t.Columns.Add("POT", GetType(Decimal)) : t.Columns.Add("SAL", GetType(Decimal))
                    Dim jedinice = SSRedovi(firma, "ObrJed")
                    For Each s In sredstva
                        Dim sifra = Convert.ToString(s("SS_SIFRA"))
                        Dim njegove = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra).ToList()
                        Dim dug = njegove.Sum(Function(x) SSIznos(x, "SSM_DUGUJE")), pot = njegove.Sum(Function(x) SSIznos(x, "SSM_POTRAZUJE"))
                        If dug - pot <= 0 Then Continue For
                        Dim oj = jedinice.FirstOrDefault(Function(j) Convert.ToString(j("OJ_ID")) = Convert.ToString(s("SS_OBRJED")))
                        t.Rows.Add(sifra, s("SS_NAZIV"), s("SS_DATUMNAB"), If(oj Is Nothing, DBNull.Value, oj("OJ_NAZIV")), s("SS_NOMGRUPA"), dug, pot, dug - pot)
                    Next
                    Dim odgovor As New DataSet("Servisi")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "PopulateCBOGodinaSSInventura", "PopulateGRIDZagSSInventura", "PopulateGRIDStaSSInventura", "SS_INV_DajMiSljedeciBrojDokumenta",
                     "SS_INV_DaLiInventuraSaOvimBrojemVecPostoji", "SS_INV_SaveZag", "SS_INV_KreirajSveStavkeZaInventuru", "SS_INV_DeleteZag", "SS_INV_DeleteSta",
                     "SS_INV_SaveSta", "SS_INV_Knjizi", "SS_INV_XLSImport", "SS_INV_XLSExport", "PopulateGRIDSSInventuraIzPomDok", "SSInventuraIzPomDok"
                    Return Inventura(op, firma, ulaz, sredstva, linije)
                Case "StalnaRekapitulacija"
                    ' Each asset's posted lines by document date (isDatNalog 1: by order date): before the period (POC), in it
                    ' (TEK: purchases, depreciation, and a write-off's purchase value and what was written off of it before),
                    ' and at its end (KRAJ).
                    Dim odDat = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date
                    Dim datum = If(CInt(ulaz("isDatNalog")) = 1, "SSM_DATNALOG", "SSM_DATDOK")
                    Dim t As New DataTable("DTStalnaRekapitulacija")
                    t.Columns.Add("SIFRA") : t.Columns.Add("NAZIV") : t.Columns.Add("DATUM", GetType(Date)) : t.Columns.Add("GRUPA")
                    For Each k In {"POC_DUG", "POC_POT", "POC_SAL", "TEK_NAB", "TEK_RAS_NAB", "TEK_RAS_OTP", "TEK_AMORT", "KRAJ_DUG", "KRAJ_POT", "KRAJ_SAL"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    For Each s In sredstva
                        Dim sifra = Convert.ToString(s("SS_SIFRA"))
                        Dim njegove = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra AndAlso True.Equals(x("SSM_KNJIZENO")) AndAlso Not IsDBNull(x(datum)) AndAlso CDate(x(datum)).Date <= doDat).ToList()
                        If njegove.Count = 0 Then Continue For
                        Dim prije = njegove.Where(Function(x) CDate(x(datum)).Date < odDat).ToList(), u = njegove.Except(prije).ToList()
                        Dim pocDug = prije.Sum(Function(x) SSIznos(x, "SSM_DUGUJE")), pocPot = prije.Sum(Function(x) SSIznos(x, "SSM_POTRAZUJE"))
                        Dim rashodi = u.Where(Function(x) Convert.ToString(x("SSM_VN")) = "RASS").ToList()
                        Dim nab = u.Except(rashodi).Where(Function(x) Convert.ToString(x("SSM_VN")) <> "AMOR").Sum(Function(x) SSIznos(x, "SSM_DUGUJE"))
                        Dim amort = u.Where(Function(x) Convert.ToString(x("SSM_VN")) = "AMOR").Sum(Function(x) SSIznos(x, "SSM_POTRAZUJE"))
                        Dim rasNab = If(rashodi.Count = 0, 0D, pocDug + nab), rasOtp = If(rashodi.Count = 0, 0D, pocPot + amort)
                        Dim krajDug = pocDug + nab - rasNab, krajPot = pocPot + amort - rasOtp
                        t.Rows.Add(sifra, s("SS_NAZIV"), s("SS_DATUMNAB"), s("SS_NOMGRUPA"), pocDug, pocPot, pocDug - pocPot, nab, rasNab, rasOtp, amort, krajDug, krajPot, krajDug - krajPot)
                    Next
                    Dim odgovor As New DataSet("DS_Reports1")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "GK_SS_PocStanje_Byte"
                    ' The assets' opening state of a year (iVrsta 5; the ledger's own is Knjiga.vb's): each asset's posted
                    ' lines of the earlier years, its debit, credit and balance.
                    If CInt(ulaz("iVrsta")) <> 5 Then Return Nothing
                    Dim godina = CInt(Val(ulaz("xGodina")))
                    Dim t As New DataTable("PocetnoStanje")
                    t.Columns.Add("SIFRA") : t.Columns.Add("NAZIV") : t.Columns.Add("DUGUJE", GetType(Decimal)) : t.Columns.Add("POTRAZUJE", GetType(Decimal)) : t.Columns.Add("SALDO", GetType(Decimal))
                    For Each s In sredstva
                        Dim sifra = Convert.ToString(s("SS_SIFRA"))
                        Dim njegove = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra AndAlso True.Equals(x("SSM_KNJIZENO")) AndAlso CDate(x("SSM_DATNALOG")).Year < godina).ToList()
                        If njegove.Count = 0 Then Continue For
                        Dim dug = njegove.Sum(Function(x) SSIznos(x, "SSM_DUGUJE")), pot = njegove.Sum(Function(x) SSIznos(x, "SSM_POTRAZUJE"))
                        t.Rows.Add(sifra, s("SS_NAZIV"), dug, pot, dug - pot)
                    Next
                    Dim odgovor As New DataSet("Nalozi")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(odgovor)}, {"sMessage", ""}}
                Case "Stalna_Izvjestaj5Polja"
                    ' The assets' lists on a day (ListReport5Grupa "StalnaListe"): each asset with posted lines by document
                    ' date up to the day, F1 code, F2 name, F3 debit (purchase), F4 credit (written off), F5 balance, GRUPA its
                    ' group's name (iVrsta 1, 4, 12: its cost centre's), the group's accounts and the asset's text (SS_TEXT) the
                    ' report filters by; the scrapped (iVrsta 3): only the assets with a scrapping line (RASS) up to the day.
                    Dim naDan = CDate(ulaz("Datum")).Date
                    Dim jedinice = SSRedovi(firma, "ObrJed")
                    Dim t As New DataTable("DTFields5Group")
                    For Each k In {"F1", "F2", "F3:Decimal", "F4:Decimal", "F5:Decimal", "GRUPA", "NG_KONTO", "NG_KONTOAM", "NG_KONTOISP", "NG_KONTORAS", "SS_TEXT"}
                        Dim d = k.Split(":"c)
                        t.Columns.Add(d(0), If(d.Length > 1, GetType(Decimal), GetType(String)))
                    Next
                    For Each s In sredstva
                        Dim sifra = Convert.ToString(s("SS_SIFRA"))
                        Dim njegove = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra AndAlso True.Equals(x("SSM_KNJIZENO")) AndAlso Not IsDBNull(x("SSM_DATDOK")) AndAlso CDate(x("SSM_DATDOK")).Date <= naDan).ToList()
                        If njegove.Count = 0 OrElse (CInt(ulaz("iVrsta")) = 3 AndAlso Not njegove.Any(Function(x) Convert.ToString(x("SSM_VN")) = "RASS")) Then Continue For
                        Dim dug = njegove.Sum(Function(x) SSIznos(x, "SSM_DUGUJE")), pot = njegove.Sum(Function(x) SSIznos(x, "SSM_POTRAZUJE"))
                        Dim g = grupa(sifra)
                        Dim oj = jedinice.FirstOrDefault(Function(j) Convert.ToString(j("OJ_ID")) = Convert.ToString(s("SS_OBRJED")))
                        Dim grupaNaziv = If({1, 4, 12}.Contains(CInt(ulaz("iVrsta"))), If(oj Is Nothing, DBNull.Value, oj("OJ_NAZIV")), If(g Is Nothing, DBNull.Value, g("NG_NAZIV")))
                        t.Rows.Add(sifra, s("SS_NAZIV"), dug, pot, dug - pot, grupaNaziv, If(g Is Nothing, DBNull.Value, g("NG_KONTO")), If(g Is Nothing, DBNull.Value, g("NG_KONTOAM")), If(g Is Nothing, DBNull.Value, g("NG_KONTOISP")), If(g Is Nothing, DBNull.Value, g("NG_KONTORAS")), If(s.Table.Columns.Contains("SS_TEXT"), s("SS_TEXT"), DBNull.Value))
                    Next
                    Dim odgovor As New DataSet("DS_Reports1")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "KarticeIzvjestajBrziByte"
                    ' The assets' cards (report KarticeStalna; the ledger's cards are Knjiga.vb's): each asset's posted lines up
                    ' to the period's end by order date, those before it in one opening row (ID 0). The chosen assets come
                    ' encrypted (nizPartnera, the codes typed, comma- or semicolon-separated, quoted or not): only theirs, all when none.
                    If Convert.ToString(ulaz("nazivIzvjestaja")) <> "KarticeStalna" Then Return Nothing
                    Dim od = CDate(ulaz("OdDatuma")).Date, doDat = CDate(ulaz("DoDatuma")).Date
                    Dim izabrana = Desifrirano(ulaz("nizPartnera")).Split(","c, ";"c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
                    Dim t = NovaKartica()
                    For Each r In linije.Rows.Cast(Of DataRow)().Where(Function(x) True.Equals(x("SSM_KNJIZENO")) AndAlso CDate(x("SSM_DATNALOG")).Date <= doDat AndAlso (Not CBool(ulaz("SamoTekuciPeriod")) OrElse CDate(x("SSM_DATNALOG")).Date >= od) AndAlso
                                                                          (izabrana.Count = 0 OrElse izabrana.Contains(Convert.ToString(x("SSM_SIFRA"))))).OrderBy(Function(x) CDate(x("SSM_DATNALOG")))
                        Dim sifra = Convert.ToString(r("SSM_SIFRA"))
                        Dim s = sredstva.FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = sifra)
                        Dim naziv = sifra & " - " & If(s Is Nothing, "", Convert.ToString(s("SS_NAZIV")))
                        Dim dug = SSIznos(r, "SSM_DUGUJE"), pot = SSIznos(r, "SSM_POTRAZUJE")
                        Dim pocetni = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CStr(x("SIFRA")) = sifra AndAlso CInt(x("ID")) = 0)
                        If CDate(r("SSM_DATNALOG")).Date >= od Then
                            t.Rows.Add(r("SSM_ID"), 0, sifra, naziv, "", r("SSM_VN"), r("SSM_NALOG"), r("SSM_DATNALOG"), r("SSM_DOK"), r("SSM_DATDOK"), DBNull.Value, r("SSM_OPIS"), If(s Is Nothing, "", Convert.ToString(s("SS_OBRJED"))), dug, pot, dug - pot)
                        ElseIf pocetni Is Nothing Then
                            t.Rows.Add(0, 0, sifra, naziv, "", "", "", od, "", od, DBNull.Value, "Pocetno stanje", "", dug, pot, dug - pot)
                        Else
                            pocetni("DUG") = CDec(pocetni("DUG")) + dug : pocetni("POT") = CDec(pocetni("POT")) + pot : pocetni("SAL") = CDec(pocetni("DUG")) - CDec(pocetni("POT"))
                        End If
                    Next
                    Dim odgovor As New DataSet("Izvjestaji1")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", odgovor, VrstaOperacije.Citanje, Nothing)}}
                Case "PopulateGridNaloga_Stalna"
                    ' The posted orders of the period's year (Period: " AND YEAR(GKM_DATNALOG) = 2026"), with their kind's name.
                    Dim godina = CInt(Val(Text.RegularExpressions.Regex.Match(Convert.ToString(ulaz("Period")), "\d{4}").Value))
                    Dim vrste = SSRedovi(firma, "VrsteNaloga")
                    Dim t As New DataTable("Nalozi")
                    t.Columns.Add("VN") : t.Columns.Add("NALOG") : t.Columns.Add("DATNALOG", GetType(Date)) : t.Columns.Add("GODINA", GetType(Short)) : t.Columns.Add("VN_NAZIV")
                    For Each r In linije.Rows.Cast(Of DataRow)().Where(Function(x) True.Equals(x("SSM_KNJIZENO")) AndAlso CDate(x("SSM_DATNALOG")).Year = godina)
                        If t.Select("VN = '" & Convert.ToString(r("SSM_VN")).Replace("'", "''") & "' AND NALOG = '" & Convert.ToString(r("SSM_NALOG")).Replace("'", "''") & "'").Length > 0 Then Continue For
                        Dim v = vrste.FirstOrDefault(Function(x) Convert.ToString(x("VN")) = Convert.ToString(r("SSM_VN")))
                        t.Rows.Add(r("SSM_VN"), r("SSM_NALOG"), r("SSM_DATNALOG"), godina, If(v Is Nothing, DBNull.Value, v("VN_NAZIV")))
                    Next
                    Dim odgovor As New DataSet("Nalozi")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "PopulateGridPlociceSQL", "StalnaPlocice"
                    ' The assets' tiles: each asset with its group's and unit's names (the tiles' print: F1 code, F2 name, F3 group,
                    ' F4 unit, NAPOMENA the note). The print's list of codes comes encrypted (xNiz "'100','101'"): only those, all when empty.
                    Dim ploce = op.Name = "StalnaPlocice"
                    Dim izabrane = If(ploce, SifreIzListe(ulaz("xNiz")), New List(Of String))
                    Dim t As New DataTable(If(ploce, "DTFIELED5", "Plocice"))
                    For Each k In If(ploce, {"F1", "F2", "F3", "F4", "F5", "NAPOMENA"}, {"SS_SIFRA", "SS_NAZIV", "SS_DATUMNAB", "SS_NOMGRUPA", "NG_NAZIV", "OBRJED", "SS_TEXT"})
                        t.Columns.Add(k, If(k = "SS_DATUMNAB", GetType(Date), GetType(String)))
                    Next
                    Dim jedinice = SSRedovi(firma, "ObrJed")
                    For Each s In sredstva.Where(Function(x) izabrane.Count = 0 OrElse izabrane.Contains(Convert.ToString(x("SS_SIFRA"))))
                        Dim g = grupa(Convert.ToString(s("SS_SIFRA")))
                        Dim oj = jedinice.FirstOrDefault(Function(j) Convert.ToString(j("OJ_ID")) = Convert.ToString(s("SS_OBRJED")))
                        Dim ng = If(g Is Nothing, DBNull.Value, g("NG_NAZIV")), ojNaziv = If(oj Is Nothing, DBNull.Value, oj("OJ_NAZIV"))
                        If ploce Then t.Rows.Add(s("SS_SIFRA"), s("SS_NAZIV"), ng, ojNaziv, DBNull.Value, s("SS_TEXT")) Else t.Rows.Add(s("SS_SIFRA"), s("SS_NAZIV"), s("SS_DATUMNAB"), s("SS_NOMGRUPA"), ng, ojNaziv, s("SS_TEXT"))
                    Next
                    Dim odgovor As New DataSet("DS_Reports1")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "Amortizacija_Stalna", "AmortizacijaDnevna_Stalna", "Rashod_Stalna"
                    ' One credit line per listed asset ('A','B'): depreciation is the purchase debit at the group's yearly rate for
                    ' the months (or days) of the period, no more than the balance; a write-off credits the whole balance.
                    Dim rashod = op.Name = "Rashod_Stalna"
                    Dim vn = If(rashod, "RASS", "AMOR")
                    Dim doDat = CDate(ulaz("DoDat"))
                    Dim broj = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = vn AndAlso CDate(x("SSM_DATNALOG")).Year = doDat.Year).Select(Function(x) CInt(Val(x("SSM_NALOG")))).DefaultIfEmpty(0).Max() + 1
                    Dim nalog = broj.ToString("000000")
                    Dim id = linije.Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "SSM_ID")).DefaultIfEmpty(0D).Max()
                    Dim opis = Convert.ToString(ulaz("Opis"))
                    For Each sifra In Convert.ToString(ulaz(If(rashod, "NizKandidata", "xNizKandidata"))).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "")
                        Dim g = grupa(sifra)
                        Dim ostatak = saldo(sifra)
                        Dim iznos = ostatak
                        If Not rashod Then
                            Dim odDat = CDate(ulaz("OdDat"))
                            Dim dug = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra).Sum(Function(x) SSIznos(x, "SSM_DUGUJE"))
                            Dim stopa = If(g Is Nothing, 0D, SSIznos(g, "NG_POSTOTAK")) / 100D
                            Dim dio = If(op.Name = "Amortizacija_Stalna", ((doDat.Year - odDat.Year) * 12 + doDat.Month - odDat.Month + 1) / 12D,
                                         CDec((doDat.Date - odDat.Date).Days + 1) / If(Date.IsLeapYear(doDat.Year), 366D, 365D))
                            iznos = Math.Min(Math.Round(dug * stopa * dio, 2), ostatak)
                        End If
                        If iznos <= 0 Then Continue For
                        id += 1
                        Dim r = linije.NewRow()
                        r("SSM_ID") = id : r("SSM_VN") = vn : r("SSM_NALOG") = nalog : r("SSM_DATNALOG") = doDat : r("SSM_GODINA") = doDat.Year
                        r("SSM_SIFRA") = sifra : r("SSM_DOK") = vn & "-" & nalog : r("SSM_DATDOK") = doDat
                        r("SSM_PROTUKONTO") = If(g Is Nothing, DBNull.Value, g(If(rashod, "NG_KONTORAS", "NG_KONTOAM")))
                        r("SSM_OPIS") = opis : r("SSM_DUGUJE") = 0D : r("SSM_POTRAZUJE") = iznos : r("SSM_SALDO") = -iznos : r("SSM_KNJIZENO") = False
                        linije.Rows.Add(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", If(linije.Select("SSM_VN = '" & vn & "' AND SSM_NALOG = '" & nalog & "'").Length = 0, "ERROR:", nalog)}}
                Case "Knjizi_Stalna"
                    ' The orders sent (FIELD1 kind, FIELD2 number, FIELD3 date) are marked posted; with the ledger (bSaGK) each
                    ' line goes to the asset's account (the value correction's for depreciation) against its counter-account.
                    Dim gk = If(CBool(ulaz("bSaGK")), Kept(firma, "GKStavke", True), Nothing)
                    Dim posto = If(ulaz.ContainsKey("DSPosto") AndAlso TypeOf ulaz("DSPosto") Is DataSet AndAlso CType(ulaz("DSPosto"), DataSet).Tables.Count > 0, CType(ulaz("DSPosto"), DataSet).Tables(0), Nothing)
                    Dim proknjizeno = 0
                    For Each n As DataRow In CType(ulaz("xDS"), DataSet).Tables(0).Rows
                        For Each r In linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = Convert.ToString(n("FIELD1")) AndAlso Convert.ToString(x("SSM_NALOG")) = Convert.ToString(n("FIELD2")) AndAlso CDate(x("SSM_DATNALOG")).Date = CDate(n("FIELD3")).Date AndAlso Not True.Equals(x("SSM_KNJIZENO"))).ToList()
                            r("SSM_KNJIZENO") = True
                            proknjizeno += 1
                            If gk Is Nothing OrElse gk.Tables.Count = 0 Then Continue For
                            Dim g = grupa(Convert.ToString(r("SSM_SIFRA")))
                            Dim konto = If(g Is Nothing, "", Convert.ToString(g(If(Convert.ToString(r("SSM_VN")) = "AMOR", "NG_KONTOISP", "NG_KONTO"))))
                            Dim gkId = gk.Tables(0).Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "GKM_ID")).DefaultIfEmpty(0D).Max()
                            ' The cost split (DSPosto: SIFRA, OBRJED, POSTO) shares the counter-account's side of an asset's line
                            ' among the cost centres by their percentages (the last takes what rounding leaves).
                            Dim udjeli = If(posto Is Nothing, New DataRow() {}, posto.Select("SIFRA = '" & Convert.ToString(r("SSM_SIFRA")).Replace("'", "''") & "'"))
                            For Each strana In {Tuple.Create(konto, Convert.ToString(r("SSM_PROTUKONTO")), False), Tuple.Create(Convert.ToString(r("SSM_PROTUKONTO")), konto, True)}
                                If strana.Item1 = "" Then Continue For
                                Dim dug = If(strana.Item3, SSIznos(r, "SSM_POTRAZUJE"), SSIznos(r, "SSM_DUGUJE")), pot = If(strana.Item3, SSIznos(r, "SSM_DUGUJE"), SSIznos(r, "SSM_POTRAZUJE"))
                                Dim dijelovi = If(strana.Item3 AndAlso udjeli.Length > 0, udjeli.Select(Function(u) Tuple.Create(CObj(u("OBRJED")), SSIznos(u, "POSTO") / 100D)).ToList(), {Tuple.Create(CObj(DBNull.Value), 1D)}.ToList())
                                Dim ostaloDug = dug, ostaloPot = pot
                                For i = 0 To dijelovi.Count - 1
                                    Dim dioDug = If(i = dijelovi.Count - 1, ostaloDug, Math.Round(dug * dijelovi(i).Item2, 2)), dioPot = If(i = dijelovi.Count - 1, ostaloPot, Math.Round(pot * dijelovi(i).Item2, 2))
                                    ostaloDug -= dioDug : ostaloPot -= dioPot
                                    gkId += 1
                                    Dim l = gk.Tables(0).NewRow()
                                    l("GKM_ID") = gkId : l("GKM_VN") = r("SSM_VN") : l("GKM_NALOG") = r("SSM_NALOG") : l("GKM_DATNALOG") = r("SSM_DATNALOG") : l("GKM_GODINA") = CDate(r("SSM_DATNALOG")).Year
                                    l("GKM_KONTO") = strana.Item1 : l("GKM_PROTUKONTO") = strana.Item2 : l("GKM_OPIS") = r("SSM_OPIS") : l("GKM_DOK") = r("SSM_DOK") : l("GKM_DATDOK") = r("SSM_DATDOK")
                                    l("GKM_OBRJED") = dijelovi(i).Item1
                                    l("GKM_DUGUJE") = dioDug : l("GKM_POTRAZUJE") = dioPot : l("GKM_SALDO") = dioDug - dioPot : l("GKM_KNJIZENO") = True
                                    gk.Tables(0).Rows.Add(l)
                                Next
                            Next
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", proknjizeno > 0}, {"sMessage", ""}}
                Case "SS_StorniranjeNaloga"
                    ' The reversal of an order (kind, number, its date's year): a new unposted order of the kind, the next
                    ' number of the year, of the same date, with each line's amounts negated (red reversal). Gives "" or why not.
                    Dim datNalog = CDate(ulaz("DatNalog")).Date
                    Dim izvor = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = Convert.ToString(ulaz("VN")) AndAlso Convert.ToString(x("SSM_NALOG")) = Convert.ToString(ulaz("Nalog")) AndAlso CDate(x("SSM_DATNALOG")).Year = datNalog.Year).ToList()
                    If izvor.Count = 0 Then Return New Dictionary(Of String, Object) From {{"", "ERROR: no order " & Convert.ToString(ulaz("VN")) & "-" & Convert.ToString(ulaz("Nalog"))}}
                    Dim nalog = (linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = Convert.ToString(ulaz("VN")) AndAlso CDate(x("SSM_DATNALOG")).Year = datNalog.Year).Select(Function(x) CInt(Val(x("SSM_NALOG")))).DefaultIfEmpty(0).Max() + 1).ToString("000000")
                    Dim id = linije.Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "SSM_ID")).DefaultIfEmpty(0D).Max()
                    For Each r In izvor
                        id += 1
                        Dim n = linije.NewRow()
                        n.ItemArray = r.ItemArray
                        n("SSM_ID") = id : n("SSM_NALOG") = nalog : n("SSM_KNJIZENO") = False
                        n("SSM_DUGUJE") = -SSIznos(r, "SSM_DUGUJE") : n("SSM_POTRAZUJE") = -SSIznos(r, "SSM_POTRAZUJE") : n("SSM_SALDO") = -SSIznos(r, "SSM_DUGUJE") + SSIznos(r, "SSM_POTRAZUJE")
                        linije.Rows.Add(n)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "SSMaster_ImportExcel_Novi"
                    ' The journal's lines from a sheet (the columns SSM_SIFRA, SSM_VN, SSM_NALOG, SSM_DATNALOG, SSM_DOK, SSM_DATDOK,
                    ' SSM_DUGUJE, SSM_POTRAZUJE, SSM_OPIS the screen checks): each a new unposted line of its order. Gives "" or why not.
                    If stavke Is Nothing Then
                        Dim sacuvane = Kept(firma, "SSStavke", True)
                        If sacuvane.Tables.Count = 0 Then sacuvane.Tables.Add(linije) Else linije = sacuvane.Tables(0)
                    End If
                    Dim id = linije.Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "SSM_ID")).DefaultIfEmpty(0D).Max()
                    For Each u As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        If Not IsDate(u("SSM_DATNALOG")) OrElse Not IsDate(u("SSM_DATDOK")) Then Return New Dictionary(Of String, Object) From {{"", "ERROR: no date in the line of " & Convert.ToString(u("SSM_SIFRA"))}}
                        id += 1
                        Dim dug = CDec(Val(Convert.ToString(u("SSM_DUGUJE")))), pot = CDec(Val(Convert.ToString(u("SSM_POTRAZUJE"))))
                        Dim r = linije.NewRow()
                        r("SSM_ID") = id : r("SSM_VN") = Convert.ToString(u("SSM_VN")) : r("SSM_NALOG") = Convert.ToString(u("SSM_NALOG")) : r("SSM_DATNALOG") = CDate(u("SSM_DATNALOG")).Date
                        r("SSM_GODINA") = CDate(u("SSM_DATNALOG")).Year : r("SSM_SIFRA") = Convert.ToString(u("SSM_SIFRA")) : r("SSM_DOK") = Convert.ToString(u("SSM_DOK")) : r("SSM_DATDOK") = CDate(u("SSM_DATDOK")).Date
                        r("SSM_OPIS") = Convert.ToString(u("SSM_OPIS")) : r("SSM_DUGUJE") = dug : r("SSM_POTRAZUJE") = pot : r("SSM_SALDO") = dug - pot : r("SSM_KNJIZENO") = False
                        linije.Rows.Add(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "SS_Posto_PopulateGRID"
                    ' The cost split of an order: each of its assets against each cost centre, 100 % on the asset's own
                    ' (its only one when no cost centres are kept), 0 on the others.
                    Dim datNalog = CDate(ulaz("DatNalog")).Date
                    Dim jedinice = SSRedovi(firma, "ObrJed")
                    Dim t As New DataTable("Posto")
                    t.Columns.Add("SIFRA") : t.Columns.Add("NAZIV") : t.Columns.Add("OBRJED") : t.Columns.Add("POSTO", GetType(Decimal))
                    For Each sifra In linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = Convert.ToString(ulaz("VN")) AndAlso Convert.ToString(x("SSM_NALOG")) = Convert.ToString(ulaz("Nalog")) AndAlso CDate(x("SSM_DATNALOG")).Year = datNalog.Year).Select(Function(x) Convert.ToString(x("SSM_SIFRA"))).Distinct()
                        Dim s = sredstva.FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = sifra)
                        Dim njegova = If(s Is Nothing, "", Convert.ToString(s("SS_OBRJED")))
                        Dim naziv = If(s Is Nothing, "", Convert.ToString(s("SS_NAZIV")))
                        If jedinice.Length = 0 Then t.Rows.Add(sifra, naziv, njegova, 100D)
                        For Each j In jedinice
                            t.Rows.Add(sifra, naziv, Convert.ToString(j("OJ_ID")), If(Convert.ToString(j("OJ_ID")) = njegova, 100D, 0D))
                        Next
                    Next
                    Dim odgovor As New DataSet("Posto")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "BrisiNalog_Stalna"
                    ' An order's unposted lines (kind, number and the year of its date).
                    Dim brisati = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = Convert.ToString(ulaz("VN")) AndAlso Convert.ToString(x("SSM_NALOG")) = Convert.ToString(ulaz("Nalog")) AndAlso CDate(x("SSM_DATNALOG")).Year = CInt(ulaz("Godina")) AndAlso Not True.Equals(x("SSM_KNJIZENO"))).ToList()
                    brisati.ForEach(Sub(x) linije.Rows.Remove(x))
                    Return New Dictionary(Of String, Object) From {{"", brisati.Count > 0}, {"sMessage", ""}}
                Case Else
                    ' BrisiStavku_Stalna: the listed lines ("1,2,3") by id.
                    Dim ids = Convert.ToString(ulaz("xStavke")).Split(","c).Select(Function(x) x.Trim()).ToList()
                    Dim brisati = linije.Rows.Cast(Of DataRow)().Where(Function(x) ids.Contains(Convert.ToString(x("SSM_ID")))).ToList()
                    brisati.ForEach(Sub(x) linije.Rows.Remove(x))
                    Return New Dictionary(Of String, Object) From {{"", brisati.Count > 0}, {"sMessage", ""}}
            End Select
        End SyncLock
    End Function

    ''' <summary>
    ''' The assets' inventories (family SSInventura: headers IZ_*, items IS_*): the journal (Godina 0) holds the unposted
    ''' headers; a new header's number is one more than the year's count; a number already used in the year is reported
    ''' (1); the items made for a header are the assets not written off by its date (balance of the journal's lines up
    ''' to then; an asset with no lines counts), each unchecked (status 0) in its unit.
    ''' </summary>
    Private Function Inventura(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object), sredstva As DataRow(), linije As DataTable) As Dictionary(Of String, Object)
        Dim ds = Kept(firma, "SSInventura", True)
        If ds.Tables.Count = 0 Then
            Dim z = ds.Tables.Add("tblSSInvZag")
            z.Columns.Add("IZ_ID", GetType(Integer)) : z.Columns.Add("IZ_DOK") : z.Columns.Add("IZ_DATDOK", GetType(Date)) : z.Columns.Add("IZ_NAPOMENA") : z.Columns.Add("IZ_KNJIZENO", GetType(Boolean))
            Dim st = ds.Tables.Add("tblSSInvSta")
            st.Columns.Add("IS_ID", GetType(Integer)) : st.Columns.Add("IZ_ID", GetType(Integer)) : st.Columns.Add("IS_SIFRA") : st.Columns.Add("IS_STATUS", GetType(Short))
            st.Columns.Add("IS_NAPOMENA") : st.Columns.Add("IS_OBRJED") : st.Columns.Add("IS_RASHOD", GetType(Short))
        End If
        Dim zag = ds.Tables("tblSSInvZag"), sta = ds.Tables("tblSSInvSta")
        Dim odgovor = Function(t As DataTable) As Dictionary(Of String, Object)
                          Dim d As New DataSet("Inventura")
                          d.Tables.Add(t)
                          Return New Dictionary(Of String, Object) From {{"", d}, {"sMessage", ""}}
                      End Function
        Select Case op.Name
            Case "PopulateCBOGodinaSSInventura"
                Dim t As New DataTable("Godine")
                t.Columns.Add("DD") : t.Columns.Add("Naziv")
                For Each g In zag.Rows.Cast(Of DataRow)().Where(Function(x) True.Equals(x("IZ_KNJIZENO"))).Select(Function(x) CDate(x("IZ_DATDOK")).Year).Distinct()
                    t.Rows.Add(CStr(g), CStr(g))
                Next
                Return odgovor(t)
            Case "PopulateGRIDZagSSInventura"
                Dim godina = CInt(Val(ulaz("Godina")))
                Dim t = zag.Clone()
                For Each r In zag.Rows.Cast(Of DataRow)().Where(Function(x) If(godina = 0, Not True.Equals(x("IZ_KNJIZENO")), True.Equals(x("IZ_KNJIZENO")) AndAlso CDate(x("IZ_DATDOK")).Year = godina))
                    t.ImportRow(r)
                Next
                Return odgovor(t)
            Case "PopulateGRIDStaSSInventura"
                Dim t = sta.Clone()
                t.Columns.Add("SS_NAZIV") : t.Columns.Add("STATUS") : t.Columns.Add("RASHOD")
                For Each r In sta.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IZ_ID")) = CInt(ulaz("ZagID")))
                    t.ImportRow(r)
                    Dim s = sredstva.FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = Convert.ToString(r("IS_SIFRA")))
                    If s IsNot Nothing Then t.Rows(t.Rows.Count - 1)("SS_NAZIV") = s("SS_NAZIV")
                Next
                Return odgovor(t)
            Case "SS_INV_DajMiSljedeciBrojDokumenta"
                Return New Dictionary(Of String, Object) From {{"", CStr(zag.Rows.Cast(Of DataRow)().Count(Function(x) CDate(x("IZ_DATDOK")).Year = CInt(ulaz("Godina"))) + 1)}}
            Case "SS_INV_DaLiInventuraSaOvimBrojemVecPostoji"
                Dim ima = zag.Rows.Cast(Of DataRow)().Any(Function(x) CInt(x("IZ_ID")) <> CInt(ulaz("ZagID")) AndAlso Convert.ToString(x("IZ_DOK")) = Convert.ToString(ulaz("Dok")) AndAlso CDate(x("IZ_DATDOK")).Year = CInt(ulaz("Godina")))
                Return New Dictionary(Of String, Object) From {{"", If(ima, 1, 0)}, {"sMessage", ""}}
            Case "SS_INV_SaveZag"
                Dim id = CInt(ulaz("ZagID_Minus1New"))
                Dim r = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("IZ_ID")) = id)
                If r Is Nothing Then
                    id = zag.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("IZ_ID"))).DefaultIfEmpty(0).Max() + 1
                    r = zag.Rows.Add(id, Nothing, Nothing, Nothing, False)
                End If
                r("IZ_DOK") = ulaz("Dok") : r("IZ_DATDOK") = ulaz("DatDok") : r("IZ_NAPOMENA") = ulaz("Napomena")
                Return New Dictionary(Of String, Object) From {{"", id}}
            Case "SS_INV_KreirajSveStavkeZaInventuru"
                Dim zagId = CInt(ulaz("ZagID")), datum = CDate(ulaz("Datum")).Date
                Dim id = sta.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("IS_ID"))).DefaultIfEmpty(0).Max()
                For Each s In sredstva
                    Dim sifra = Convert.ToString(s("SS_SIFRA"))
                    Dim njegove = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra AndAlso CDate(x("SSM_DATNALOG")).Date <= datum).ToList()
                    If njegove.Count > 0 AndAlso njegove.Sum(Function(x) SSIznos(x, "SSM_DUGUJE") - SSIznos(x, "SSM_POTRAZUJE")) <= 0 Then Continue For
                    If sta.Select("IZ_ID = " & zagId & " AND IS_SIFRA = '" & sifra.Replace("'", "''") & "'").Length > 0 Then Continue For
                    id += 1
                    ' No note, and the asset's cost centre or none, as empty texts (the item's edit reads them into strings).
                    sta.Rows.Add(id, zagId, sifra, 0S, "", Convert.ToString(s("SS_OBRJED")), 0S)
                Next
                Return New Dictionary(Of String, Object) From {{"sMessage", ""}}
            Case "SS_INV_SaveSta"
                ' An item of a header, new (-1) or by its id: asset, status (0 unchecked, 1 checked, 2 proposed for write-off), note, cost centre, write-off 1/0.
                Dim id = CInt(ulaz("StaID_Minus1New"))
                Dim r = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("IS_ID")) = id)
                If r Is Nothing Then
                    id = sta.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("IS_ID"))).DefaultIfEmpty(0).Max() + 1
                    r = sta.Rows.Add(id, ulaz("ZagID"))
                End If
                r("IS_SIFRA") = ulaz("Sifra") : r("IS_STATUS") = ulaz("Status") : r("IS_NAPOMENA") = ulaz("Napomena") : r("IS_OBRJED") = ulaz("ObrJed") : r("IS_RASHOD") = ulaz("Rashod")
                Return New Dictionary(Of String, Object) From {{"", id}}
            Case "SS_INV_Knjizi"
                ' The posting of a header: its items marked for write-off go to a new write-off order RASS of the header's
                ' date, each crediting what is left of the asset (as Rashod_Stalna); the header is posted. Gives the order's number.
                Dim z = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("IZ_ID")) = CInt(ulaz("ZagID")))
                If z Is Nothing OrElse True.Equals(z("IZ_KNJIZENO")) Then Return New Dictionary(Of String, Object) From {{"", "ERROR: no unposted inventory " & Convert.ToString(ulaz("ZagID"))}}
                Dim datum = CDate(z("IZ_DATDOK")).Date
                Dim nalog = (linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_VN")) = "RASS" AndAlso CDate(x("SSM_DATNALOG")).Year = datum.Year).Select(Function(x) CInt(Val(x("SSM_NALOG")))).DefaultIfEmpty(0).Max() + 1).ToString("000000")
                Dim id = linije.Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "SSM_ID")).DefaultIfEmpty(0D).Max()
                Dim grupe = SSRedovi(firma, "NomGrupe")
                For Each st In sta.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IZ_ID")) = CInt(z("IZ_ID")) AndAlso Not IsDBNull(x("IS_RASHOD")) AndAlso CInt(x("IS_RASHOD")) = 1)
                    Dim sifra = Convert.ToString(st("IS_SIFRA"))
                    Dim ostatak = linije.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("SSM_SIFRA")) = sifra).Sum(Function(x) SSIznos(x, "SSM_DUGUJE") - SSIznos(x, "SSM_POTRAZUJE"))
                    If ostatak <= 0 Then Continue For
                    Dim s = sredstva.FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = sifra)
                    Dim g = If(s Is Nothing, Nothing, grupe.FirstOrDefault(Function(x) Convert.ToString(x("NG_GRUPA")) = Convert.ToString(s("SS_NOMGRUPA"))))
                    id += 1
                    Dim r = linije.NewRow()
                    r("SSM_ID") = id : r("SSM_VN") = "RASS" : r("SSM_NALOG") = nalog : r("SSM_DATNALOG") = datum : r("SSM_GODINA") = datum.Year
                    r("SSM_SIFRA") = sifra : r("SSM_DOK") = z("IZ_DOK") : r("SSM_DATDOK") = datum : r("SSM_PROTUKONTO") = If(g Is Nothing, DBNull.Value, g("NG_KONTORAS"))
                    r("SSM_OPIS") = st("IS_NAPOMENA") : r("SSM_DUGUJE") = 0D : r("SSM_POTRAZUJE") = ostatak : r("SSM_SALDO") = -ostatak : r("SSM_KNJIZENO") = False
                    linije.Rows.Add(r)
                Next
                z("IZ_KNJIZENO") = True
                Return New Dictionary(Of String, Object) From {{"", If(linije.Select("SSM_VN = 'RASS' AND SSM_NALOG = '" & nalog & "'").Length = 0, "", nalog)}}
            Case "SS_INV_XLSImport"
                ' A header's items from a sheet (IS_SIFRA, IS_STATUS, IS_NAPOMENA, IS_OBRJED, IS_RASHOD): with deleting
                ' (SaBrisanjem) the header's items are replaced, without it an asset's item is updated or added. Gives "" or
                ' why not (an asset the list does not know: nothing is taken).
                Dim zagId = CInt(ulaz("ZagID"))
                Dim redovi = CType(ulaz("DS"), DataSet).Tables(0).Rows.Cast(Of DataRow)().ToList()
                Dim nepoznata = redovi.Select(Function(u) Convert.ToString(u("IS_SIFRA")).Trim()).FirstOrDefault(Function(x) Not sredstva.Any(Function(a) Convert.ToString(a("SS_SIFRA")) = x))
                If nepoznata IsNot Nothing Then Return New Dictionary(Of String, Object) From {{"", "ERROR: no asset " & nepoznata}}
                If CBool(ulaz("SaBrisanjem")) Then
                    For Each r In sta.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IZ_ID")) = zagId).ToList()
                        sta.Rows.Remove(r)
                    Next
                End If
                For Each u In redovi
                    Dim sifra = Convert.ToString(u("IS_SIFRA")).Trim()
                    Dim r = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("IZ_ID")) = zagId AndAlso Convert.ToString(x("IS_SIFRA")) = sifra)
                    If r Is Nothing Then r = sta.Rows.Add(sta.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("IS_ID"))).DefaultIfEmpty(0).Max() + 1, zagId, sifra)
                    r("IS_STATUS") = CShort(Val(Convert.ToString(u("IS_STATUS")))) : r("IS_NAPOMENA") = Convert.ToString(u("IS_NAPOMENA"))
                    r("IS_OBRJED") = Convert.ToString(u("IS_OBRJED")) : r("IS_RASHOD") = CShort(Val(Convert.ToString(u("IS_RASHOD"))))
                Next
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "SS_INV_XLSExport"
                ' A header's items as a sheet in the columns its import reads back (RMUpitnaImportExcel's help for
                ' SSInventura) with the asset's name; ObrJed_PraznoSve empty: all, else that cost centre's. An unknown header: why not.
                Dim zagId = CInt(Val(Convert.ToString(ulaz("ZagID")))), oj = Convert.ToString(ulaz("ObrJed_PraznoSve"))
                If Not zag.Rows.Cast(Of DataRow)().Any(Function(x) CInt(x("IZ_ID")) = zagId) Then Return New Dictionary(Of String, Object) From {{"", New DataSet("DS")}, {"sMessage", "ERROR: no inventory " & Convert.ToString(ulaz("ZagID"))}}
                Dim t As New DataTable("DT")
                For Each k In {"IS_SIFRA", "SS_NAZIV", "IS_STATUS", "IS_NAPOMENA", "IS_OBRJED", "IS_RASHOD"}
                    t.Columns.Add(k)
                Next
                For Each r In sta.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IZ_ID")) = zagId AndAlso (oj = "" OrElse Convert.ToString(x("IS_OBRJED")) = oj))
                    Dim s = sredstva.FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = Convert.ToString(r("IS_SIFRA")))
                    t.Rows.Add(r("IS_SIFRA"), If(s Is Nothing, DBNull.Value, s("SS_NAZIV")), r("IS_STATUS"), r("IS_NAPOMENA"), r("IS_OBRJED"), r("IS_RASHOD"))
                Next
                Dim d As New DataSet("DS")
                d.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", d}, {"sMessage", ""}}
            Case "PopulateGRIDSSInventuraIzPomDok"
                ' The kept auxiliary documents' headers (PomocniDokumenti.vb's tblPomZag) to choose from.
                Dim pom = Kept(firma, "PomDok", False)
                Return odgovor(If(pom Is Nothing OrElse pom.Tables("tblPomZag") Is Nothing, New DataTable("tblPomZag"), pom.Tables("tblPomZag").Copy()))
            Case "SSInventuraIzPomDok"
                ' The assets counted on an auxiliary document (its lines' codes, tblPomSta) are found: their items of the
                ' inventory ZagID_INV become checked (status 1), added if the header lacks one. Gives "" or why not (a code the
                ' asset list does not know: nothing is taken).
                Dim pom = Kept(firma, "PomDok", False), zagId = CInt(ulaz("ZagID_INV"))
                Dim sifre = If(pom Is Nothing OrElse pom.Tables("tblPomSta") Is Nothing, New List(Of String), pom.Tables("tblPomSta").Rows.Cast(Of DataRow)().Where(Function(x) CInt(Val(Convert.ToString(x("PZ_ID")))) = CInt(ulaz("ZagID_POM"))).Select(Function(x) Convert.ToString(x("PS_SIFRA")).Trim()).Distinct().ToList())
                Dim nepoznata = sifre.FirstOrDefault(Function(x) Not sredstva.Any(Function(a) Convert.ToString(a("SS_SIFRA")) = x))
                If nepoznata IsNot Nothing Then Return New Dictionary(Of String, Object) From {{"", "ERROR: no asset " & nepoznata}}
                For Each sifra In sifre
                    Dim r = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("IZ_ID")) = zagId AndAlso Convert.ToString(x("IS_SIFRA")) = sifra)
                    If r Is Nothing Then r = sta.Rows.Add(sta.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("IS_ID"))).DefaultIfEmpty(0).Max() + 1, zagId, sifra, 0S, "", Convert.ToString(sredstva.First(Function(a) Convert.ToString(a("SS_SIFRA")) = sifra)("SS_OBRJED")), 0S)
                    r("IS_STATUS") = 1S
                Next
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "SS_INV_DeleteZag"
                For Each r In sta.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IZ_ID")) = CInt(ulaz("ZagID"))).Concat(zag.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IZ_ID")) = CInt(ulaz("ZagID")))).ToList()
                    r.Table.Rows.Remove(r)
                Next
                Return New Dictionary(Of String, Object) From {{"sMessage", ""}}
            Case Else
                ' SS_INV_DeleteSta
                For Each r In sta.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("IS_ID")) = CInt(ulaz("StaID"))).ToList()
                    sta.Rows.Remove(r)
                Next
                Return New Dictionary(Of String, Object) From {{"sMessage", ""}}
        End Select
    End Function

    ' The volunteers' headers whose items were made (company|header id): a header's items are made once, at its first read.
    Private ReadOnly _volonterskiObracuni As New HashSet(Of String)

    ''' <summary>
    ''' The items of a volunteers' header (VOL_PopulateGridSta), made at its first read from the header and the workers
    ''' (partners of type 256): each worker gets the header's base, unemployment rate and its amount (base x rate / 100),
    ''' pension, meal and transport amounts. Kept in family VOLSta, which then answers the read.
    ''' </summary>
    Private Sub VolonterskeStavke(firma As String, ulaz As Dictionary(Of String, Object))
        SyncLock _lock
            Dim zagId = CInt(ulaz("ZagID"))
            If Not _volonterskiObracuni.Add(firma & "|" & zagId) Then Exit Sub
            Dim zag = SSRedovi(firma, "VOLZag").FirstOrDefault(Function(x) Convert.ToString(x("VZ_ID")) = CStr(zagId))
            If zag Is Nothing Then Exit Sub
            Dim sta = Kept(firma, "VOLSta", True).Tables(0)
            Dim id = sta.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("VS_ID"))).DefaultIfEmpty(0).Max()
            For Each p In SSRedovi(firma, "Partneri").Where(Function(x) Convert.ToString(x("P_TIP")) = "256")
                id += 1
                Dim osnovica = SSIznos(zag, "VZ_OSNOVICA"), posto = SSIznos(zag, "VZ_NEZ_POSTO")
                sta.Rows.Add(id, zagId, p("P_SIFRA"), osnovica, posto, Math.Round(osnovica * posto / 100D, 2), SSIznos(zag, "VZ_PIO_IZNOS"), SSIznos(zag, "VZ_TO"), SSIznos(zag, "VZ_PR"), p("P_NAZIV"))
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' The assets' lending (ReversiSitniForm of the fixed assets, MyPosiljalac 5): the list is each kept asset with its lending
    ''' (SS_REV, SS_REV_PARTNER the borrowing worker, SS_REV_DATUM, SS_REV_NAPOMENA; not lent until saved); Snimi_Revers (its only
    ''' caller sends no sender) keeps the rows sent by asset code (family SSReversi); Print_Reversi gives the lent asset's receipt (table Revers).
    ''' </summary>
    Private Function SSReversi(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim ds = Kept(firma, "SSReversi", True)
            If ds.Tables.Count = 0 Then
                Dim k = ds.Tables.Add("tblSSReversi")
                k.Columns.Add("SS_SIFRA") : k.Columns.Add("SS_REV", GetType(Boolean)) : k.Columns.Add("SS_REV_PARTNER") : k.Columns.Add("SS_REV_DATUM", GetType(Date)) : k.Columns.Add("SS_REV_NAPOMENA")
            End If
            Dim posudbe = ds.Tables(0)
            Dim posudba = Function(sifra As String) posudbe.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = sifra)
            Select Case op.Name
                Case "Snimi_Revers"
                    For Each r As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        Dim p = posudba(Convert.ToString(r("SS_SIFRA")))
                        If p Is Nothing Then p = posudbe.Rows.Add(r("SS_SIFRA"))
                        For Each c In {"SS_REV", "SS_REV_PARTNER", "SS_REV_DATUM", "SS_REV_NAPOMENA"}
                            p(c) = r(c)
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
                Case "PopulateGrid_Reversi"
                    Dim t = posudbe.Clone()
                    t.TableName = "Reversi"
                    t.Columns.Add("SS_NAZIV")
                    For Each s In SSRedovi(firma, "Stalna")
                        Dim p = posudba(Convert.ToString(s("SS_SIFRA")))
                        t.Rows.Add(s("SS_SIFRA"), If(p Is Nothing, False, p("SS_REV")), If(p Is Nothing, "", p("SS_REV_PARTNER")), If(p Is Nothing, DBNull.Value, p("SS_REV_DATUM")), If(p Is Nothing, "", p("SS_REV_NAPOMENA")), s("SS_NAZIV"))
                    Next
                    Dim odgovor As New DataSet("Reversi")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case Else
                    ' The receipt of a lent asset: its code and name, the worker (name from the partners), date and note.
                    Dim t As New DataTable("Revers")
                    For Each k In {"Broj", "Datum:Date", "Sifra", "Naziv", "Zaposleni", "Napomena"}
                        t.Columns.Add(k.Split(":"c)(0), If(k.EndsWith(":Date"), GetType(Date), GetType(String)))
                    Next
                    Dim sifra = Convert.ToString(ulaz("zaSifru"))
                    Dim p = posudba(sifra)
                    Dim s = SSRedovi(firma, "Stalna").FirstOrDefault(Function(x) Convert.ToString(x("SS_SIFRA")) = sifra)
                    If p IsNot Nothing AndAlso True.Equals(p("SS_REV")) AndAlso s IsNot Nothing Then
                        Dim radnik = SSRedovi(firma, "Partneri").FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(p("SS_REV_PARTNER")))
                        t.Rows.Add(DBNull.Value, p("SS_REV_DATUM"), sifra, s("SS_NAZIV"), If(radnik Is Nothing, p("SS_REV_PARTNER"), radnik("P_NAZIV")), p("SS_REV_NAPOMENA"))
                    End If
                    Dim odgovor As New DataSet("Revers")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
            End Select
        End SyncLock
    End Function

    ''' <summary>
    ''' The volunteers' headers' month names (MJESEC, VOL_PopulateGridZag): each kept header's month (VZ_MJESEC 801-812)
    ''' named in the language sent (Jezik: Bosanski, Hrvatski, SrpskiSCG, English), set before the kept family answers the read.
    ''' </summary>
    Private Sub VolonterskiMjeseci(firma As String, ulaz As Dictionary(Of String, Object))
        Dim kultura = Globalization.CultureInfo.InvariantCulture
        Dim imena As New Dictionary(Of String, String) From {{"Bosanski", "bs-Latn-BA"}, {"Hrvatski", "hr-HR"}, {"SrpskiSCG", "sr-Latn-RS"}, {"English", "en-US"}}
        Try
            If imena.ContainsKey(Convert.ToString(ulaz("Jezik"))) Then kultura = New Globalization.CultureInfo(imena(Convert.ToString(ulaz("Jezik"))))
        Catch ex As Globalization.CultureNotFoundException
        End Try
        SyncLock _lock
            For Each z In SSRedovi(firma, "VOLZag")
                Dim mjesec = CInt(Val(Convert.ToString(z("VZ_MJESEC")))) - 800
                If mjesec < 1 OrElse mjesec > 12 Then Continue For
                Dim naziv = kultura.DateTimeFormat.GetMonthName(mjesec)
                z("MJESEC") = Char.ToUpper(naziv(0), kultura) & naziv.Substring(1)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' The volunteers' ledger order (VOL_FinNalog): the header's items (family VOLSta) make an unposted order of the kind
    ''' sent (next number of the year in GKStavke) dated Datnalog; for each worker and each of pension (VS_PIO_IZNOS),
    ''' unemployment (VS_NEZ_IZNOS), meal (VS_TO_IZNOS) and transport (VS_PR_IZNOS) with an amount, its cost account
    ''' (VZ_TR_*) is debited and its obligation account (VZ_OB_*) credited, the worker as partner.
    ''' </summary>
    Private Function VolonterskiNalog(firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim zagId = CInt(ulaz("ZagID"))
            Dim zag = SSRedovi(firma, "VOLZag").FirstOrDefault(Function(x) Convert.ToString(x("VZ_ID")) = CStr(zagId))
            Dim stavke = SSRedovi(firma, "VOLSta").Where(Function(x) Convert.ToString(x("VZ_ID")) = CStr(zagId)).ToList()
            If zag Is Nothing OrElse stavke.Count = 0 Then Return New Dictionary(Of String, Object) From {{"sMessage", "ERROR: no items of the volunteers' calculation " & zagId}}
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            Dim vn = Convert.ToString(ulaz("VN")), datum = CDate(ulaz("Datnalog")).Date
            Dim nalog = (gk.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("GKM_VN")) = vn AndAlso Not IsDBNull(x("GKM_DATNALOG")) AndAlso CDate(x("GKM_DATNALOG")).Year = datum.Year).Select(Function(x) CInt(Val(x("GKM_NALOG")))).DefaultIfEmpty(0).Max() + 1).ToString("000000")
            Dim id = gk.Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "GKM_ID")).DefaultIfEmpty(0D).Max()
            For Each st In stavke
                For Each vrsta In {({"VS_PIO_IZNOS", "PIO"}), ({"VS_NEZ_IZNOS", "NEZ"}), ({"VS_TO_IZNOS", "TO"}), ({"VS_PR_IZNOS", "PR"})}
                    Dim iznos = SSIznos(st, vrsta(0))
                    If iznos = 0 Then Continue For
                    Dim trosak = Convert.ToString(zag("VZ_TR_" & vrsta(1))), obaveza = Convert.ToString(zag("VZ_OB_" & vrsta(1)))
                    For Each strana In {Tuple.Create(trosak, obaveza, iznos, 0D), Tuple.Create(obaveza, trosak, 0D, iznos)}
                        id += 1
                        VolonterskaStavka(gk, id, vn, nalog, datum, strana, st("VS_RADNIKID"), zag, CStr(zagId))
                    Next
                Next
            Next
            Return New Dictionary(Of String, Object) From {{"sMessage", ""}}
        End SyncLock
    End Function

    ''' <summary>One debit or credit line (strana: account, counter-account, debit, credit) of a volunteers' ledger order for a
    ''' worker (VOL_FinNalog, and its PelriTec transfer in Licencirano.vb).</summary>
    Private Shared Sub VolonterskaStavka(gk As DataTable, id As Decimal, vn As String, nalog As String, datum As Date, strana As Tuple(Of String, String, Decimal, Decimal), radnik As Object, zag As DataRow, zagId As String)
        Dim l = gk.NewRow()
        l("GKM_ID") = id : l("GKM_VN") = vn : l("GKM_NALOG") = nalog : l("GKM_DATNALOG") = datum : l("GKM_GODINA") = datum.Year
        l("GKM_KONTO") = strana.Item1 : l("GKM_PROTUKONTO") = strana.Item2 : l("GKM_PARTNER") = radnik
        l("GKM_OPIS") = "Volonteri " & (CInt(Val(Convert.ToString(zag("VZ_MJESEC")))) - 800) & "/" & Convert.ToString(zag("VZ_GODINA")) : l("GKM_DOK") = zagId : l("GKM_DATDOK") = datum
        l("GKM_DUGUJE") = strana.Item3 : l("GKM_POTRAZUJE") = strana.Item4 : l("GKM_SALDO") = strana.Item3 - strana.Item4 : l("GKM_KNJIZENO") = False
        gk.Rows.Add(l)
    End Sub

End Class
