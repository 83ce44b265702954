' Stand-in cloud server: the calculations', transfers', inventories' and prices' reports, checks and actions, worked out
' from the goods documents kept in Roba.vb (family "Robno", tblRMZag / tblRMSta), the price list (SkladCijene_Stream),
' the articles (Artikli), the auxiliary documents (PomDok) and the policies (DownloadPolitike).
' Prints and lists: an inventory's print (Report_Inventura: its kept lines, as the inventory screen saved them, with the
' article's name, unit and group, numbered in the sort sent; only the lines named when some are), the years of the goods
' documents of a kind (PopulateCBOGodinaSamoGodine) and of the auxiliary documents (PomDok_CBOGodina), the policies' names
' (Politike_Print_CBONaziv) and the invoice lines sold under a policy of that name in the period (Politike_Print: its name
' in the line's discount description), the revaluation's articles (Revalorizacija_PopulateGrid).
' Checks: a calculation's number or supplier invoice already kept (DaLiKalkulacijaOveFaktureVecPostoji).
' Actions: the price list's activation by stock and turnover (Cjenovnik_Aktiviraj_VratiKoImaNaStanju, Cjenovnik_DeAktiviraj_*,
' Oboji_*, OsvjeziStatusAktivno, VratiArtikalCjenovniku, SkladCijene_Servis_*), the articles' deactivation by till PLU
' (Artikli_DeaktiviranSelektirane), expired policies removed (Politike_ObrsiSveIstekle), a document's lines turned over or
' made from the stock (Ostali_ZamjeniUlazIzlaz, Ostali_OdLagera), a levelling copied to other warehouses (Nivelacija_Copy),
' two calculations joined (Zaduge_SpajanjeDvijeKalkulacije), an inventory's lines from the book stock or a CSV
' (Inventure_DodavanjeKnjigovodstvenihSifri, Inventure_ImportCSV), a revaluation's lines (Revalorizacija) and a transfer's
' lines from the issuing warehouse's stock, a calculation or an inventory's shortages (Prijenosnice_*); a calculation's lines
' from a sheet or from an invoice a supplier's LineWin exported (Kalkulacije_ImportDS_Excel_Simple,
' ImportKalkulacija_CloudFaktura) and its dependent costs spread over them (Kalkulacija_RasporedZavisnihTroskova), a
' levelling's lines from a sheet (Nivelacije_ImportExcel), the auxiliary documents' lines given their barcode's article
' (PomDok_OsvjezavanjeArtikala).
' More lists: the auxiliary records' check of a document and their list (KonsolidacijaPomocneEvidencije,
' PopulateGridPomocneEvidencije), an article's sales and stock per warehouse (ArtikalInfo_Datumi_ZaPripremniCjen) and a
' warehouse's stock to spread (PomDok_RasporedKolicinaSaLagera).
Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Robno2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"Report_Inventura", "PopulateCBOGodinaSamoGodine", "PomDok_CBOGodina", "DaLiKalkulacijaOveFaktureVecPostoji", "Politike_Print_CBONaziv",
                 "Politike_Print", "Politike_ObrsiSveIstekle", "Oboji_BezPrometa", "Oboji_BezStanja", "Cjenovnik_Aktiviraj_VratiKoImaNaStanju",
                 "Cjenovnik_DeAktiviraj_BezPrometa", "Cjenovnik_DeAktiviraj_BezStanja", "OsvjeziStatusAktivno", "Artikli_DeaktiviranSelektirane",
                 "VratiArtikalCjenovniku", "SkladCijene_Servis_KopirajCijene", "SkladCijene_Servis_Marza", "SkladCijene_Servis_MinMarza",
                 "SkladCijene_Servis_AktivirajDeaktiviraj", "Ostali_ZamjeniUlazIzlaz", "Ostali_OdLagera", "Nivelacija_Copy", "Zaduge_SpajanjeDvijeKalkulacije",
                 "Inventure_ImportCSV", "Inventure_DodavanjeKnjigovodstvenihSifri", "Inventure_SpajanjeSifriAzuriranjeStanja", "Revalorizacija_PopulateGrid",
                 "Revalorizacija", "Refresh_SkladCijene_Stream_Aktivni_Jedan", "Import_Sifrarnik", "Import_Sifrarnik_Append", "Artikli_ImportExcel_Novi",
                 "ArtikliGrupe_ImportExcel_Novi", "Barkodovi_ImportDT", "Cjenovnik_ImportExcel_Novi", "Cjenovnik_ImportExcel",
                 "Kalkulacije_GridStavkeIzNarudzbi", "Kalkulacija_ServisIzNarudzbe", "CD_Import", "Refresh_CjenovniciDobav_Stream",
                 "Refresh_CjenovniciDobav_Jedan", "CjenDobavljaca_PopulateCBO", "CD_AzurirajSamoSifru_i_Status", "CD_AzurirajJedanArtikal_Sifra_NC_status",
                 "CD_AzuriranjeJednogArtikla", "CD_AktivacijaArtikla_Cjenovnik", "Inventure_MobilniCitaci", "Prijenosnice_MobilniCitaci",
                 "Prijenosnice_OsvjeziNC", "Sigurica_NC", "UprosjecenjeNC_Uprosjeci", "Prijenosnice_PopulateInventureZaServis",
                 "PomocniDokumenti_PopulateZaCjenovnikServis", "Prijenosnice_PraznjenjePolaznogSkladista", "Prijenosnice_PravljenjeOdKalkulacije",
                 "Prijenosnice_PravljenjeOdInventure", "Kalkulacije_ImportDS_Excel_Simple", "ImportKalkulacija_CloudFaktura", "Kalkulacija_RasporedZavisnihTroskova",
                 "Nivelacije_ImportExcel", "KonsolidacijaPomocneEvidencije", "PopulateGridPomocneEvidencije", "ArtikalInfo_Datumi_ZaPripremniCjen",
                 "PomDok_OsvjezavanjeArtikala", "PomDok_RasporedKolicinaSaLagera"}.Contains(op.Name) Then Return Nothing
        Dim s = Function(o As Object) Convert.ToString(o)
        Dim v = Function(k As String) As Object
                    Dim x As Object = Nothing
                    ulaz.TryGetValue(k, x)
                    Return x
                End Function
        Dim gotovo = Function(odgovor As String) New Dictionary(Of String, Object) From {{"", odgovor}}
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
            Dim zaglavlje = Function(id As Object) zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(z) s(z("RMZ_ID")) = s(id))
            Dim stavke = Function(id As Object) sta.Rows.Cast(Of DataRow)().Where(Function(x) s(x("RMZ_ID")) = s(id)).OrderBy(Function(x) CInt(x("RMS_ID"))).ToList()
            Dim cjenovnik = Redovi(Kept(firma, "SkladCijene_Stream", False))
            Select Case op.Name
                Case "Report_Inventura"
                    Return New Dictionary(Of String, Object) From {{"", IspisInventure(firma, robno, CInt(v("ZagID")), v("xSort"), TryCast(v("DS_Stavke"), DataSet))}, {"sMessage", ""}}
                Case "PopulateCBOGodinaSamoGodine", "PomDok_CBOGodina"
                    ' The years of the kept goods headers of the kind, or of the auxiliary documents' headers (DD the year, Naziv shown).
                    Dim datumi = If(op.Name = "PomDok_CBOGodina", Redovi(Kept(firma, "PomDok", False)).Select(Function(z) z("PZ_DATDOK")),
                                    zag.Rows.Cast(Of DataRow)().Where(Function(z) s(z("RMZ_VD")) = s(v("VD"))).Select(Function(z) z("RMZ_DATDOK")))
                    Dim t As New DataTable("Godine")
                    t.Columns.Add("DD") : t.Columns.Add("Naziv")
                    For Each godina In datumi.Where(Function(d) Not IsDBNull(d)).Select(Function(d) CDate(d).Year).Distinct().OrderByDescending(Function(x) x)
                        t.Rows.Add(CStr(godina), CStr(godina))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", Paket(t)}}
                Case "DaLiKalkulacijaOveFaktureVecPostoji"
                    ' Another calculation of the warehouse, kind and year: of that number (-1), else of that supplier's invoice (how many).
                    Dim iste = zag.Rows.Cast(Of DataRow)().Where(Function(z) s(z("RMZ_ID")) <> s(v("idZagZbogModify")) AndAlso s(z("RMZ_SKLADISTE")) = s(v("Skladiste")) AndAlso s(z("RMZ_VD")) = s(v("VD")) AndAlso
                                                                       Not IsDBNull(z("RMZ_DATDOK")) AndAlso CDate(z("RMZ_DATDOK")).Year = CInt(v("godinaDokumenta"))).ToList()
                    If s(v("brojKalk")) <> "" AndAlso iste.Any(Function(z) s(z("RMZ_DOK")) = s(v("brojKalk"))) Then Return New Dictionary(Of String, Object) From {{"", -1S}}
                    Return New Dictionary(Of String, Object) From {{"", CShort(iste.Where(Function(z) s(v("brojFakture")) <> "" AndAlso s(z("RMZ_DOKPRATECI")) = s(v("brojFakture")) AndAlso s(z("RMZ_PARTNER")) = s(v("Dobavljac"))).Count())}}
                Case "Politike_Print_CBONaziv"
                    Dim t As New DataTable("Politike")
                    t.Columns.Add("DM")
                    For Each ime In Redovi(Kept(firma, "DownloadPolitike", False)).Select(Function(p) s(p("POL_NAZIV"))).Where(Function(x) x <> "").Distinct().OrderBy(Function(x) x)
                        t.Rows.Add(ime)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", Paket(t)}}
                Case "Politike_Print"
                    Return New Dictionary(Of String, Object) From {{"", IspisPolitike(firma, robno, CDate(v("OdDat")).Date, CDate(v("DoDat")).Date, s(v("Naziv")))}, {"sMessage", ""}}
                Case "Politike_ObrsiSveIstekle"
                    ' The policies whose validity ended before today.
                    Dim pol = Kept(firma, "DownloadPolitike", False)
                    If pol IsNot Nothing AndAlso pol.Tables.Count > 0 Then
                        For Each p In Redovi(pol).Where(Function(x) Not IsDBNull(x("POL_VRIJEDIDO")) AndAlso CDate(x("POL_VRIJEDIDO")).Date < Date.Today)
                            pol.Tables(0).Rows.Remove(p)
                        Next
                    End If
                    Return gotovo("")
                Case "Oboji_BezPrometa", "Oboji_BezStanja"
                    ' The codes with turnover (any line) or with stock in the warehouse (0: all of them).
                    Dim t As New DataTable("Artikli")
                    t.Columns.Add("RMS_SIFRA")
                    Dim linije = RobneLinije(zag, sta).Where(Function(l) CInt(v("Skladiste")) = 0 OrElse s(l.Item1("RMZ_SKLADISTE")) = s(v("Skladiste"))).ToList()
                    For Each g In linije.GroupBy(Function(l) s(l.Item2("RMS_SIFRA"))).Where(Function(x) op.Name = "Oboji_BezPrometa" OrElse x.Sum(Function(l) Kolicina(l.Item2)) <> 0D)
                        t.Rows.Add(g.Key)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", Paket(t)}}
                Case "Cjenovnik_Aktiviraj_VratiKoImaNaStanju", "Cjenovnik_DeAktiviraj_BezPrometa", "Cjenovnik_DeAktiviraj_BezStanja"
                    ' Every price with stock made active; the warehouse's prices without turnover (no line) or without stock made inactive.
                    Dim linije = RobneLinije(zag, sta)
                    Dim stanje = Function(c As DataRow) linije.Where(Function(l) s(l.Item1("RMZ_SKLADISTE")) = s(c("SKC_SKLADISTE")) AndAlso s(l.Item2("RMS_SIFRA")) = s(c("SKC_SIFRA"))).ToList()
                    For Each c In cjenovnik
                        Dim svoje = stanje(c)
                        Select Case op.Name
                            Case "Cjenovnik_Aktiviraj_VratiKoImaNaStanju" : If svoje.Sum(Function(l) Kolicina(l.Item2)) <> 0D Then c("SKC_AKTIVNO") = True
                            Case "Cjenovnik_DeAktiviraj_BezPrometa" : If s(c("SKC_SKLADISTE")) = s(v("SkladID")) AndAlso svoje.Count = 0 Then c("SKC_AKTIVNO") = False
                            Case Else : If s(c("SKC_SKLADISTE")) = s(v("SkladID")) AndAlso svoje.Sum(Function(l) Kolicina(l.Item2)) = 0D Then c("SKC_AKTIVNO") = False
                        End Select
                    Next
                    Return If(op.Name = "Cjenovnik_Aktiviraj_VratiKoImaNaStanju", New Dictionary(Of String, Object) From {{"", Paket(New DataTable("ZaAktivaciju"))}}, gotovo(""))
                Case "OsvjeziStatusAktivno"
                    ' The article's prices in the warehouse (0: every warehouse) made active or not.
                    For Each c In cjenovnik.Where(Function(x) s(x("SKC_SIFRA")) = s(v("Artikal")) AndAlso (CInt(v("Skladiste")) = 0 OrElse s(x("SKC_SKLADISTE")) = s(v("Skladiste"))))
                        c("SKC_AKTIVNO") = CBool(v("isAktivno"))
                    Next
                    Return gotovo("")
                Case "Artikli_DeaktiviranSelektirane"
                    Dim plu = s(v("NizPLUs")).Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
                    For Each a In Redovi(Kept(firma, "Artikli", False)).Where(Function(x) plu.Contains(s(x("ART_POS_PLUKASE"))))
                        a("ART_AKTIVNO") = If(a.Table.Columns("ART_AKTIVNO").DataType Is GetType(Boolean), CObj(False), "false")
                    Next
                    Return gotovo("")
                Case "VratiArtikalCjenovniku"
                    ' Each row's article back into its warehouse's price list (or the one sent), active.
                    Dim ds = Kept(firma, "SkladCijene_Stream", True)
                    For Each r As DataRow In CType(v("DS"), DataSet).Tables(0).Rows
                        Dim sklad = If(CInt(v("NaPraznoSkladiste")) <> 0, v("NaPraznoSkladiste"), r("SKC_SKLADISTE"))
                        Dim c = Redovi(ds).FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(sklad) AndAlso s(x("SKC_SIFRA")) = s(r("SKC_SIFRA")))
                        If c Is Nothing Then
                            c = ds.Tables(0).NewRow()
                            c("SKC_SKLADISTE") = sklad : c("SKC_SIFRA") = r("SKC_SIFRA")
                            If r.Table.Columns.Contains("SKC_VS") AndAlso ds.Tables(0).Columns.Contains("SKC_VS") Then c("SKC_VS") = r("SKC_VS")
                            ds.Tables(0).Rows.Add(c)
                        End If
                        c("SKC_AKTIVNO") = True
                    Next
                    Return gotovo("")
                Case "SkladCijene_Servis_KopirajCijene", "SkladCijene_Servis_Marza", "SkladCijene_Servis_MinMarza", "SkladCijene_Servis_AktivirajDeaktiviraj"
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", ""}, {"odgovor", ServisCijena(firma, op.Name.Substring(19), CType(v("xDT"), DataTable))}})
                Case "Ostali_ZamjeniUlazIzlaz"
                    ' Each line's quantity and values in become its quantity and values out, and back.
                    For Each r In stavke(v("ZagID"))
                        For Each k In {"", "NV", "MARZAV", "VPV", "POREZV", "MPV"}
                            Dim u = r("RMS_ULAZ" & k)
                            r("RMS_ULAZ" & k) = r("RMS_IZLAZ" & k) : r("RMS_IZLAZ" & k) = u
                        Next
                    Next
                    Return gotovo("")
                Case "Ostali_OdLagera"
                    ' A line (code and quantity in) for each article with stock in the warehouse up to the day.
                    Dim dan = CDate(v("Datum")).Date
                    For Each g In RobneLinije(zag, sta).Where(Function(l) s(l.Item1("RMZ_SKLADISTE")) = s(v("SkladID")) AndAlso DanZaglavlja(l.Item1) <= dan AndAlso s(l.Item1("RMZ_ID")) <> s(v("ZagID"))).
                                  GroupBy(Function(l) s(l.Item2("RMS_SIFRA"))).OrderBy(Function(x) x.Key)
                        Dim kol = g.Sum(Function(l) Kolicina(l.Item2))
                        If kol <> 0D Then NovaStavka(robno, CInt(v("ZagID")), g.Key)("RMS_ULAZ") = kol
                    Next
                    Return gotovo("")
                Case "Nivelacija_Copy"
                    ' The levelling's header and lines copied into each warehouse sent, dated the day sent, under the warehouse's next number.
                    Dim z = zaglavlje(v("ZagID"))
                    If z Is Nothing Then Return gotovo("")
                    For Each sk As DataRow In CType(v("DSSklad"), DataSet).Tables(0).Rows
                        Dim n = zag.Rows.Add(z.ItemArray)
                        n("RMZ_ID") = NajveciId(robno) + 1 : n("RMZ_SKLADISTE") = sk("SKL_ID") : n("RMZ_DATDOK") = CDate(v("Datum")).Date
                        n("RMZ_DOK") = CStr(zag.Rows.Cast(Of DataRow)().Count(Function(x) s(x("RMZ_SKLADISTE")) = s(sk("SKL_ID")) AndAlso s(x("RMZ_VD")) = s(z("RMZ_VD"))))
                        For Each r In stavke(z("RMZ_ID"))
                            Dim k = sta.Rows.Add(r.ItemArray)
                            k("RMS_ID") = NajveciId(robno) + 1 : k("RMZ_ID") = n("RMZ_ID")
                        Next
                    Next
                    Return gotovo("")
                Case "Zaduge_SpajanjeDvijeKalkulacije"
                    ' The second calculation's lines moved into the first; the second goes.
                    Dim iz = zaglavlje(v("izZagID"))
                    If iz Is Nothing OrElse zaglavlje(v("uZagID")) Is Nothing Then Return gotovo("")
                    For Each r In stavke(v("izZagID"))
                        r("RMZ_ID") = CInt(v("uZagID"))
                    Next
                    zag.Rows.Remove(iz)
                    Return gotovo("")
                Case "Inventure_ImportCSV"
                    ' The lines sent (the screen's lines worked out with the counted quantities of the file) replace the inventory's.
                    For Each r In stavke(v("ZagID"))
                        sta.Rows.Remove(r)
                    Next
                    For Each r As DataRow In CType(v("DS"), DataSet).Tables(0).Rows
                        Dim n = NovaStavka(robno, CInt(v("ZagID")), s(r("RMS_SIFRA")))
                        For Each c As DataColumn In r.Table.Columns.Cast(Of DataColumn)().Where(Function(x) sta.Columns.Contains(x.ColumnName) AndAlso Not {"RMS_ID", "RMZ_ID"}.Contains(x.ColumnName))
                            If Not IsDBNull(r(c)) Then n(c.ColumnName) = r(c)
                        Next
                    Next
                    Return gotovo("")
                Case "Inventure_DodavanjeKnjigovodstvenihSifri", "Inventure_SpajanjeSifriAzuriranjeStanja"
                    Return gotovo(KnjigaInventure(firma, robno, CInt(v("ZagID")), s(v("Skladiste")), CDate(v("NaDan")).Date, op.Name = "Inventure_SpajanjeSifriAzuriranjeStanja"))
                Case "Revalorizacija_PopulateGrid"
                    Return New Dictionary(Of String, Object) From {{"", Revalorizacija(firma, robno, s(v("Sklad")), CDate(v("OdDat")).Date, CDate(v("Datum")).Date)}, {"sMessage", ""}}
                Case "Revalorizacija"
                    ' A line per article sent: its new NC and prices, the value change (book stock times the new NC less the book value,
                    ' as RevalorizacijaForm counts the effect) as RMS_ULAZNV; the warehouse's price list takes the NC (and with
                    ' isAllPrices 1 the VPC and MPC).
                    Dim z = zaglavlje(v("ZagID"))
                    Dim knjiga = Revalorizacija(firma, robno, s(v("Sklad")), Date.MinValue, If(z Is Nothing, CDate(v("Datum")).Date, DanZaglavlja(z))).Tables(0)
                    For Each r As DataRow In CType(v("DS"), DataSet).Tables(0).Rows
                        Dim b = knjiga.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(x("SKC_SIFRA")) = s(r("SIFRA")))
                        Dim n = NovaStavka(robno, CInt(v("ZagID")), s(r("SIFRA")))
                        n("RMS_NC") = r("NC") : n("RMS_VPC") = r("VPC") : n("RMS_MPC") = r("MPC") : n("RMS_TARIFA") = r("TARIFA") : n("RMS_POREZPOS") = r("POREZPOS")
                        If b IsNot Nothing Then n("RMS_ULAZNV") = Math.Round(CDec(b("Stanje")) * CDec(r("NC")) - CDec(b("Saldo")), 2)
                        For Each c In cjenovnik.Where(Function(x) s(x("SKC_SKLADISTE")) = s(v("Sklad")) AndAlso s(x("SKC_SIFRA")) = s(r("SIFRA")))
                            c("SKC_NC") = r("NC")
                            If CInt(v("isAllPrices")) = 1 Then c("SKC_CIJENABEZ") = r("VPC") : c("SKC_CIJENASA") = r("MPC")
                        Next
                    Next
                    Return gotovo("")
                Case "Refresh_SkladCijene_Stream_Aktivni_Jedan"
                    ' The active kept prices of the warehouse sent (Tip), as the table the price list merges (tblSkladCijene_Jedan).
                    Dim pogled = Cijene(firma, False, Nothing)
                    For Each r In pogled.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) s(x("SKC_SKLADISTE")) <> s(v("Tip"))).ToList()
                        pogled.Tables(0).Rows.Remove(r)
                    Next
                    pogled.Tables(0).TableName = "tblSkladCijene_Jedan"
                    Return Procitano(op, ulaz, pogled)
                Case "Import_Sifrarnik", "Import_Sifrarnik_Append"
                    ' A code list exported by the program (its cache as XML): partners (1), articles (3) or the nomenclature's groups
                    ' (4); each row replaces the kept one of its code or is added (the append adds only new codes).
                    Dim porodica = {"", "Partneri", "", "Artikli", "NomGrupe"}(Math.Max(0, Math.Min(4, CInt(v("Sifrarnik")))))
                    If porodica = "" Then Return gotovo("")
                    Dim t = Kept(firma, porodica, True).Tables(0)
                    Uvezi(t, CType(v("DS"), DataSet).Tables(0), {t.Columns(0).ColumnName}, True, op.Name = "Import_Sifrarnik")
                    Return gotovo("")
                Case "Artikli_ImportExcel_Novi", "ArtikliGrupe_ImportExcel_Novi", "Barkodovi_ImportDT"
                    ' A sheet's rows (RMUpitnaImportExcel, BarCodeManager's CSV) in the columns of the code list: the articles by
                    ' ART_SIFRA, the groups by AGP_NAZIV (a new one under the next AGP_ID), the barcodes by ART_BARKOD; Nacin 0 adds
                    ' new ones, 1 updates the kept ones (the barcodes: both).
                    Dim porodica = If(op.Name = "Barkodovi_ImportDT", "BarKode", If(op.Name = "ArtikliGrupe_ImportExcel_Novi", "GrupeArtikala", "Artikli"))
                    Dim nacin = If(porodica = "BarKode", -1, CInt(v("Nacin")))
                    Dim t = Kept(firma, porodica, True).Tables(0)
                    Uvezi(t, CType(v("DS"), DataSet).Tables(0), {If(porodica = "BarKode", "ART_BARKOD", If(porodica = "Artikli", "ART_SIFRA", "AGP_NAZIV"))}, nacin <> 1, nacin <> 0)
                    Return gotovo("")
                Case "Cjenovnik_ImportExcel_Novi", "Cjenovnik_ImportExcel"
                    ' A price list sheet: its rows in the price list's columns (CjenovnikForm: SKC_SKLADISTE, SKC_SIFRA and the
                    ' warehouse kind's own price SKC_CIJENA, retail SKC_CIJENASA else SKC_CIJENABEZ; Nacin 0 adds, 1 updates) or in
                    ' the sheet's columns paired with them (CjenovnikMapiranjeForm: table Par, sBaza and sExcel; the warehouse sent,
                    ' first emptied when Isprazni), each by warehouse and code.
                    Dim ds = CType(v("DS"), DataSet)
                    Dim redovi = ds.Tables(0).Copy()
                    Dim vs = CInt(If(v("VS"), 0))
                    If op.Name = "Cjenovnik_ImportExcel" Then
                        redovi = New DataTable("Cijene")
                        redovi.Columns.Add("SKC_SKLADISTE", GetType(Integer))
                        Dim parovi = ds.Tables("Par").Rows.Cast(Of DataRow)().Where(Function(p) ds.Tables(0).Columns.Contains(s(p("sExcel")))).ToList()
                        For Each p In parovi.Where(Function(x) Not redovi.Columns.Contains(s(x("sBaza"))))
                            redovi.Columns.Add(s(p("sBaza")))
                        Next
                        For Each r As DataRow In ds.Tables(0).Rows
                            Dim n = redovi.Rows.Add()
                            n("SKC_SKLADISTE") = v("SkladID")
                            For Each p In parovi
                                n(s(p("sBaza"))) = r(s(p("sExcel")))
                            Next
                        Next
                        If CBool(v("Isprazni")) Then
                            For Each c In cjenovnik.Where(Function(x) s(x("SKC_SKLADISTE")) = s(v("SkladID")))
                                c.Table.Rows.Remove(c)
                            Next
                        End If
                    End If
                    If redovi.Columns.Contains("SKC_CIJENA") Then redovi.Columns("SKC_CIJENA").ColumnName = If(vs = 2, "SKC_CIJENASA", "SKC_CIJENABEZ")
                    Uvezi(Kept(firma, "SkladCijene_Stream", True).Tables(0), redovi, {"SKC_SKLADISTE", "SKC_SIFRA"}, op.Name = "Cjenovnik_ImportExcel" OrElse CInt(v("Nacin")) = 0, True)
                    Return gotovo("")
                Case "Kalkulacije_GridStavkeIzNarudzbi"
                    ' The warehouse's kept supplier orders (kind 11) dated by the day, with the supplier's name, to pick from.
                    Dim t As New DataTable("Narudzbe")
                    t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMZ_PARTNER") : t.Columns.Add("PARTNERNAZIV")
                    For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(x) s(x("RMZ_VD")) = "11" AndAlso s(x("RMZ_SKLADISTE")) = s(v("Skladiste")) AndAlso DanZaglavlja(x) <= CDate(v("Datum_NaDan")).Date).OrderBy(Function(x) CInt(x("RMZ_ID")))
                        t.Rows.Add(z("RMZ_ID"), z("RMZ_DOK"), z("RMZ_DATDOK"), z("RMZ_PARTNER"), Tekst(Red(firma, "Partneri", "P_SIFRA", z("RMZ_PARTNER")), "P_NAZIV"))
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"data", Zip.Spakuj(Paket(t))}, {"sMessage", ""}, {"isZip", True}})
                Case "Kalkulacija_ServisIzNarudzbe"
                    ' The chosen supplier orders' lines (their quantity ordered, RMS_IZLAZ, as NarudzbeDobavForm keeps it) become lines in
                    ' of the calculation: one a line (poStavkama) or one a code, at the order's NC and the warehouse's prices.
                    Dim ids = s(v("nizNarudzbi")).Split(","c).Select(Function(x) x.Trim()).ToList()
                    Dim linije = sta.Rows.Cast(Of DataRow)().Where(Function(x) ids.Contains(s(x("RMZ_ID")))).OrderBy(Function(x) CInt(x("RMS_ID"))).ToList()
                    For Each g In linije.GroupBy(Function(x) If(CBool(v("poStavkama")), s(x("RMS_ID")), s(x("RMS_SIFRA"))))
                        Dim prva = g.First()
                        Dim c = cjenovnik.FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(v("Skladiste")) AndAlso s(x("SKC_SIFRA")) = s(prva("RMS_SIFRA")))
                        Dim nc = If(IsDBNull(prva("RMS_NC")) OrElse CDec(prva("RMS_NC")) = 0D, If(c Is Nothing OrElse IsDBNull(c("SKC_NC")), 0D, CDec(c("SKC_NC"))), CDec(prva("RMS_NC")))
                        StavkaUlaza(firma, NovaStavka(robno, CInt(v("uZagID")), s(prva("RMS_SIFRA"))), g.Sum(Function(x) If(IsDBNull(x("RMS_IZLAZ")), 0D, CDec(x("RMS_IZLAZ")))), nc, c)
                    Next
                    Return gotovo("")
                Case "CD_Import", "Refresh_CjenovniciDobav_Stream", "Refresh_CjenovniciDobav_Jedan", "CjenDobavljaca_PopulateCBO", "CD_AzurirajSamoSifru_i_Status",
                     "CD_AzurirajJedanArtikal_Sifra_NC_status", "CD_AzuriranjeJednogArtikla"
                    ' The suppliers' price lists (CjenDobavBeldeliaForm), kept as tblCjenovniciDobavljaca (family CjenovniciDobav): an import's
                    ' rows in the list's columns (CD_*) for the supplier sent, each replacing the supplier's row of its catalogue number
                    ' (CD_KATBR) or added under the next CD_ID, dated today; the list (all, or one supplier's), the suppliers that have
                    ' one (code and name), and one row's own code, status (CD_FIKSNANC), agreed NC and prices as the screen sends them.
                    Dim t = CjenovniciDobavljaca(firma)
                    Dim cd = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(x("CD_ID")) = s(If(v("iID"), v("iId"))))
                    Select Case op.Name
                        Case "CD_Import"
                            Dim redovi = CType(v("DS"), DataSet).Tables(0).Copy()
                            If Not redovi.Columns.Contains("CD_DOBAVLJAC") Then redovi.Columns.Add("CD_DOBAVLJAC")
                            If Not redovi.Columns.Contains("CD_DATUM") Then redovi.Columns.Add("CD_DATUM", GetType(Date))
                            For Each r As DataRow In redovi.Rows
                                r("CD_DOBAVLJAC") = v("Dobavljac") : r("CD_DATUM") = Date.Today
                            Next
                            Uvezi(t, redovi, {"CD_DOBAVLJAC", "CD_KATBR"}, True, True)
                        Case "Refresh_CjenovniciDobav_Stream", "Refresh_CjenovniciDobav_Jedan"
                            ' With the supplier's name (Dobavljac), which the screens sort their views of it by.
                            Dim pogled As New DataSet("CjenovniciDobav")
                            pogled.Tables.Add(t.Clone())
                            pogled.Tables(0).Columns.Add("Dobavljac")
                            For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) op.Name = "Refresh_CjenovniciDobav_Stream" OrElse {"", "%"}.Contains(s(v("Dobav"))) OrElse s(x("CD_DOBAVLJAC")) = s(v("Dobav")))
                                pogled.Tables(0).ImportRow(r)
                                pogled.Tables(0).Rows(pogled.Tables(0).Rows.Count - 1)("Dobavljac") = Tekst(Red(firma, "Partneri", "P_SIFRA", r("CD_DOBAVLJAC")), "P_NAZIV")
                            Next
                            Return Procitano(op, ulaz, pogled)
                        Case "CjenDobavljaca_PopulateCBO"
                            Dim d As New DataTable("Dobavljaci")
                            d.Columns.Add("Sifra") : d.Columns.Add("Naziv")
                            For Each sifra In t.Rows.Cast(Of DataRow)().Select(Function(x) s(x("CD_DOBAVLJAC"))).Distinct().OrderBy(Function(x) x)
                                d.Rows.Add(sifra, Tekst(Red(firma, "Partneri", "P_SIFRA", sifra), "P_NAZIV"))
                            Next
                            Return New Dictionary(Of String, Object) From {{"", Paket(d)}}
                        Case Else
                            If cd IsNot Nothing Then
                                cd("CD_SIFRA") = v("Sifra") : cd("CD_FIKSNANC") = CShort(If(v("Status"), v("status")))
                                If op.Name.Contains("_NC_") Then cd("CD_NCNETO") = v("NCDogovorena")
                                If op.Name = "CD_AzuriranjeJednogArtikla" Then
                                    cd("CD_NAZIV") = v("Naziv") : cd("CD_NCNETO") = v("NCNeto") : cd("CD_POPUSTPOS") = v("PopustPos") : cd("CD_MARZAPOS") = v("Marza")
                                    cd("CD_CIJENABEZ") = v("VPC") : cd("CD_CIJENASA") = v("MPC")
                                End If
                            End If
                    End Select
                    Return gotovo("")
                Case "CD_AktivacijaArtikla_Cjenovnik"
                    ' The article's price in the warehouse made active (added when the price list has none), given back as the cache's row.
                    Dim ds = Kept(firma, "SkladCijene_Stream", True)
                    Dim c = cjenovnik.FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(v("Skladiste")) AndAlso s(x("SKC_SIFRA")) = s(v("Sifra")))
                    If c Is Nothing Then
                        c = ds.Tables(0).NewRow()
                        c("SKC_SKLADISTE") = v("Skladiste") : c("SKC_SIFRA") = v("Sifra")
                        ds.Tables(0).Rows.Add(c)
                    End If
                    c("SKC_AKTIVNO") = True
                    Dim t = ds.Tables(0).Clone()
                    t.ImportRow(c)
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"dtCjena", t}, {"sOdgovor", ""}})
                Case "Inventure_MobilniCitaci", "Prijenosnice_MobilniCitaci"
                    ' The mobile readers' lines (DTStavke: BARKOD, KOL): each barcode's article (kept barcodes, BarKode) counted that
                    ' quantity more in the inventory (its lines then joined and set against the book, KnjigaInventure), or moved by
                    ' the transfer (ZagID to its receiving side ZagID2); the barcodes no article has are listed in the answer.
                    Dim kodovi = Redovi(Kept(firma, "BarKode", False))
                    Dim nema As New List(Of String)
                    Dim kolicine As New List(Of Tuple(Of String, Decimal, Object))
                    For Each r As DataRow In CType(v("DTStavke"), DataTable).Rows
                        Dim bk = kodovi.FirstOrDefault(Function(x) s(x("ART_BARKOD")) = s(r("BARKOD")))
                        If bk Is Nothing Then nema.Add(s(r("BARKOD"))) Else kolicine.Add(Tuple.Create(s(bk("ART_SIFRA")), CDec(r("KOL")), CObj(Nothing)))
                    Next
                    If op.Name = "Prijenosnice_MobilniCitaci" Then
                        PrijenosStavke(firma, robno, CInt(v("ZagID")), s(v("Skladiste")), CInt(v("ZagID2")), s(v("SkladID2")), kolicine)
                    Else
                        For Each k In kolicine
                            Dim sifra = k.Item1
                            Dim c = cjenovnik.FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(v("Skladiste")) AndAlso s(x("SKC_SIFRA")) = sifra)
                            Dim n = NovaStavka(robno, CInt(v("ZagID")), sifra)
                            Dim a = ArtikalRobno(firma, sifra)
                            For Each par In {({"RMS_NC", "SKC_NC"}), ({"RMS_VPC", "SKC_CIJENABEZ"}), ({"RMS_MPC", "SKC_CIJENASA"})}
                                n(par(0)) = If(c Is Nothing OrElse IsDBNull(c(par(1))), 0D, CDec(c(par(1))))
                            Next
                            n("RMS_TARIFA") = Tekst(a.Item1, "ART_TARIFA") : n("RMS_POREZPOS") = a.Item3 : n("RMS_GARANCIJA") = k.Item2.ToString(Globalization.CultureInfo.InvariantCulture)
                        Next
                        KnjigaInventure(firma, robno, CInt(v("ZagID")), s(v("Skladiste")), CDate(v("Datum_NaDan")).Date, True)
                    End If
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", If(nema.Count = 0, "", "Ne postoje barkodovi:|" & String.Join("|", nema))}, {"odgovor", 0}})
                Case "Prijenosnice_OsvjeziNC", "Sigurica_NC", "UprosjecenjeNC_Uprosjeci"
                    ' The purchase prices made anew: a transfer's lines take the issuing warehouse's price list NC, their incoming lines
                    ' (RMS_OTACID) the same (Prijenosnice_OsvjeziNC); every price takes its article's average NC of all the kept
                    ' calculations' lines in (Sigurica_NC, UprosjecenjeNC's "all price lists"); the order's lines sent (RMS_ID) take
                    ' their new NC (NOVA_NC) and, when asked, VPC, and with AzururajNC their warehouse's price list the NC
                    ' (UprosjecenjeNC_Uprosjeci). Each changed line's margin and values follow its quantity.
                    Dim nove As New List(Of Tuple(Of DataRow, Decimal, Object))
                    Select Case op.Name
                        Case "Prijenosnice_OsvjeziNC"
                            For Each r In stavke(v("ZagID"))
                                Dim c = cjenovnik.FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(v("Sklad1")) AndAlso s(x("SKC_SIFRA")) = s(r("RMS_SIFRA")))
                                If c Is Nothing OrElse IsDBNull(c("SKC_NC")) Then Continue For
                                nove.Add(Tuple.Create(r, CDec(c("SKC_NC")), CObj(Nothing)))
                                Dim u = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(x("RMS_ID")) = s(r("RMS_OTACID")) AndAlso s(x("RMZ_ID")) = s(v("ZagID2")))
                                If u IsNot Nothing Then nove.Add(Tuple.Create(u, CDec(c("SKC_NC")), CObj(Nothing)))
                            Next
                        Case "Sigurica_NC"
                            Dim ulazi = RobneLinije(zag, sta).Where(Function(l) s(l.Item1("RMZ_VD")).StartsWith("6")).ToList()
                            For Each c In cjenovnik
                                Dim svoje = ulazi.Where(Function(l) s(l.Item2("RMS_SIFRA")) = s(c("SKC_SIFRA"))).ToList()
                                Dim kol = svoje.Sum(Function(l) If(IsDBNull(l.Item2("RMS_ULAZ")), 0D, CDec(l.Item2("RMS_ULAZ"))))
                                If kol <> 0D Then c("SKC_NC") = Math.Round(svoje.Sum(Function(l) If(IsDBNull(l.Item2("RMS_ULAZNV")), 0D, CDec(l.Item2("RMS_ULAZNV")))) / kol, 6)
                            Next
                        Case Else
                            For Each r As DataRow In CType(v("DS"), DataSet).Tables(0).Rows
                                Dim l = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(x("RMS_ID")) = s(r("RMS_ID")))
                                If l Is Nothing Then Continue For
                                nove.Add(Tuple.Create(l, CDec(r("NOVA_NC")), If(CBool(v("AzurirajVPC")), r("VPC"), Nothing)))
                                Dim z = zaglavlje(l("RMZ_ID"))
                                If CBool(v("AzururajNC")) AndAlso z IsNot Nothing Then
                                    For Each c In cjenovnik.Where(Function(x) s(x("SKC_SKLADISTE")) = s(z("RMZ_SKLADISTE")) AndAlso s(x("SKC_SIFRA")) = s(l("RMS_SIFRA")))
                                        c("SKC_NC") = r("NOVA_NC")
                                    Next
                                End If
                            Next
                    End Select
                    For Each n In nove
                        Dim r = n.Item1
                        r("RMS_NC") = n.Item2
                        If n.Item3 IsNot Nothing AndAlso Not IsDBNull(n.Item3) Then r("RMS_VPC") = n.Item3
                        r("RMS_MARZA") = If(IsDBNull(r("RMS_VPC")), 0D, CDec(r("RMS_VPC"))) - n.Item2
                        For Each strana In {"ULAZ", "IZLAZ"}
                            Dim kol = If(IsDBNull(r("RMS_" & strana)), 0D, CDec(r("RMS_" & strana)))
                            r("RMS_" & strana & "NV") = Math.Round(kol * n.Item2, 2) : r("RMS_" & strana & "MARZAV") = Math.Round(kol * CDec(r("RMS_MARZA")), 2)
                            If n.Item3 IsNot Nothing AndAlso Not IsDBNull(n.Item3) Then r("RMS_" & strana & "VPV") = Math.Round(kol * CDec(r("RMS_VPC")), 2)
                        Next
                    Next
                    Return If(op.Name = "UprosjecenjeNC_Uprosjeci", New Dictionary(Of String, Object) From {{"", ""}, {"sMessage", ""}}, gotovo(""))
                Case "Prijenosnice_PopulateInventureZaServis", "PomocniDokumenti_PopulateZaCjenovnikServis"
                    ' The warehouse's kept inventories (kinds 8x), or its auxiliary documents, to pick one from (ResponseForm).
                    Dim t As New DataTable("Dokumenti")
                    t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("P_NAZIV")
                    Dim partner = Function(sifra As Object) Tekst(Red(firma, "Partneri", "P_SIFRA", sifra), "P_NAZIV")
                    If op.Name = "Prijenosnice_PopulateInventureZaServis" Then
                        For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(x) s(x("RMZ_SKLADISTE")) = s(v("ID")) AndAlso s(x("RMZ_VD")).Length = 2 AndAlso s(x("RMZ_VD")).StartsWith("8")).OrderBy(Function(x) CInt(x("RMZ_ID")))
                            t.Rows.Add(z("RMZ_ID"), z("RMZ_DOK"), z("RMZ_DATDOK"), partner(z("RMZ_PARTNER")))
                        Next
                    Else
                        For Each z In Redovi(Kept(firma, "PomDok", False)).Where(Function(x) s(x("RMZ_SKLADISTE")) = s(v("ID")))
                            t.Rows.Add(z("PZ_ID"), z("PZ_DOK"), z("PZ_DATDOK"), If(s(z("PARTNERNAZIV")) <> "", s(z("PARTNERNAZIV")), partner(z("PZ_PARTNER"))))
                        Next
                    End If
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
                Case "Prijenosnice_PraznjenjePolaznogSkladista", "Prijenosnice_PravljenjeOdKalkulacije", "Prijenosnice_PravljenjeOdInventure"
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", Prijenos(firma, robno, op.Name.Substring(13), ulaz)}, {"odgovor", 0}})
                Case "Kalkulacije_ImportDS_Excel_Simple", "ImportKalkulacija_CloudFaktura"
                    ' The lines of a sheet (RMUpitnaImportExcel: column A the code, B the quantity, C the price, FC of a calculation and
                    ' NC of another document; the MPC the screen took from the sheet or the price list, POPUST, CARTARIFA) or of an
                    ' invoice the program exported for a customer (FaktureForm's cloud XML: its lines' sifra, izlaz, vpc less popustpos);
                    ' an article not kept is named in the answer, the others become lines in.
                    Dim jednostavan = op.Name.EndsWith("Simple")
                    Dim t = CType(v("DS"), DataSet).Tables.Cast(Of DataTable)().FirstOrDefault(Function(x) jednostavan OrElse x.Columns.Contains("sifra"))
                    Dim zagId = CInt(If(v("uZagID"), v("ZagID")))
                    If zaglavlje(zagId) Is Nothing Then Return gotovo("")
                    Dim nema As New List(Of String)
                    For Each r As DataRow In If(t Is Nothing, New DataRow() {}, t.Select())
                        Dim polje = Function(k As String) If(t.Columns.Contains(k), r(k), DBNull.Value)
                        Dim sifra = s(If(jednostavan, r(0), polje("sifra"))).Trim()
                        If sifra = "" Then Continue For
                        If Red(firma, "Artikli", "ART_SIFRA", sifra) Is Nothing Then nema.Add(sifra) : Continue For
                        Dim n = NovaStavka(robno, zagId, sifra)
                        Dim mpc = If(jednostavan AndAlso s(polje("MPC")) <> "", CObj(BrojTeksta(polje("MPC"))), Nothing)
                        StavkaKalkulacije(firma, n, zaglavlje(zagId), BrojTeksta(If(jednostavan, r(1), polje("izlaz"))), BrojTeksta(If(jednostavan, r(2), polje("vpc"))),
                                          BrojTeksta(polje(If(jednostavan, "POPUST", "popustpos"))), mpc, CInt(v("VS")))
                        n("RMS_GARANCIJA") = s(polje(If(jednostavan, "CARTARIFA", "")))
                    Next
                    Return gotovo(If(nema.Count = 0, "", "Sljedeći artikli ne postoje u šifrarniku:" & vbCrLf & String.Join(vbCrLf, nema)))
                Case "Kalkulacija_RasporedZavisnihTroskova"
                    RasporedZavisnih(firma, robno, CInt(v("ZagID")))
                    Return gotovo("")
                Case "Nivelacije_ImportExcel"
                    ' Each row's code (SIFRA) a levelling line to its new price (CIJENA), as NivelacijaForm counts a line.
                    Dim z = zaglavlje(v("ZagID"))
                    If z Is Nothing Then Return gotovo("")
                    Dim maloprodaja = s(z("RMZ_VD")) = "72"
                    Dim knjiga = KnjigaSkladista(zag, sta, s(v("Skladiste")), CDate(v("Datum")).Date, CInt(v("ZagID")), If(maloprodaja, "MPV", "VPV"))
                    For Each r As DataRow In CType(v("DS"), DataSet).Tables(0).Rows
                        Dim sifra = s(r("SIFRA")).Trim()
                        Dim b = If(knjiga.ContainsKey(sifra), knjiga(sifra), Tuple.Create(0D, 0D))
                        StavkaNivelacije(firma, NovaStavka(robno, CInt(v("ZagID")), sifra), s(v("Skladiste")), maloprodaja, BrojTeksta(r("CIJENA")), b.Item1, b.Item2)
                    Next
                    Return gotovo("")
                Case "KonsolidacijaPomocneEvidencije", "PopulateGridPomocneEvidencije"
                    Return PomocneEvidencije(op, firma, sta, ulaz)
                Case "ArtikalInfo_Datumi_ZaPripremniCjen"
                    Return ProdajaIStanje(op, firma, zag, sta, s(v("Sifra")), CDate(v("OdDat")).Date, CDate(v("DoDat")).Date)
                Case "PomDok_OsvjezavanjeArtikala"
                    ' The auxiliary documents' lines sent (PS_ID) take the article the screen found for their barcode.
                    Dim pom = Kept(firma, "PomDok", True).Tables("tblPomSta")
                    For Each r As DataRow In CType(v("xDT"), DataTable).Rows
                        Dim l = pom.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(x("PS_ID")) = s(r("PS_ID")))
                        If l Is Nothing Then Continue For
                        For Each k In {"PS_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "AGP_NAZIV"}.Where(Function(x) r.Table.Columns.Contains(x))
                            l(k) = r(k)
                        Next
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"sMessage", ""}, {"oldID", 0}, {"NewID", 0}})
                Case "PomDok_RasporedKolicinaSaLagera"
                    ' The articles the warehouse has in stock today (PomocniDokumentiRasporedPRI), to spread to the others: the stock as
                    ' RMS_ULAZ, with the article's name, unit, catalogue number, group and till PLU and the warehouse's prices.
                    Dim t As New DataTable("Lager")
                    For Each k In {"RMS_SIFRA", "ART_KATBR", "ART_NAZIV", "ART_JM", "AGP_NAZIV", "ART_POS_PLUKASE"}
                        t.Columns.Add(k)
                    Next
                    For Each k In {"RMS_ULAZ", "RMS_NC", "RMS_VPC", "RMS_MPC"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    For Each g In KnjigaSkladista(zag, sta, s(v("Skladiste")), Date.Today, 0, "NV").Where(Function(x) x.Value.Item1 > 0D).OrderBy(Function(x) x.Key)
                        Dim a = ArtikalRobno(firma, g.Key)
                        Dim c = cjenovnik.FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(v("Skladiste")) AndAlso s(x("SKC_SIFRA")) = g.Key)
                        t.Rows.Add(g.Key, Tekst(a.Item1, "ART_KATBR"), Tekst(a.Item1, "ART_NAZIV"), Tekst(a.Item1, "ART_JM"), a.Item2, Tekst(a.Item1, "ART_POS_PLUKASE"), g.Value.Item1,
                                   Cijena(c, "SKC_NC"), Cijena(c, "SKC_CIJENABEZ"), Cijena(c, "SKC_CIJENASA"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", Paket(t)}}
            End Select
        End SyncLock
        Return Nothing
    End Function

    ''' <summary>A table as the one table of a data set.</summary>
    Private Shared Function Paket(t As DataTable) As DataSet
        Dim ds As New DataSet(t.TableName)
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>A header's document day (the least date when it has none).</summary>
    Private Shared Function DanZaglavlja(z As DataRow) As Date
        Return If(IsDBNull(z("RMZ_DATDOK")), Date.MinValue, CDate(z("RMZ_DATDOK")).Date)
    End Function

    ''' <summary>A line's quantity in less out.</summary>
    Private Shared Function Kolicina(r As DataRow) As Decimal
        Return If(IsDBNull(r("RMS_ULAZ")), 0D, CDec(r("RMS_ULAZ"))) - If(IsDBNull(r("RMS_IZLAZ")), 0D, CDec(r("RMS_IZLAZ")))
    End Function

    ''' <summary>The kept lines that move stock, each with its header: all but orders (kinds 1x), pro-formas (3x) and periodic inventories (0).</summary>
    Private Shared Function RobneLinije(zag As DataTable, sta As DataTable) As List(Of Tuple(Of DataRow, DataRow))
        Dim zaglavlja = zag.Rows.Cast(Of DataRow)().Where(Function(z) Not IsDBNull(z("RMZ_VD")) AndAlso Not {0, 1, 3}.Contains(CInt(z("RMZ_VD")) \ 10) AndAlso CInt(z("RMZ_VD")) <> 0).ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
        Return sta.Rows.Cast(Of DataRow)().Where(Function(r) zaglavlja.ContainsKey(Convert.ToString(r("RMZ_ID")))).Select(Function(r) Tuple.Create(zaglavlja(Convert.ToString(r("RMZ_ID"))), r)).ToList()
    End Function

    ''' <summary>A new kept line of the header with the article's code, its amounts 0 and texts empty.</summary>
    Private Shared Function NovaStavka(robno As DataSet, zagId As Integer, sifra As String) As DataRow
        Dim sta = RobnaTabela(robno, "tblRMSta")
        Dim n = sta.NewRow()
        For Each c As DataColumn In sta.Columns
            If c.DataType Is GetType(Decimal) Then n(c) = 0D Else If c.DataType Is GetType(String) Then n(c) = ""
        Next
        n("RMS_ID") = NajveciId(robno) + 1 : n("RMZ_ID") = zagId : n("RMS_SIFRA") = sifra
        sta.Rows.Add(n)
        Return n
    End Function

    ''' <summary>The article's row, its group's name and its tariff's rate, from the kept code lists.</summary>
    Private Function ArtikalRobno(firma As String, sifra As Object) As Tuple(Of DataRow, String, Decimal)
        Dim a = Red(firma, "Artikli", "ART_SIFRA", sifra)
        Dim tarifa = If(a Is Nothing, Nothing, Red(firma, "Tarife", "TAR_BROJ", a("ART_TARIFA")))
        Dim posto = If(Tekst(tarifa, "TAR_POSTO") = "", 0D, Convert.ToDecimal(tarifa("TAR_POSTO"), Globalization.CultureInfo.InvariantCulture))
        Return Tuple.Create(a, If(a Is Nothing, "", Tekst(Red(firma, "GrupeArtikala", "AGP_ID", a("ART_GRUPA")), "AGP_NAZIV")), posto)
    End Function

    ''' <summary>
    ''' An inventory's print (Report_Inventura; RMInventuraLReport, RMInvListaReport): table RobnoTablica, one row a kept line of
    ''' the header (those whose RMS_ID the table sent names, when one is sent), with its header's and article's columns and the
    ''' group's name (AGP_NAZIV), in the sort sent, numbered (RBR). The book, counted and difference columns are the line's own
    ''' (RMS_SERBR, RMS_GARANCIJA, RMS_ULAZ ..., as InventuraForm keeps them).
    ''' </summary>
    Private Function IspisInventure(firma As String, robno As DataSet, zagId As Integer, sort As Object, odabrane As DataSet) As DataSet
        Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
        Dim artikli = Kept(firma, "Artikli", False)
        Dim art = If(artikli Is Nothing OrElse artikli.Tables.Count = 0, New DataTable(), artikli.Tables(0))
        Dim t As New DataTable("RobnoTablica")
        For Each izvor In {sta, zag, art}
            For Each c As DataColumn In izvor.Columns
                If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
            Next
        Next
        If Not t.Columns.Contains("AGP_NAZIV") Then t.Columns.Add("AGP_NAZIV")
        t.Columns.Add("RBR", GetType(Integer))
        Dim ids = If(odabrane Is Nothing OrElse odabrane.Tables.Count = 0, Nothing, odabrane.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(0))).ToList())
        Dim z = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("RMZ_ID")) = zagId)
        For Each s In sta.Select("RMZ_ID = " & zagId, "RMS_ID").Where(Function(x) ids Is Nothing OrElse ids.Contains(Convert.ToString(x("RMS_ID"))))
            Dim red = t.NewRow()
            Dim a = ArtikalRobno(firma, s("RMS_SIFRA"))
            For Each izvor In {a.Item1, z, s}.Where(Function(x) x IsNot Nothing)
                For Each c As DataColumn In izvor.Table.Columns
                    If Not IsDBNull(izvor(c)) AndAlso t.Columns.Contains(c.ColumnName) Then red(c.ColumnName) = izvor(c)
                Next
            Next
            red("AGP_NAZIV") = a.Item2
            t.Rows.Add(red)
        Next
        Poredaj(t, sort, Function(k) k, "RMS_ID")
        For i = 0 To t.Rows.Count - 1
            t.Rows(i)("RBR") = i + 1
        Next
        Dim ds As New DataSet("Izvjestaji1")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>
    ''' The policies' print (Politike_Print; RMPolitikeReport, table PolitikeDT): each line of the kept invoices (kinds 2x) dated
    ''' in the period whose discount description (RMS_POPUSTOPIS, the applied policies' names joined by "+") names the policy,
    ''' with its code, the article's name and unit, quantity out, discount value and its description and percentages.
    ''' </summary>
    Private Function IspisPolitike(firma As String, robno As DataSet, od As Date, doDan As Date, naziv As String) As DataSet
        Dim t As New DataTable("PolitikeDT")
        For Each k In {"SIFRA", "NAZIV", "JM", "POPUSTOPIS", "POPUSTRACUNICA"}
            t.Columns.Add(k)
        Next
        t.Columns.Add("KOL", GetType(Decimal)) : t.Columns.Add("POPUSTV", GetType(Decimal))
        Dim zaglavlja = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(z) Convert.ToString(z("RMZ_VD")).Length = 2 AndAlso Convert.ToString(z("RMZ_VD")).StartsWith("2") AndAlso
                                                                                      DanZaglavlja(z) >= od AndAlso DanZaglavlja(z) <= doDan).ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
        For Each s In RobnaTabela(robno, "tblRMSta").Select("", "RMS_ID").Where(Function(x) zaglavlja.ContainsKey(Convert.ToString(x("RMZ_ID"))) AndAlso
                                                                                   Convert.ToString(x("RMS_POPUSTOPIS")).Split("+"c).Contains(naziv.Replace("+", " ")))
            Dim a = Red(firma, "Artikli", "ART_SIFRA", s("RMS_SIFRA"))
            t.Rows.Add(s("RMS_SIFRA"), Tekst(a, "ART_NAZIV"), Tekst(a, "ART_JM"), s("RMS_POPUSTOPIS"), s("RMS_POPUSTRACUNICA"), If(IsDBNull(s("RMS_IZLAZ")), 0D, s("RMS_IZLAZ")), If(IsDBNull(s("RMS_POPUSTV")), 0D, s("RMS_POPUSTV")))
        Next
        Dim ds As New DataSet("RmIzvjestaji1")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>
    ''' A price list service (CjenovnikServisiForm, SkladCijene_Servis_*) on the chosen prices sent (their warehouse and code, the
    ''' target warehouse SKLADISTE_NA and the value VRIJEDNOST): KopirajCijene copies each price into the target warehouse,
    ''' Marza sets the VPC to the NC plus that margin in % and the MPC to the VPC with the tariff's tax, MinMarza keeps the value
    ''' as the minimal margin, AktivirajDeaktiviraj turns each price's active mark over. Gives how many prices it changed.
    ''' </summary>
    Private Function ServisCijena(firma As String, vrsta As String, odabrane As DataTable) As Integer
        Dim t = Kept(firma, "SkladCijene_Stream", True).Tables(0)
        Dim broj = 0
        Dim iznos = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Not IsDBNull(r(k)), CDec(r(k)), 0D)
        For Each r As DataRow In odabrane.Rows
            Dim sklad = If(vrsta = "KopirajCijene", r("SKLADISTE_NA"), r("SKC_SKLADISTE"))
            Dim c = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = Convert.ToString(sklad) AndAlso Convert.ToString(x("SKC_SIFRA")) = Convert.ToString(r("SKC_SIFRA")))
            If c Is Nothing AndAlso vrsta <> "KopirajCijene" Then Continue For
            Select Case vrsta
                Case "KopirajCijene"
                    If c Is Nothing Then c = t.Rows.Add()
                    For Each k In t.Columns.Cast(Of DataColumn)().Where(Function(x) r.Table.Columns.Contains(x.ColumnName))
                        c(k) = r(k.ColumnName)
                    Next
                    c("SKC_SKLADISTE") = sklad
                Case "Marza"
                    c("SKC_CIJENABEZ") = Math.Round(iznos(c, "SKC_NC") * (1D + CDec(r("VRIJEDNOST")) / 100D), 2)
                    c("SKC_CIJENASA") = Math.Round(CDec(c("SKC_CIJENABEZ")) * (1D + iznos(r, "TAR_POSTO") / 100D), 2)
                Case "MinMarza" : c("SKC_MINMARZA") = r("VRIJEDNOST")
                Case Else : c("SKC_AKTIVNO") = Not (Not IsDBNull(c("SKC_AKTIVNO")) AndAlso CBool(c("SKC_AKTIVNO")))
            End Select
            broj += 1
        Next
        Return broj
    End Function

    ''' <summary>
    ''' An inventory's book (InventuraForm's services): with spoji, its lines of one code joined into the first (the counts
    ''' summed, Inventure_SpajanjeSifriAzuriranjeStanja), else a line counted 0 added for each article with stock in the
    ''' warehouse on the day that it has none of (Inventure_DodavanjeKnjigovodstvenihSifri). Each such line then gets the book
    ''' stock of the kept documents up to the day (RMS_SERBR) and its value and price (RMS_POS_UDIOZAVODA, RMS_FC: at the retail
    ''' value in a retail inventory of a warehouse that keeps no wholesale prices, at the wholesale value where SKL_VPC is 1,
    ''' else at the purchase value, as InventuraForm reads them), a new line the price list's prices and the tariff, and its
    ''' count against the book (PreracunajInventuru).
    ''' </summary>
    Private Function KnjigaInventure(firma As String, robno As DataSet, zagId As Integer, sklad As String, naDan As Date, spoji As Boolean) As String
        Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
        Dim z = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("RMZ_ID")) = zagId)
        If z Is Nothing Then Return ""
        Dim skladVPC = Tekst(Red(firma, "Sklad", "SKL_ID", sklad), "SKL_VPC")
        Dim vrijednost = If(Convert.ToString(z("RMZ_VD")) = "82" AndAlso skladVPC <> "1", "MPV", If(skladVPC = "1", "VPV", "NV"))
        Dim iznos = Function(r As DataRow, k As String) If(r Is Nothing OrElse IsDBNull(r(k)), 0D, CDec(r(k)))
        Dim knjiga = KnjigaSkladista(zag, sta, sklad, naDan, zagId, vrijednost)
        Dim svoje = sta.Select("RMZ_ID = " & zagId, "RMS_ID").ToList()
        Dim linije As New List(Of DataRow)
        If spoji Then
            For Each g In svoje.GroupBy(Function(x) Convert.ToString(x("RMS_SIFRA")))
                g.First()("RMS_GARANCIJA") = g.Sum(Function(x) BrojTeksta(x("RMS_GARANCIJA"))).ToString(Globalization.CultureInfo.InvariantCulture)
                For Each r In g.Skip(1)
                    sta.Rows.Remove(r)
                Next
                linije.Add(g.First())
            Next
        Else
            For Each sifra In knjiga.Keys.Where(Function(k) knjiga(k).Item1 <> 0D AndAlso Not svoje.Any(Function(x) Convert.ToString(x("RMS_SIFRA")) = k)).OrderBy(Function(k) k)
                Dim kod = sifra
                Dim c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = sklad AndAlso Convert.ToString(x("SKC_SIFRA")) = kod)
                Dim a = ArtikalRobno(firma, kod)
                Dim n = NovaStavka(robno, zagId, kod)
                n("RMS_NC") = iznos(c, "SKC_NC") : n("RMS_VPC") = iznos(c, "SKC_CIJENABEZ") : n("RMS_MPC") = iznos(c, "SKC_CIJENASA")
                n("RMS_TARIFA") = Tekst(a.Item1, "ART_TARIFA") : n("RMS_POREZPOS") = a.Item3 : n("RMS_GARANCIJA") = "0"
                linije.Add(n)
            Next
        End If
        For Each n In linije
            Dim b = If(knjiga.ContainsKey(Convert.ToString(n("RMS_SIFRA"))), knjiga(Convert.ToString(n("RMS_SIFRA"))), Tuple.Create(0D, 0D))
            n("RMS_SERBR") = b.Item1.ToString(Globalization.CultureInfo.InvariantCulture) : n("RMS_POS_UDIOZAVODA") = Math.Round(b.Item2, 2) : n("RMS_FC") = If(b.Item1 = 0D, 0D, Math.Round(b.Item2 / b.Item1, 6))
            PreracunajInventuru(n, vrijednost)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The revaluation's articles (Revalorizacija_PopulateGrid; RevalorizacijaForm): each article of the warehouse's price list with
    ''' lines of posted documents of the warehouse dated in the period (the screen's note: only posted documents count), with
    ''' its name, unit, catalogue number, group's and producer's names, tariff, price list prices and margin in %, its book stock
    ''' and purchase value (Stanje, Saldo: in less out) and their average (knnc), the average entry NC of the warehouse's and of
    ''' all warehouses' calculations (ulnc, gulnc) and whether the warehouse has one of it (ISKALK); knc and nnc 0, as the
    ''' screen fills them.
    ''' </summary>
    Private Function Revalorizacija(firma As String, robno As DataSet, sklad As String, od As Date, doDan As Date) As DataSet
        Dim t As New DataTable("Revalorizacija")
        For Each k In {"SKC_SIFRA", "ART_NAZIV", "ART_JM", "ART_KATBR", "Grupa", "Proizvodjac", "TAR_BROJ"}
            t.Columns.Add(k)
        Next
        For Each k In {"TAR_POSTO", "SKC_NC", "MarzaPos", "SKC_CIJENABEZ", "SKC_CIJENASA", "knc", "knnc", "ulnc", "gulnc", "nnc", "Stanje", "Saldo"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        t.Columns.Add("ISKALK", GetType(Integer))
        Dim iznos = Function(r As DataRow, k As String) If(r Is Nothing OrElse IsDBNull(r(k)), 0D, CDec(r(k)))
        Dim prosjek = Function(l As List(Of Tuple(Of DataRow, DataRow))) If(l.Sum(Function(x) iznos(x.Item2, "RMS_ULAZ")) = 0D, 0D, Math.Round(l.Sum(Function(x) iznos(x.Item2, "RMS_ULAZNV")) / l.Sum(Function(x) iznos(x.Item2, "RMS_ULAZ")), 6))
        Dim linije = RobneLinije(RobnaTabela(robno, "tblRMZag"), RobnaTabela(robno, "tblRMSta")).Where(Function(l) Tekst(l.Item1, "RMZ_KNJIZENO") = "True" AndAlso DanZaglavlja(l.Item1) >= od AndAlso DanZaglavlja(l.Item1) <= doDan).ToList()
        Dim kalkulacije = linije.Where(Function(l) Convert.ToString(l.Item1("RMZ_VD")).StartsWith("6")).ToList()
        For Each c In Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = sklad)
            Dim sifra = Convert.ToString(c("SKC_SIFRA"))
            Dim svoje = linije.Where(Function(l) Convert.ToString(l.Item1("RMZ_SKLADISTE")) = sklad AndAlso Convert.ToString(l.Item2("RMS_SIFRA")) = sifra).ToList()
            If svoje.Count = 0 Then Continue For
            Dim a = ArtikalRobno(firma, sifra)
            Dim stanje = svoje.Sum(Function(l) Kolicina(l.Item2)), saldo = svoje.Sum(Function(l) iznos(l.Item2, "RMS_ULAZNV") - iznos(l.Item2, "RMS_IZLAZNV"))
            Dim nc = iznos(c, "SKC_NC"), vpc = iznos(c, "SKC_CIJENABEZ")
            Dim uSkladistu = kalkulacije.Where(Function(l) Convert.ToString(l.Item1("RMZ_SKLADISTE")) = sklad AndAlso Convert.ToString(l.Item2("RMS_SIFRA")) = sifra).ToList()
            t.Rows.Add(sifra, Tekst(a.Item1, "ART_NAZIV"), Tekst(a.Item1, "ART_JM"), Tekst(a.Item1, "ART_KATBR"), a.Item2, Tekst(Red(firma, "Partneri", "P_SIFRA", If(a.Item1 Is Nothing, Nothing, a.Item1("ART_PROIZVID"))), "P_NAZIV"),
                       Tekst(a.Item1, "ART_TARIFA"), a.Item3, nc, If(nc = 0D, 0D, Math.Round((vpc - nc) / nc * 100D, 2)), vpc, iznos(c, "SKC_CIJENASA"), 0D, If(stanje = 0D, 0D, Math.Round(saldo / stanje, 6)),
                       prosjek(uSkladistu), prosjek(kalkulacije.Where(Function(l) Convert.ToString(l.Item2("RMS_SIFRA")) = sifra).ToList()), 0D, stanje, Math.Round(saldo, 2), If(uSkladistu.Count > 0, 1, 0))
        Next
        Dim ds As New DataSet("Revalorizacija")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>
    ''' A transfer's lines made by a service of PrijenosniceForm (Prijenosnice_*, ZagID1 the issuing header, ZagID2 its receiving
    ''' side): the stock up to the day of the issuing warehouse (PraznjenjePolaznogSkladista), the calculation's lines picked
    ''' (PravljenjeOdKalkulacije, DTPolazno: SIFRA, KOLICINA, NC) or the shortages of the inventory NastaloOdZag (its lines'
    ''' negative differences, PravljenjeOdInventure). Each an issuing line out at the issuing warehouse's prices and its incoming
    ''' line in at the receiving warehouse's, each naming the other (RMS_OTACID), as a transfer's save keeps them (Roba.vb).
    ''' The price method sent (NacinCijena, the transfer's delivery kind) names no rule: the price lists' prices are taken.
    ''' </summary>
    Private Function Prijenos(firma As String, robno As DataSet, vrsta As String, ulaz As Dictionary(Of String, Object)) As String
        Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
        Dim sklad1 = Convert.ToString(ulaz("SkladID1")), sklad2 = Convert.ToString(ulaz("SkladID2"))
        Dim kolicine As New List(Of Tuple(Of String, Decimal, Object))
        Select Case vrsta
            Case "PraznjenjePolaznogSkladista"
                For Each g In RobneLinije(zag, sta).Where(Function(l) Convert.ToString(l.Item1("RMZ_SKLADISTE")) = sklad1 AndAlso DanZaglavlja(l.Item1) <= CDate(ulaz("Datum")).Date AndAlso Convert.ToString(l.Item1("RMZ_ID")) <> Convert.ToString(ulaz("ZagID1"))).
                              GroupBy(Function(l) Convert.ToString(l.Item2("RMS_SIFRA"))).OrderBy(Function(x) x.Key)
                    If g.Sum(Function(l) Kolicina(l.Item2)) > 0D Then kolicine.Add(Tuple.Create(g.Key, g.Sum(Function(l) Kolicina(l.Item2)), CObj(Nothing)))
                Next
            Case "PravljenjeOdKalkulacije"
                For Each r As DataRow In CType(ulaz("DTPolazno"), DataTable).Rows
                    kolicine.Add(Tuple.Create(Convert.ToString(r("SIFRA")), CDec(r("KOLICINA")), r("NC")))
                Next
            Case Else
                For Each r In sta.Select("RMZ_ID = " & CInt(ulaz("NastaloOdZag")) & " AND RMS_ULAZ < 0", "RMS_ID")
                    kolicine.Add(Tuple.Create(Convert.ToString(r("RMS_SIFRA")), -CDec(r("RMS_ULAZ")), CObj(Nothing)))
                Next
        End Select
        PrijenosStavke(firma, robno, CInt(ulaz("ZagID1")), sklad1, CInt(ulaz("ZagID2")), sklad2, kolicine)
        Return ""
    End Function

    ''' <summary>
    ''' Keeps the rows sent in a kept table by their key columns: a row matching a kept one updates its columns sent (azuriraj),
    ''' another is added (dodaj), under the next id when the table's first column is a number the row does not send; a value
    ''' that does not fit its column is passed over.
    ''' </summary>
    Private Shared Sub Uvezi(t As DataTable, redovi As DataTable, kljuc As String(), dodaj As Boolean, azuriraj As Boolean)
        For Each r As DataRow In redovi.Rows
            If kljuc.Any(Function(k) Not redovi.Columns.Contains(k) OrElse Convert.ToString(r(k)).Trim() = "") Then Continue For
            Dim kept = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) kljuc.All(Function(k) Convert.ToString(x(k)).Trim() = Convert.ToString(r(k)).Trim()))
            If If(kept Is Nothing, Not dodaj, Not azuriraj) Then Continue For
            Dim n = If(kept, t.NewRow())
            For Each c As DataColumn In redovi.Columns.Cast(Of DataColumn)().Where(Function(x) t.Columns.Contains(x.ColumnName))
                Try
                    n(c.ColumnName) = If(IsDBNull(r(c)) OrElse t.Columns(c.ColumnName).DataType Is GetType(String), r(c), Convert.ChangeType(Convert.ToString(r(c)).Trim(), t.Columns(c.ColumnName).DataType, Globalization.CultureInfo.InvariantCulture))
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException
                End Try
            Next
            If kept Is Nothing Then
                If IsNumeric(t.Columns(0).DataType) AndAlso Not redovi.Columns.Contains(t.Columns(0).ColumnName) Then n(0) = t.Rows.Cast(Of DataRow)().Select(Function(x) If(IsDBNull(x(0)), 0, CInt(x(0)))).DefaultIfEmpty(0).Max() + 1
                t.Rows.Add(n)
            End If
        Next
    End Sub

    ''' <summary>A line's quantity in at the purchase price, with the price list's selling prices (c; the MPC sent holds, the VPC taken
    ''' out of it, as a retail calculation counts) and the article's tariff, and its values in.</summary>
    Private Sub StavkaUlaza(firma As String, n As DataRow, kolicina As Decimal, nc As Decimal, c As DataRow, Optional mpc As Object = Nothing)
        Dim a = ArtikalRobno(firma, n("RMS_SIFRA"))
        n("RMS_ULAZ") = kolicina : n("RMS_FC") = nc : n("RMS_NC") = nc : n("RMS_VPC") = Cijena(c, "SKC_CIJENABEZ") : n("RMS_MPC") = Cijena(c, "SKC_CIJENASA")
        If mpc IsNot Nothing Then n("RMS_MPC") = CDec(mpc) : n("RMS_VPC") = Math.Round(CDec(mpc) / (1D + a.Item3 / 100D), 6)
        n("RMS_MARZA") = CDec(n("RMS_VPC")) - nc : n("RMS_POREZ") = CDec(n("RMS_MPC")) - CDec(n("RMS_VPC"))
        n("RMS_TARIFA") = Tekst(a.Item1, "ART_TARIFA") : n("RMS_POREZPOS") = a.Item3
        For Each par In {({"NV", "RMS_NC"}), ({"MARZAV", "RMS_MARZA"}), ({"VPV", "RMS_VPC"}), ({"POREZV", "RMS_POREZ"}), ({"MPV", "RMS_MPC"})}
            n("RMS_ULAZ" & par(0)) = Math.Round(kolicina * CDec(n(par(1))), 2)
        Next
    End Sub

    ''' <summary>A number the inventory's line keeps as text (RMS_SERBR, RMS_GARANCIJA ...), 0 when it holds none.</summary>
    Private Shared Function BrojTeksta(v As Object) As Decimal
        Dim s = Convert.ToString(v).Trim().Replace(" ", "")
        If s.Contains(",") AndAlso Not s.Contains(".") Then s = s.Replace(",", ".") Else s = s.Replace(",", "")
        Dim d As Decimal
        Return If(Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d), d, 0D)
    End Function

    ''' <summary>
    ''' An inventory line's count against its book, as InventuraForm's PreracunStavki counts it at the price of the book's value
    ''' (vrijednost MPV: RMS_MPC, VPV: RMS_VPC, NV: RMS_NC): the counted value (RMS_ROK), the difference in quantity (RMS_ULAZ)
    ''' and value (RMS_ULAZ + vrijednost), the levelling of the book stock to that price (RMS_ZAVISNI_NIV) and the surplus or
    ''' shortage value without it (RMS_DODATNIOPIS, RMS_POS_DOKTOR).
    ''' </summary>
    Private Shared Sub PreracunajInventuru(n As DataRow, vrijednost As String)
        Dim cijena = CDec(n(If(vrijednost = "MPV", "RMS_MPC", If(vrijednost = "VPV", "RMS_VPC", "RMS_NC"))))
        Dim knjig = BrojTeksta(n("RMS_SERBR")), stanje = BrojTeksta(n("RMS_GARANCIJA")), saldo = If(IsDBNull(n("RMS_POS_UDIOZAVODA")), 0D, CDec(n("RMS_POS_UDIOZAVODA")))
        Dim invSaldo = Math.Round(stanje * cijena, 2), nivelacija = Math.Round(knjig * cijena - saldo, 2)
        Dim razlika = invSaldo - saldo
        Dim tekst = Function(d As Decimal) d.ToString(Globalization.CultureInfo.InvariantCulture)
        n("RMS_ROK") = tekst(invSaldo) : n("RMS_ULAZ") = stanje - knjig : n("RMS_ULAZ" & vrijednost) = razlika : n("RMS_ZAVISNI_NIV") = nivelacija
        n("RMS_DODATNIOPIS") = tekst(If(stanje > knjig, razlika - nivelacija, 0D)) : n("RMS_POS_DOKTOR") = tekst(If(stanje < knjig, razlika - nivelacija, 0D))
    End Sub

    ''' <summary>The kept suppliers' price lists (family CjenovniciDobav) in the columns CjenDobavBeldeliaForm's grid names, made empty when none is kept.</summary>
    Private Function CjenovniciDobavljaca(firma As String) As DataTable
        Dim ds = Kept(firma, "CjenovniciDobav", True)
        If ds.Tables.Count > 0 Then Return ds.Tables(0)
        Dim t = ds.Tables.Add("tblCjenovniciDobavljaca")
        t.Columns.Add("CD_ID", GetType(Integer))
        For Each k In {"CD_DOBAVLJAC", "CD_SIFRA", "CD_KATBR", "CD_ORGBROJ", "CD_NAZIV", "CD_TARIFA", "CD_EAN13", "CD_MARKA", "CD_BREND", "CD_DOBAVGRUPA", "CD_OPISARTIKLA", "CD_DOSTUPNOST", "CD_GARANCIJA"}
            t.Columns.Add(k)
        Next
        For Each k In {"CD_FC", "CD_ZT", "CD_NC", "CD_MARZAPOS", "CD_CIJENABEZ", "CD_CIJENASA", "CD_MASABRUTO", "CD_MASANETO", "CD_ZAPREMINA", "CD_PAKOVANJE", "CD_NCNETO", "CD_POPUSTPOS", "CD_STARANC", "CD_PROMJENANC"}
            t.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
        Next
        t.Columns.Add("CD_FIKSNANC", GetType(Short)).DefaultValue = 0S
        t.Columns.Add("CD_DATUM", GetType(Date))
        Return t
    End Function

    ''' <summary>A transfer's lines of the codes and quantities (and NC, when one is given): each an issuing line out at the issuing
    ''' warehouse's prices and its incoming line in at the receiving warehouse's, each naming the other (RMS_OTACID).</summary>
    Private Sub PrijenosStavke(firma As String, robno As DataSet, zag1 As Integer, sklad1 As String, zag2 As Integer, sklad2 As String, kolicine As List(Of Tuple(Of String, Decimal, Object)))
        Dim iznos = Function(r As DataRow, k As String) If(r Is Nothing OrElse IsDBNull(r(k)), 0D, CDec(r(k)))
        Dim poljaCijena = {"RMS_NC", "RMS_MARZA", "RMS_VPC", "RMS_POREZ", "RMS_MPC"}, vrijednosti = {"NV", "MARZAV", "VPV", "POREZV", "MPV"}
        For Each k In kolicine
            Dim sifra = k.Item1
            Dim a = ArtikalRobno(firma, sifra)
            Dim strane As New List(Of DataRow)
            For Each strana In {Tuple.Create(zag1, sklad1, "IZLAZ"), Tuple.Create(zag2, sklad2, "ULAZ")}
                Dim skladiste = strana.Item2
                Dim c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = skladiste AndAlso Convert.ToString(x("SKC_SIFRA")) = sifra)
                Dim n = NovaStavka(robno, strana.Item1, sifra)
                n("RMS_NC") = If(k.Item3 Is Nothing OrElse IsDBNull(k.Item3), iznos(c, "SKC_NC"), CDec(k.Item3))
                n("RMS_VPC") = iznos(c, "SKC_CIJENABEZ") : n("RMS_MPC") = iznos(c, "SKC_CIJENASA")
                n("RMS_MARZA") = CDec(n("RMS_VPC")) - CDec(n("RMS_NC")) : n("RMS_POREZ") = CDec(n("RMS_MPC")) - CDec(n("RMS_VPC"))
                n("RMS_TARIFA") = Tekst(a.Item1, "ART_TARIFA") : n("RMS_POREZPOS") = a.Item3
                n("RMS_" & strana.Item3) = k.Item2
                For i = 0 To poljaCijena.Length - 1
                    n("RMS_" & strana.Item3 & vrijednosti(i)) = Math.Round(k.Item2 * CDec(n(poljaCijena(i))), 2)
                Next
                strane.Add(n)
            Next
            strane(0)("RMS_OTACID") = strane(1)("RMS_ID") : strane(1)("RMS_OTACID") = strane(0)("RMS_ID")
        Next
    End Sub

    ''' <summary>A kept price's (or any row's) amount, 0 when there is no row or no amount.</summary>
    Private Shared Function Cijena(r As DataRow, k As String) As Decimal
        Return If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, CDec(r(k)))
    End Function

    ''' <summary>The book of a warehouse on a day: per code, the stock (in less out) and its value (the lines' values in less out of the
    ''' kind sent: NV, VPV, MPV) of the kept documents that move stock, the header bez (the document being made) left out.</summary>
    Private Shared Function KnjigaSkladista(zag As DataTable, sta As DataTable, sklad As String, naDan As Date, bez As Integer, vrijednost As String) As Dictionary(Of String, Tuple(Of Decimal, Decimal))
        Return RobneLinije(zag, sta).Where(Function(l) Convert.ToString(l.Item1("RMZ_SKLADISTE")) = sklad AndAlso DanZaglavlja(l.Item1) <= naDan AndAlso CInt(l.Item1("RMZ_ID")) <> bez).
                   GroupBy(Function(l) Convert.ToString(l.Item2("RMS_SIFRA"))).
                   ToDictionary(Function(g) g.Key, Function(g) Tuple.Create(g.Sum(Function(l) Kolicina(l.Item2)), g.Sum(Function(l) Cijena(l.Item2, "RMS_ULAZ" & vrijednost) - Cijena(l.Item2, "RMS_IZLAZ" & vrijednost))))
    End Function

    ''' <summary>The rate of the header's currency (RMZ_VALUTA) on its supplier's document day, from the kept rates (KursnaLista), as
    ''' KalkulacijeForm takes it (classKursnaLista.GetKursNaDatumLINQ); 1 when none is kept.</summary>
    Private Function Kurs(firma As String, z As DataRow) As Decimal
        Dim dan = If(Tekst(z, "RMZ_DATDOKPRATECI") = "", DanZaglavlja(z), CDate(z("RMZ_DATDOKPRATECI")).Date)
        Dim k = Redovi(Kept(firma, "KursnaLista", False)).Where(Function(x) Tekst(x, "KL_VALUTA") = Tekst(z, "RMZ_VALUTA") AndAlso Tekst(x, "KL_DATUMOD") <> "" AndAlso CDate(x("KL_DATUMOD")).Date <= dan).
                                                          OrderByDescending(Function(x) CDate(x("KL_DATUMOD"))).FirstOrDefault()
        Return If(Cijena(k, "KL_KURS") = 0D, 1D, Cijena(k, "KL_KURS"))
    End Function

    ''' <summary>
    ''' A calculation's line in, as KalkulacijeForm counts it (classRMSta.PreracunKalkSta): the supplier's price FC less its discount
    ''' (POPUSTPOS %, POPUSTV) at the header's rate is the NC; the warehouse's price list gives the prices, in a retail warehouse
    ''' (vs 2) the MPC sent holds and the VPC is taken out of it.
    ''' </summary>
    Private Sub StavkaKalkulacije(firma As String, n As DataRow, z As DataRow, kolicina As Decimal, fc As Decimal, popust As Decimal, mpc As Object, vs As Integer)
        Dim c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = Tekst(z, "RMZ_SKLADISTE") AndAlso Convert.ToString(x("SKC_SIFRA")) = Convert.ToString(n("RMS_SIFRA")))
        StavkaUlaza(firma, n, kolicina, Math.Round(fc * (1D - popust / 100D) * Kurs(firma, z), 6), c, If(vs = 2, mpc, Nothing))
        n("RMS_FC") = fc : n("RMS_POPUSTPOS") = popust : n("RMS_POPUSTV") = Math.Round(fc * popust / 100D, 6)
    End Sub

    ''' <summary>
    ''' A calculation's dependent costs spread over its lines (Kalkulacija_RasporedZavisnihTroskova), as KalkulacijeForm's
    ''' PreracunZavisnihTroskova counts a line's share of each kept cost (ZavisniKalkulacije: by value, quantity, volume, mass, customs
    ''' tariff or excise, its base the costs it names and the net invoice value): the line's net FC at the header's rate plus the
    ''' costs is its NC (RMS_ZAVISNI_NIV the costs a unit); its prices hold, the margin follows.
    ''' </summary>
    Private Sub RasporedZavisnih(firma As String, robno As DataSet, zagId As Integer)
        Dim zag = RobnaTabela(robno, "tblRMZag").Select("RMZ_ID = " & zagId).FirstOrDefault()
        If zag Is Nothing Then Return
        Dim troskovi = ZavisniKalkulacije(firma, zagId, False)
        troskovi.DefaultView.Sort = "TRO_ID"
        troskovi = troskovi.DefaultView.ToTable()
        Dim tecaj = Kurs(firma, zag)
        Dim zbir = Function(r As DataRow, kolona As String) Convert.ToString(r("TRO_OSNOVICA")).Split(","c).Where(Function(x) Integer.TryParse(x.Trim(), Nothing)).
                                                        SelectMany(Function(x) troskovi.Select("TRO_ID = " & CInt(x.Trim()))).Sum(Function(x) If(kolona = "", Cijena(x, "ZavIznos"), Cijena(x, "KZ_IZNOS") - If(CInt(x("TRO_CARINA")) = 4, 0D, Cijena(x, "KZ_PDV"))))
        For Each n In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & zagId, "RMS_ID")
            Dim a = Red(firma, "Artikli", "ART_SIFRA", n("RMS_SIFRA"))
            Dim kol = Cijena(n, "RMS_ULAZ"), jedinica = If(Cijena(n, "RMS_ULAZ") = 0D, 1D, Cijena(n, "RMS_ULAZ"))
            Dim neto = Math.Round(Cijena(n, "RMS_FC") * (1D - Cijena(n, "RMS_POPUSTPOS") / 100D) * tecaj, 6)
            Dim ct = Red(firma, "CarinskeTarife", "CT_ID", n("RMS_GARANCIJA"))
            Dim ukupno = 0D
            For Each r As DataRow In troskovi.Rows
                Dim osnovica = If(CInt(r("TRO_CARINA")) = 4, Cijena(r, "KZ_OSNOVICA_CARINA"), zbir(r, "KZ") + Cijena(r, "NetoFakturnaKM") - Cijena(r, "RMZ_PDVDA"))
                Dim neto1 = neto + zbir(r, "")
                Dim iznos As Decimal
                Select Case CInt(r("TRO_CARINA"))
                    Case 0 : iznos = If(osnovica = 0D, 0D, (Cijena(r, "KZ_IZNOS") - Cijena(r, "KZ_PDV")) / osnovica) * neto1
                    Case 1 : iznos = If(osnovica = 0D, 0D, neto / osnovica) * neto1
                    Case 2, 3
                        Dim ukupnoArt = If(CInt(r("TRO_CARINA")) = 2, Cijena(r, "Zapremina"), Cijena(r, "Masa"))
                        Dim udio = If(ukupnoArt = 0D, 1D, BrojTeksta(Tekst(a, If(CInt(r("TRO_CARINA")) = 2, "ART_ZAPREMINA", "ART_MASABRUTO"))) * kol / ukupnoArt)
                        iznos = (Cijena(r, "KZ_IZNOS") - Cijena(r, "KZ_PDV") + zbir(r, "")) * udio / jedinica
                    Case 4
                        Dim faktor = If(Cijena(zag, "RMZ_FAKIZNOS") = 0D, 1D, osnovica / Cijena(zag, "RMZ_FAKIZNOS"))
                        iznos = If(ct Is Nothing, 0D, If({0, 2}.Contains(CInt(Cijena(ct, "CT_NACIN"))), Cijena(ct, "CT_STOPA") * neto1 / 100D * faktor, jedinica * Cijena(ct, "CT_STOPA")))
                    Case Else : iznos = BrojTeksta(Tekst(a, "ART_TROSARINA"))
                End Select
                r("ZavIznos") = Math.Round(iznos, 6)
                ukupno += Math.Round(iznos, 6)
            Next
            n("RMS_ZAVISNI_NIV") = ukupno : n("RMS_NC") = neto + ukupno : n("RMS_MARZA") = Cijena(n, "RMS_VPC") - CDec(n("RMS_NC"))
            n("RMS_ULAZNV") = Math.Round(kol * CDec(n("RMS_NC")), 2) : n("RMS_ULAZMARZAV") = Math.Round(kol * CDec(n("RMS_MARZA")), 2)
        Next
    End Sub

    ''' <summary>
    ''' A levelling's line to a new price, as NivelacijaForm counts it (PreracunStavki, SnimiStavku): the book stock and value of the
    ''' day (RMS_ZAVISNI_NIV, RMS_POS_UDIOZAVODA) and their price (RMS_FC, the old price RMS_POS_DOKTOR; the new one without stock),
    ''' the new MPC (retail, the VPC taken out of it) or VPC (the MPC with the tax), and the levelling, the new price times the
    ''' stock less the book value, with its tax (RMS_ULAZPOREZV) and margin (RMS_ULAZMARZAV, RMS_ULAZVPV) as RMS_ULAZMPV.
    ''' </summary>
    Private Sub StavkaNivelacije(firma As String, n As DataRow, sklad As String, maloprodaja As Boolean, nova As Decimal, stanje As Decimal, saldo As Decimal)
        Dim a = ArtikalRobno(firma, n("RMS_SIFRA"))
        Dim c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = sklad AndAlso Convert.ToString(x("SKC_SIFRA")) = Convert.ToString(n("RMS_SIFRA")))
        Dim p = a.Item3
        Dim porez = If(maloprodaja, nova * p / (p + 100D), nova * p / 100D)
        Dim knjigCijena = If(stanje = 0D, nova, Math.Round(saldo / stanje, 2))
        Dim nivelacija = If(stanje = 0D, -saldo, Math.Round(nova * stanje - saldo, 2))
        Dim porezNivelacije = Math.Round(If(maloprodaja, nivelacija * p / (p + 100D), nivelacija * p / 100D), 2)
        n("RMS_FC") = knjigCijena : n("RMS_ZAVISNI_NIV") = stanje : n("RMS_POS_UDIOZAVODA") = saldo : n("RMS_POS_DOKTOR") = knjigCijena.ToString(Globalization.CultureInfo.InvariantCulture)
        n("RMS_NC") = Cijena(c, "SKC_NC") : n("RMS_VPC") = If(maloprodaja, nova - porez, nova) : n("RMS_MPC") = If(maloprodaja, nova, Math.Round(nova + porez, 2))
        n("RMS_MARZA") = CDec(n("RMS_VPC")) - CDec(n("RMS_NC")) : n("RMS_TARIFA") = Tekst(a.Item1, "ART_TARIFA") : n("RMS_POREZPOS") = p : n("RMS_POREZ") = porez
        n("RMS_ULAZMPV") = nivelacija : n("RMS_ULAZPOREZV") = porezNivelacije
        n("RMS_ULAZMARZAV") = If(maloprodaja, nivelacija - porezNivelacije, nivelacija) : n("RMS_ULAZVPV") = n("RMS_ULAZMARZAV")
    End Sub

    ''' <summary>
    ''' The auxiliary records of the goods documents (family SerBr, kept by SerijskiBrojevi.vb; SB_TIP 0 serial numbers, 1 batches, 2
    ''' customs declarations, 3 expiry dates). KonsolidacijaPomocneEvidencije (ProvjeraPomEvidencijeForm): per code of the
    ''' document's lines, its quantity in and out and those of each kind's records of its lines (SB_, LOK_, UCD_, ROK_ULAZ/IZLAZ),
    ''' each kind _OK when its records cover the lines' quantities. PopulateGridPomocneEvidencije (PomocneEvidencijeForm): the
    ''' records of the kind with the number and of the article sent (either empty: any), with the article's name.
    ''' </summary>
    Private Function PomocneEvidencije(op As Operacija, firma As String, sta As DataTable, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim cuvano = Kept(firma, "SerBr", False)
        Dim zapisi = If(cuvano Is Nothing OrElse cuvano.Tables.Count = 0, New List(Of DataRow), cuvano.Tables(0).Rows.Cast(Of DataRow)().ToList())
        If op.Name = "PopulateGridPomocneEvidencije" Then
            Dim t = If(cuvano Is Nothing OrElse cuvano.Tables.Count = 0, New DataTable(), cuvano.Tables(0).Clone())
            t.TableName = "Evidencije"
            If Not t.Columns.Contains("ART_NAZIV") Then t.Columns.Add("ART_NAZIV")
            Dim uslov = Function(k As String, r As DataRow, kolona As String) Convert.ToString(ulaz(k)).Trim() = "" OrElse Tekst(r, kolona) = Convert.ToString(ulaz(k)).Trim()
            For Each r In zapisi.Where(Function(x) Tekst(x, "SB_TIP") = Convert.ToString(ulaz("TipEvidencije")) AndAlso uslov("SerBr", x, "SB_SERBR") AndAlso uslov("Sifra", x, "SB_SIFRA"))
                t.ImportRow(r)
                t.Rows(t.Rows.Count - 1)("ART_NAZIV") = Tekst(Red(firma, "Artikli", "ART_SIFRA", Tekst(r, "SB_SIFRA")), "ART_NAZIV")
            Next
            Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
        End If
        Dim linije = sta.Select("RMZ_ID = " & CInt(ulaz("ZagID")), "RMS_ID").ToList()
        Dim kon As New DataTable("Konsolidacija")
        For Each c In {"RMS_SIFRA", "ART_NAZIV", "ART_JM"}
            kon.Columns.Add(c)
        Next
        Dim vrste = {"SB", "LOK", "UCD", "ROK"}
        For Each c In {"RMS"}.Concat(vrste)
            kon.Columns.Add(c & "_ULAZ", GetType(Decimal)) : kon.Columns.Add(c & "_IZLAZ", GetType(Decimal))
        Next
        For Each c In vrste
            kon.Columns.Add(c & "_OK", GetType(Boolean))
        Next
        For Each g In linije.GroupBy(Function(x) Convert.ToString(x("RMS_SIFRA")))
            Dim a = Red(firma, "Artikli", "ART_SIFRA", g.Key)
            Dim novi = kon.Rows.Add(g.Key, Tekst(a, "ART_NAZIV"), Tekst(a, "ART_JM"), g.Sum(Function(x) Cijena(x, "RMS_ULAZ")), g.Sum(Function(x) Cijena(x, "RMS_IZLAZ")))
            Dim ids = g.Select(Function(x) Convert.ToString(x("RMS_ID"))).ToList()
            For i = 0 To vrste.Length - 1
                Dim tip = CStr(i)
                Dim svoji = zapisi.Where(Function(x) Tekst(x, "SB_TIP") = tip AndAlso Tekst(x, "SB_ZAGID") = Convert.ToString(ulaz("ZagID")) AndAlso ids.Contains(Tekst(x, "SB_STAID"))).ToList()
                novi(vrste(i) & "_ULAZ") = svoji.Sum(Function(x) BrojTeksta(Tekst(x, "SB_ULAZ")))
                novi(vrste(i) & "_IZLAZ") = svoji.Sum(Function(x) BrojTeksta(Tekst(x, "SB_IZLAZ")))
                novi(vrste(i) & "_OK") = CDec(novi(vrste(i) & "_ULAZ")) = CDec(novi("RMS_ULAZ")) AndAlso CDec(novi(vrste(i) & "_IZLAZ")) = CDec(novi("RMS_IZLAZ"))
            Next
        Next
        Return New Dictionary(Of String, Object) From {{"", Paket(kon)}}
    End Function

    ''' <summary>
    ''' An article's sales and stock per warehouse over the period (ArtikalInfo_Datumi_ZaPripremniCjen; CjenDobavBeldeliaForm's
    ''' article info): each warehouse with its lines, its name, the stock before the period (POC) and at its end (STANJE, also
    ''' RASPOLOZIVO: no reservations are kept), out (IZLAZ) and invoiced (PRODAJA) in it, in and out today and the price list's
    ''' MPC; the answer's message the lowest NC of its calculations' lines in the period and their day ("price#date").
    ''' </summary>
    Private Function ProdajaIStanje(op As Operacija, firma As String, zag As DataTable, sta As DataTable, sifra As String, od As Date, doDan As Date) As Dictionary(Of String, Object)
        Dim t As New DataTable("ArtikalInfo")
        For Each k In {"SKLADISTE", "SKLADISTENAZIV", "ART_SIFRA"}
            t.Columns.Add(k)
        Next
        For Each k In {"RASPOLOZIVO", "POC", "STANJE", "IZLAZ", "PRODAJA", "DNEVNIULAZ", "REZERVACIJA", "DNEVNIIZLAZ", "MPC"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        Dim linije = RobneLinije(zag, sta).Where(Function(l) Convert.ToString(l.Item2("RMS_SIFRA")) = sifra).ToList()
        For Each g In linije.GroupBy(Function(l) Convert.ToString(l.Item1("RMZ_SKLADISTE"))).OrderBy(Function(x) x.Key)
            Dim zbir = Function(uslov As Func(Of Tuple(Of DataRow, DataRow), Boolean), k As String) g.Where(uslov).Sum(Function(l) If(k = "", Kolicina(l.Item2), Cijena(l.Item2, k)))
            Dim stanje = zbir(Function(l) DanZaglavlja(l.Item1) <= doDan, "")
            Dim uPeriodu = Function(l As Tuple(Of DataRow, DataRow)) DanZaglavlja(l.Item1) >= od AndAlso DanZaglavlja(l.Item1) <= doDan
            Dim danas = Function(l As Tuple(Of DataRow, DataRow)) DanZaglavlja(l.Item1) = Date.Today
            Dim skladiste = g.Key
            Dim c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = skladiste AndAlso Convert.ToString(x("SKC_SIFRA")) = sifra)
            t.Rows.Add(g.Key, Tekst(Red(firma, "Sklad", "SKL_ID", g.Key), "SKL_NAZIV"), sifra, stanje, zbir(Function(l) DanZaglavlja(l.Item1) < od, ""), stanje, zbir(uPeriodu, "RMS_IZLAZ"),
                       zbir(Function(l) uPeriodu(l) AndAlso Convert.ToString(l.Item1("RMZ_VD")).StartsWith("2"), "RMS_IZLAZ"), zbir(danas, "RMS_ULAZ"), DBNull.Value, zbir(danas, "RMS_IZLAZ"), Cijena(c, "SKC_CIJENASA"))
        Next
        Dim najniza = linije.Where(Function(l) Convert.ToString(l.Item1("RMZ_VD")).StartsWith("6") AndAlso DanZaglavlja(l.Item1) >= od AndAlso DanZaglavlja(l.Item1) <= doDan AndAlso Cijena(l.Item2, "RMS_NC") > 0D).
                             OrderBy(Function(l) Cijena(l.Item2, "RMS_NC")).FirstOrDefault()
        Dim poruka = If(najniza Is Nothing, "", Cijena(najniza.Item2, "RMS_NC").ToString() & "#" & DanZaglavlja(najniza.Item1).ToShortDateString())
        Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", poruka}})
    End Function

End Class
