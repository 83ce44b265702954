' Stand-in cloud server: the invoices', orders' and deliveries' prints, checks and actions, worked out from the goods
' documents Roba.vb keeps (family Robno, tblRMZag / tblRMSta), the reversals Reversi.vb keeps (family Reversi), the
' incoming invoices Store.vb keeps (family UF) and the code lists (Artikli, Partneri, Gradovi, Kantoni, Drzave).
' The checks: a document's number already used in its warehouse, kind and year (CloudRM DaLiFakturaSaOvimBrojemVecPostoji:
' how many other headers carry it) and a supplier's invoice number already entered for the partner in that year
' (DaLiUlaznaFakturaVecPostoji: how many other incoming invoices carry it).
' The prints: the issue slip of an invoice (CloudRM PrintIzdatnica, RMIzdatnica's table IzdatnicaDT: the invoice's print
' rows as PrintFaktura gives them under the slip's names, with the partner's card, each article's stock in the warehouse
' as STANJE and the line's discount percent as POPUSTPOS); the invoice's cash receipt order (CloudRMServisi2
' PrintFaktura_NalogBlagajni, table Faktura: one row, the number, date, partner's card and the lines' gross total); a
' supplier return's invoice (CloudRM PrintFaktura_Kalk: as PrintFaktura, quantity and amounts from the calculation lines'
' RMS_ULAZ columns, as PrintNarudzba reads an order's); the reversal's print (CloudRMServisi7 PrintRevers, table DTRevers:
' each kept line of the reversal with its header's REZ_ columns and its article's catalogue number; JUZER empty).
' The instalment plan's print (CloudRM Fakture_OP_Report: the plan Podforme.vb keeps, RBR, DATUM, RATA, PLACENO, RAZLIKA,
' and the invoice's number, date, "code - name" of the partner, recipient and its lines' values) and its closing
' (Fakture_OP_Zatvori_PoRacunu / _Hronoloski: what the ledger's kept lines closed of the invoice, Zatvaranja.vb's reading
' per document or chronologically, paid off the instalments in their order into FAO_PLACENO).
' The lines' actions of the invoice screen: merging the lines of one code (CloudRMServisi3 Fakture_SpojiIsteSifre), of one
' code and price (Fakture_SpojiSrodneStavke, as classServisiRM names it), the lines sent into the focused one (Fakture_SpojiSelektirane,
' Fakture_SpojiUFokusiranuStavku): the first line keeps its prices, its quantities and values become the sums, the
' others go; each line's additional text from its article's description, ART_HTMLOPIS (CloudRM AzurirajDodatniTekst).
' The headers' actions: a new date for the headers sent (CloudRM5 PromjeniDatumFakrPred), a new partner (and recipient)
' for them (CloudRMServisi PromjenaPartneraNaDokumentu). The reversals' sub-kinds already used (CloudRMServisi7
' Reversi_MRU: the kept headers' distinct REZ_PodVD).
' Also the articles' stock per warehouse and the invoice's availability check, last sale and last purchase, the FEFO 3
' book (its lists, lots and date sync) and the FEFO 4 print check, the inventory differences, a substitute article's months,
' the recipients, the service wizard's and the delivery manager's lists, the combined supplier orders' and the price list's
' labels' prints, the supplier order's sheet, and the lines' discounts, prices, confirmed quantities and new lines (wizard,
' handheld readers, sheet imports, inventory differences); each described at its function below. A sales line's values are
' worked out as the invoice screen works them (classRMSta.PreracunFaktSta). Left unanswered: the FEFO allocations over lots
' (DodavanjeRokova_*, FEFOUnion*, FEFO3_Prijenosnice), what each does to a line named nowhere, and what no code names the
' figures or columns of (PrintZaostaci, Report_NarucenoIsporuceno, Narudzbe_KontrolniSaCentralnimSkladistem,
' FaktureSch_FixJob).
Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Fakture(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim v = Function(k As String) If(ulaz.ContainsKey(k), ulaz(k), Nothing)
        Dim s = Function(k As String) Convert.ToString(v(k))
        Select Case op.Name
            Case "DaLiFakturaSaOvimBrojemVecPostoji"
                Dim broj = FaktZaglavlja(firma).Where(Function(z) Tekst(z, "RMZ_SKLADISTE") = s("Skladiste") AndAlso Tekst(z, "RMZ_VD") = s("VD") AndAlso Tekst(z, "RMZ_DOK") = s("BrojDokumenta") AndAlso
                                                          Tekst(z, "RMZ_ID") <> s("idZagalavljaZbogModify") AndAlso Tekst(z, "RMZ_DATDOK") <> "" AndAlso CDate(z("RMZ_DATDOK")).Year = CInt(v("Godina"))).Count()
                Return New Dictionary(Of String, Object) From {{"", CShort(broj)}}
            Case "DaLiUlaznaFakturaVecPostoji"
                Dim broj = 0
                SyncLock _lock
                    Dim uf = Kept(firma, "UF", False)
                    If uf IsNot Nothing AndAlso uf.Tables.Contains("Zaglavlja") Then
                        broj = uf.Tables("Zaglavlja").Rows.Cast(Of DataRow)().Count(Function(z) Tekst(z, "RMZ_DOKPRATECI") = s("brojFakture") AndAlso Tekst(z, "RMZ_PARTNER") = s("PARTNER") AndAlso
                                                                                       Tekst(z, "RMZ_ID") <> s("idZagZbogModify") AndAlso Tekst(z, "RMZ_DATDOK") <> "" AndAlso CDate(z("RMZ_DATDOK")).Year = CInt(v("godinaDokumenta")))
                    End If
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", CShort(broj)}}
            Case "PrintIzdatnica"
                Return New Dictionary(Of String, Object) From {{"", FaktIzdatnica(firma, CInt(v("FazID")), v("xSortirano"))}}
            Case "PrintFaktura_NalogBlagajni"
                Return New Dictionary(Of String, Object) From {{"", FaktNalogBlagajni(firma, CInt(v("ZagID")))}, {"sMessage", ""}}
            Case "PrintFaktura_Kalk"
                Dim ispis = FaktIspis(firma, v("FazID"), Nothing)
                Dim t = ispis.Tables("Faktura")
                Dim stavke As DataRow()
                SyncLock _lock
                    stavke = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Select("RMZ_ID = " & CInt(v("FazID"))) ' in the order PrintFaktura numbers them (RBR)
                End SyncLock
                For Each red As DataRow In t.Rows
                    Dim st = stavke(CInt(red("RBR")) - 1)
                    For Each k In {({"KOL", "RMS_ULAZ"}), ({"OSNOVICA", "RMS_ULAZVPV"}), ({"IZNOSBEZ", "RMS_ULAZVPV"}), ({"IZNOSSA", "RMS_ULAZMPV"}), ({"POREZ_PRECIZNI", "RMS_ULAZPOREZV"})}
                        red(k(0)) = FaktBroj(st, k(1))
                    Next
                    If CDec(red("KOL")) <> 0 Then red("CIJENAPOPUSTBEZ") = CDec(red("IZNOSBEZ")) / CDec(red("KOL")) : red("CIJENAPOPUSTSA") = CDec(red("IZNOSSA")) / CDec(red("KOL"))
                    red("POPUST_IZNOS") = CDec(red("CIJENABEZ")) * CDec(red("KOL")) - CDec(red("IZNOSBEZ"))
                Next
                Poredaj(t, v("xSortirano"), Function(k) If(k = "SKC_OPIS", "LOKACIJA", IspisnaKolona(k)), "RBR")
                Return New Dictionary(Of String, Object) From {{"", ispis}}
            Case "PrintRevers"
                Return New Dictionary(Of String, Object) From {{"", FaktIspisReversa(firma, CInt(v("iID")))}}
            Case "Reversi_MRU"
                Dim t As New DataTable("MRU")
                t.Columns.Add("REZ_PodVD")
                SyncLock _lock
                    Dim ds = Kept(firma, "Reversi", False)
                    If ds IsNot Nothing AndAlso ds.Tables.Contains("tblRMRevZag") Then
                        For Each podVD In ds.Tables("tblRMRevZag").Rows.Cast(Of DataRow)().Select(Function(z) Tekst(z, "REZ_PodVD")).Where(Function(x) x <> "").Distinct().OrderBy(Function(x) x)
                            t.Rows.Add(podVD)
                        Next
                    End If
                End SyncLock
                Dim odgovor As New DataSet("MRU") : odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
            Case "Fakture_OP_Report"
                Return FaktOtplatniPlan(firma, CInt(v("RMZ_ID")))
            Case "Fakture_OP_Zatvori_PoRacunu", "Fakture_OP_Zatvori_Hronoloski"
                FaktZatvoriPlan(firma, CInt(v("RMZ_ID")), s("BrojFakture"), s("PartnerID"), op.Name.EndsWith("Hronoloski"))
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "Fakture_SpojiIsteSifre", "Fakture_SpojiSrodneStavke", "Fakture_SpojiSelektirane", "Fakture_SpojiUFokusiranuStavku"
                FaktSpojiStavke(firma, CInt(v("FazID")), op.Name, v("FocusedStaID"), s("NizStavki"))
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "AzurirajDodatniTekst"
                SyncLock _lock
                    For Each st In FaktStavke(firma, CInt(v("ZagID")))
                        Dim a = Red(firma, "Artikli", "ART_SIFRA", st("RMS_SIFRA"))
                        If a IsNot Nothing Then st("RMS_DODATNIOPIS") = Tekst(a, "ART_HTMLOPIS")
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "PromjeniDatumFakrPred", "PromjenaPartneraNaDokumentu"
                Dim ids = FaktIdovi(v(If(op.Name = "PromjeniDatumFakrPred", "NizZagID", "xNizID")))
                SyncLock _lock
                    For Each z In FaktZaglavlja(firma).Where(Function(x) ids.Contains(Tekst(x, "RMZ_ID")))
                        If op.Name = "PromjeniDatumFakrPred" Then
                            z("RMZ_DATDOK") = CDate(v("Datum")).Date
                        Else
                            z("RMZ_PARTNER") = s("NoviPartner") : z("PARTNERNAZIV") = NazivPartnera(firma, s("NoviPartner"))
                            If True.Equals(v("PromjeniPrimaoca")) Then z("RMZ_PRIMALAC") = s("NoviPartner") : z("PRIMALACNAZIV") = z("PARTNERNAZIV")
                        End If
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "StanjeArtiklaPoSkladistima"
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", FaktStanjaPoSkladistima(firma, s("Sifra"), CInt(v("SkladID")), CDate(v("Datum")), s("StavkaID"))}, {"sMessage", ""}})
            Case "StanjeSaldoArtiklaNaSkladistu"
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", FaktStanjaPoSkladistima(firma, s("Sifra"), CInt(v("Skladiste")), CDate(v("Datum")), "", CInt(v("VS")) = 2)}, {"sOdgovor", ""}})
            Case "Predracuni_KontrolaRaspolozivostiArtikala"
                ' The invoice screen's availability check: each article of the document's lines with its stock and what is
                ' available of it (RASPOLOZIVO, as StanjeArtiklaPoSkladistima) in the warehouse on the day sent.
                Dim t As New DataTable("Raspolozivost")
                t.Columns.Add("RMS_SIFRA") : t.Columns.Add("STANJE", GetType(Decimal)) : t.Columns.Add("RASPOLOZIVO", GetType(Decimal))
                For Each sifra In FaktStavke(firma, CInt(v("ID_ili_Skladiste"))).Select(Function(x) Tekst(x, "RMS_SIFRA")).Distinct().ToList()
                    Dim r = FaktStanjaPoSkladistima(firma, sifra, CInt(v("SkladID")), CDate(v("NaDan")), "").Rows.Cast(Of DataRow)().FirstOrDefault()
                    t.Rows.Add(sifra, FaktBroj(r, "STANJE"), FaktBroj(r, "RASPOLOZIVO"))
                Next
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"DT", t}, {"Odgovor", ""}})
            Case "Artikal_ZadnjaProdaja"
                Return New Dictionary(Of String, Object) From {{"", FaktZadnjaProdaja(firma, CInt(v("Skladiste")), s("Partner"), s("Sifra"), s("ovajRMSID"))}}
            Case "Artikal_ZadnjaNabavka"
                Dim minMarza = 0D, stanje = 0D
                Dim tekst = FaktZadnjaNabavka(firma, CInt(v("Skladiste")), s("Partner"), s("Sifra"), s("ovajRMSID"), minMarza, stanje)
                Return New Dictionary(Of String, Object) From {{"", tekst}, {"decMinMarza", minMarza}, {"decStanje", stanje}}
            Case "Fakture_GlobalniPopust", "Fakture_PovratRobe_OsvjeziPredhodneCijene"
                SyncLock _lock
                    Dim z = FaktZaglavlja(firma).FirstOrDefault(Function(x) Tekst(x, "RMZ_ID") = s(If(op.Name = "Fakture_GlobalniPopust", "ZagID", "RMZ_ID")))
                    For Each st In FaktStavke(firma, CInt(Val(Tekst(z, "RMZ_ID"))))
                        If op.Name = "Fakture_GlobalniPopust" Then
                            ' The percent on the base price (VrstaOsnovice 0) or on the price already discounted (1).
                            Dim p = CDec(v("POPUSTPOS"))
                            st("RMS_POPUSTPOS") = If(CInt(v("VrstaOsnovice")) = 1, 100D - (100D - FaktBroj(st, "RMS_POPUSTPOS")) * (100D - p) / 100D, FaktBroj(st, "RMS_POPUSTPOS") + p)
                            st("RMS_POPUSTOPIS") = s("NAZIVPOPUSTA")
                        Else
                            ' The prices and discount of the partner's latest earlier line of the article on an invoice of this kind.
                            Dim prije = FaktLinije(firma).Where(Function(l) Tekst(l.Item1, "RMZ_PARTNER") = s("RMZ_PARTNER") AndAlso Tekst(l.Item1, "RMZ_VD") = s("VD") AndAlso Tekst(l.Item1, "RMZ_ID") <> Tekst(z, "RMZ_ID") AndAlso
                                                                      Tekst(l.Item2, "RMS_SIFRA") = Tekst(st, "RMS_SIFRA")).OrderByDescending(Function(l) If(Tekst(l.Item1, "RMZ_DATDOK") = "", Date.MinValue, CDate(l.Item1("RMZ_DATDOK")))).ThenByDescending(Function(l) CInt(l.Item2("RMS_ID"))).FirstOrDefault()
                            If prije Is Nothing Then Continue For
                            For Each k In {"RMS_NC", "RMS_VPC", "RMS_MPC", "RMS_POPUSTPOS"}
                                st(k) = FaktBroj(prije.Item2, k)
                            Next
                        End If
                        FaktPreracunaj(firma, st)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "NarudzbeDob_PotvrdiSveKolicine", "NarudzbeDob_PonistiPotvrdjeneKolicine", "NarudzbeDob_PonistiNC", "NaruzbeDob_DonesiNC", "OsvjeziNCnaFakturi"
                SyncLock _lock
                    Dim z = FaktZaglavlja(firma).FirstOrDefault(Function(x) Tekst(x, "RMZ_ID") = s("ZagID"))
                    Dim sklad = If(s("SkladID") <> "" AndAlso s("SkladID") <> "0", s("SkladID"), Tekst(z, "RMZ_SKLADISTE"))
                    Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                    For Each st In FaktStavke(firma, CInt(v("ZagID")))
                        Dim nc = FaktBroj(cijene.FirstOrDefault(Function(x) Tekst(x, "SKC_SKLADISTE") = sklad AndAlso Tekst(x, "SKC_SIFRA") = Tekst(st, "RMS_SIFRA")), "SKC_NC")
                        Select Case op.Name
                            Case "NarudzbeDob_PotvrdiSveKolicine" : st("RMS_IZLAZ") = FaktBroj(st, "RMS_POS_UDIOZAVODA") ' NarudzbeDobavForm: ordered RMS_POS_UDIOZAVODA, confirmed RMS_IZLAZ
                            Case "NarudzbeDob_PonistiPotvrdjeneKolicine" : st("RMS_IZLAZ") = 0D
                            Case "NarudzbeDob_PonistiNC" : st("RMS_NC") = 0D
                            Case "NaruzbeDob_DonesiNC" : st("RMS_NC") = nc
                            Case Else
                                st("RMS_NC") = Math.Round(nc, Math.Max(0, CInt(v("locGZ"))))
                                FaktPreracunaj(firma, st)
                        End Select
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "FaktureStavke_InvRazlike_PopulateGrid"
                Return New Dictionary(Of String, Object) From {{"", FaktInvRazlike(firma, s("SkladID"), CDate(v("NaDan")))}}
            Case "FaktureStavke_InvRazlike_NapraviStavke"
                Dim poslano = CType(v("DSStavke"), DataSet)
                SyncLock _lock
                    For Each r In If(poslano Is Nothing OrElse poslano.Tables.Count = 0, New List(Of DataRow), Redovi(poslano))
                        Dim razlika = FaktBroj(r, "KSTANJE") - FaktBroj(r, "NSTANJE")
                        If razlika <> 0D Then FaktNovaStavka(firma, CInt(v("ZagID")), s("SkladID"), Tekst(r, "ART_SIFRA"), razlika)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "UlazneFakture_GetStavkePartnera", "UlazneFakture_Copy_Paste"
                Return FaktUlazne(op, firma, ulaz)
            Case "PopulateGridDnevnihFakturaZaServise", "PopulateGridPredracunaZaServise", "PopulateGridNarudzbuKupacaZaServise"
                ' The documents of the warehouse (Konto) in the year and month sent: the invoices or pro-formas of the kind sent,
                ' or the customer orders of its page (12 wholesale, 13 retail), with their partner's name and lines' values.
                Dim vd = CInt(v("VD"))
                If op.Name = "PopulateGridNarudzbuKupacaZaServise" Then vd = If(vd Mod 10 = 2, 13, 12)
                Dim t As New DataTable("Zaglavlja")
                For Each k In {"RMZ_DOK", "RMZ_PARTNER", "PARTNERNAZIV", "RMZ_OBRJED", "RMZ_POS_SIFRAOSIGURANJA", "UGOVOR"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMS_IZLAZVPV", GetType(Decimal)) : t.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
                Dim strana = If(vd \ 10 = 1, "RMS_ULAZ", "RMS_IZLAZ")
                For Each z In FaktZaglavlja(firma).Where(Function(x) Tekst(x, "RMZ_SKLADISTE") = s("Konto") AndAlso Tekst(x, "RMZ_VD") = CStr(vd) AndAlso Tekst(x, "RMZ_DATDOK") <> "" AndAlso
                                                              CDate(x("RMZ_DATDOK")).Year = CInt(v("Godina")) AndAlso CDate(x("RMZ_DATDOK")).Month = CInt(v("Mjesec"))).OrderBy(Function(x) CDate(x("RMZ_DATDOK"))).ThenBy(Function(x) CInt(x("RMZ_ID")))
                    Dim stavke = FaktStavke(firma, CInt(z("RMZ_ID")))
                    Dim ugovor = Red(firma, "TenderiZag", "UG_ID", Tekst(z, "RMZ_REAL_UGOVORID"))
                    t.Rows.Add(Tekst(z, "RMZ_DOK"), Tekst(z, "RMZ_PARTNER"), NazivPartnera(firma, Tekst(z, "RMZ_PARTNER")), Tekst(z, "RMZ_OBRJED"), Tekst(z, "RMZ_POS_SIFRAOSIGURANJA"), Tekst(ugovor, "UG_BROJUGOVORA"),
                               z("RMZ_ID"), z("RMZ_DATDOK"), stavke.Sum(Function(x) FaktBroj(x, strana & "VPV")), stavke.Sum(Function(x) FaktBroj(x, strana & "MPV")))
                Next
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", t}, {"sMessage", ""}})
            Case "PrintNarudzbaDOB_Zbrino"
                Return New Dictionary(Of String, Object) From {{"", FaktNarudzbeZbirno(op, firma, ulaz)}, {"sMessage", ""}}
            Case "PrintLabele_Cjenovnik"
                Return New Dictionary(Of String, Object) From {{"", FaktLabeleCjenovnika(op, firma, ulaz)}, {"sMessage", ""}}
            Case "FEFO3_KnjigaRokova_PopulateGrid", "FEFO3_KnjigaRokova_PopulateGrid_MaleSifre"
                Return New Dictionary(Of String, Object) From {{"", FaktKnjigaRokova(firma, If(op.Name.EndsWith("MaleSifre"), CInt(v("Godina")), 0))}, {"sMessage", ""}}
            Case "FEFO3_StanjeArtikla"
                ' The lots of a five-character article in the warehouse (FEFO3PregledArtikla, whose pick becomes the line's code):
                ' each 11-character code of it with stock there, its expiry (ROK) as the code carries it, earliest first.
                Dim t As New DataTable("Stanje")
                t.Columns.Add("ART_SIFRA") : t.Columns.Add("ART_NAZIV") : t.Columns.Add("ART_JM") : t.Columns.Add("ROK", GetType(Date)) : t.Columns.Add("STANJE", GetType(Decimal))
                For Each g In FaktKnjigaRokova(firma, 0).Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMS_SIFRA").StartsWith(s("malaSifra")) AndAlso Tekst(x, "RMZ_SKLADISTE") = s("SkladID")).
                                  GroupBy(Function(x) Tekst(x, "RMS_SIFRA")).Where(Function(x) x.Sum(Function(r) CDec(r("STANJE"))) > 0D).OrderBy(Function(x) FaktRokSifre(x.Key))
                    t.Rows.Add(g.Key, g.First()("ART_NAZIV"), g.First()("ART_JM"), FaktRokSifre(g.Key), g.Sum(Function(x) CDec(x("STANJE"))))
                Next
                Dim odgovor As New DataSet("DS") : odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
            Case "FEFO3_Sync_Rokova"
                ' The book's "Sync Datume": each kept line whose code carries an expiry (clsFEFO3) gets it as its RMS_ROK.
                SyncLock _lock
                    For Each st In RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) FaktRokSifre(Tekst(x, "RMS_SIFRA")).HasValue)
                        st("RMS_ROK") = FaktRokSifre(Tekst(st, "RMS_SIFRA")).Value.ToShortDateString()
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "FEFO4_ProvjeraUnesenePomocneEvidencije"
                ' The print's check under FEFO 4 (EvidencijaSerBrForm's own rule): each line of the header (and of a transfer's
                ' other side) whose article has shelf-life days (ART_DANITRAJANJA) needs expiry records (family SerBr, SB_TIP 3,
                ' SB_STAID the line) of its quantity; "OK", else the differences, "|"-separated as ParsirajCloudOdgovor splits them.
                Dim poruke As New List(Of String)
                SyncLock _lock
                    Dim sb = Kept(firma, "SerBr", False)
                    Dim rokovi = If(sb Is Nothing OrElse sb.Tables.Count = 0, New List(Of DataRow), sb.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "SB_TIP") = "3").ToList())
                    For Each st In {CInt(v("zagID")), CInt(v("otacZagID"))}.Where(Function(x) x > 0).Distinct().SelectMany(Function(x) FaktStavke(firma, x))
                        If FaktBroj(Red(firma, "Artikli", "ART_SIFRA", st("RMS_SIFRA")), "ART_DANITRAJANJA") <= 0D Then Continue For
                        Dim kol = FaktBroj(st, "RMS_ULAZ") + FaktBroj(st, "RMS_IZLAZ")
                        Dim kolRoka = rokovi.Where(Function(x) Tekst(x, "SB_STAID") = Tekst(st, "RMS_ID")).Sum(Function(x) FaktBroj(x, "SB_ULAZ") + FaktBroj(x, "SB_IZLAZ"))
                        If kol <> kolRoka Then poruke.Add("Artikal " & Tekst(st, "RMS_SIFRA") & " količina na stavci: " & FaktIznos(kol) & ", a ukupna količina po rokovima: " & FaktIznos(kolRoka))
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", If(poruke.Count = 0, "OK", "Postoje razlike u količinama na stavkama i rokovima!|" & String.Join("|", poruke))}}
            Case "Narudzba_Excel"
                ' The supplier order's lines as a sheet in the layout its own import reads (NarudzbeDobavForm: "A-Šifra, B-Količina,
                ' C-Cijena, D-Napomena", the columns CIJENA and NAPOMENA by name): code, ordered quantity, purchase price, note.
                Dim t As New DataTable("EXCEL")
                t.Columns.Add("SIFRA") : t.Columns.Add("KOLICINA", GetType(Decimal)) : t.Columns.Add("CIJENA", GetType(Decimal)) : t.Columns.Add("NAPOMENA")
                For Each st In FaktStavke(firma, CInt(v("ZagID")))
                    t.Rows.Add(Tekst(st, "RMS_SIFRA"), FaktBroj(st, "RMS_POS_UDIOZAVODA"), FaktBroj(st, "RMS_NC"), Tekst(st, "RMS_DODATNIOPIS"))
                Next
                Dim odgovor As New DataSet("Narudzba") : odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
            Case "PopulateGridManagerIsporukaByte"
                Dim ms As New IO.MemoryStream()
                FaktIsporuke(firma, ulaz).WriteXml(ms, XmlWriteMode.WriteSchema)
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"Bajtovi", ms.ToArray()}, {"IsZip", False}, {"Odgovor", ""}})
            Case "MenadzerIsporuka_OsvjeziIsporuke", "MenadzerIsporuka_OsvjeziIsporukeReversa"
                ' The delivery fields of the rows sent (the manager's grid) written back to their kept headers.
                Dim reversi = op.Name.EndsWith("Reversa")
                Dim dt = TryCast(v("xDT"), DataTable)
                Dim broj = 0
                SyncLock _lock
                    Dim rev = Kept(firma, "Reversi", True)
                    Dim zaglavlja = If(reversi, If(rev.Tables.Contains("tblRMRevZag"), rev.Tables("tblRMRevZag").Rows.Cast(Of DataRow)().ToList(), New List(Of DataRow)), FaktZaglavlja(firma))
                    Dim p = If(reversi, "REZ_", "RMZ_")
                    For Each r In If(dt Is Nothing, New List(Of DataRow), dt.Rows.Cast(Of DataRow)().ToList())
                        Dim z = zaglavlja.FirstOrDefault(Function(x) Tekst(x, p & "ID") = Tekst(r, p & "ID"))
                        If z Is Nothing Then Continue For
                        For Each k In {"ISPORUKA_NACIN", "ISPORUKA_STATUS", "ISPORUKA_BESPLATNA", "ISPORUKA_BROJ"}.Select(Function(x) p & x).Where(Function(x) dt.Columns.Contains(x) AndAlso z.Table.Columns.Contains(x))
                            z(k) = r(k)
                        Next
                        broj += 1
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", ""}, {"odgovor", broj}})
            Case "RM_Lista_Primalaca"
                ' The recipients the kept goods documents name (RMZ_PRIMALAC), as the units' list of ArtikliPoProizvodjacu shows them.
                Dim t As New DataTable("Primaoci")
                t.Columns.Add("OJ_ID") : t.Columns.Add("OJ_NAZIV") : t.Columns.Add("OJ_PLUKASE")
                For Each sifra In FaktZaglavlja(firma).Select(Function(z) Tekst(z, "RMZ_PRIMALAC")).Where(Function(x) x <> "").Distinct().OrderBy(Function(x) x)
                    t.Rows.Add(sifra, NazivPartnera(firma, sifra), Tekst(Red(firma, "Partneri", "P_SIFRA", sifra), "P_PLUKASE"))
                Next
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
            Case "NarudzbeDobavljaca_DetaljiZamjenskog"
                ' A substitute article's sales (Prodaja: IZLAZ of the invoices, kinds 2x) and purchases (Nabava: ULAZ of the
                ' calculations, 6x) per month (KLJUC year*100+month), and its last purchase's line (ZadnjaNabavka).
                Dim odgovor As New DataSet("Zamjenski")
                Dim linije = FaktLinije(firma).Where(Function(l) Tekst(l.Item2, "RMS_SIFRA") = s("Sifra") AndAlso Tekst(l.Item1, "RMZ_DATDOK") <> "").ToList()
                Dim kljuc = Function(l As Tuple(Of DataRow, DataRow)) CDate(l.Item1("RMZ_DATDOK")).Year * 100 + CDate(l.Item1("RMZ_DATDOK")).Month
                For Each par In {Tuple.Create("Prodaja", "IZLAZ", 2), Tuple.Create("Nabava", "ULAZ", 6)}
                    Dim t = odgovor.Tables.Add(par.Item1)
                    t.Columns.Add("KLJUC", GetType(Integer)) : t.Columns.Add(par.Item2, GetType(Decimal))
                    For Each g In linije.Where(Function(l) CInt(FaktBroj(l.Item1, "RMZ_VD")) \ 10 = par.Item3).GroupBy(kljuc)
                        t.Rows.Add(g.Key, g.Sum(Function(l) FaktBroj(l.Item2, "RMS_" & par.Item2)))
                    Next
                Next
                Dim zadnja = odgovor.Tables.Add("ZadnjaNabavka")
                zadnja.Columns.Add("RMZ_DATDOK", GetType(Date))
                For Each k In {"RMS_ULAZ", "RMS_FC", "RMS_NC"}
                    zadnja.Columns.Add(k, GetType(Decimal))
                Next
                Dim z = linije.Where(Function(l) CInt(FaktBroj(l.Item1, "RMZ_VD")) \ 10 = 6 AndAlso FaktBroj(l.Item2, "RMS_ULAZ") > 0D).OrderByDescending(Function(l) CDate(l.Item1("RMZ_DATDOK"))).ThenByDescending(Function(l) CInt(l.Item2("RMS_ID"))).FirstOrDefault()
                If z IsNot Nothing Then zadnja.Rows.Add(z.Item1("RMZ_DATDOK"), FaktBroj(z.Item2, "RMS_ULAZ"), FaktBroj(z.Item2, "RMS_FC"), FaktBroj(z.Item2, "RMS_NC"))
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
            Case "PopulateGridStaSerBr_Rokovi"
                ' The expiry evidence's lines: the header's lines with their article's name and unit, as the serial numbers' (SerijskiBrojevi.vb).
                Return SerijskiBrojevi(New Operacija With {.Name = "PopulateGridStaSerBr_Lokacija", .Contract = op.Contract, .ReturnType = op.ReturnType}, firma, ulaz)
            Case "NarudzbeKupaca_ImportDS_Excel_Simple"
                ' The lines sent as an invoice's are (Podforme.vb); a customer order keeps its quantity and amounts in the RMS_ULAZ columns.
                Dim prije As Integer
                SyncLock _lock
                    prije = NajveciId(Kept(firma, "Robno", True))
                    Podforme(New Operacija With {.Name = "Fakture_ImportDS_Excel_Simple", .Contract = op.Contract}, firma, ulaz)
                    For Each st In FaktStavke(firma, CInt(v("uZagID"))).Where(Function(x) CInt(x("RMS_ID")) > prije)
                        For Each k In {"", "VPV", "POREZV", "MPV"}
                            st("RMS_ULAZ" & k) = FaktBroj(st, "RMS_IZLAZ" & k) : st("RMS_IZLAZ" & k) = 0D
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "NarudzbeDobavljaca_ImportDS_Excel_Simple"
                ' The sheet's columns as NarudzbeDobavForm names them: A the code, B the quantity, C the price (CIJENA, the
                ' purchase price), D a note; each row a line of the supplier order (ordered quantity in RMS_POS_UDIOZAVODA, as its screen keeps it).
                Dim dt = CType(v("DS"), DataSet).Tables(0)
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim t = RobnaTabela(ds, "tblRMSta")
                    For Each r As DataRow In dt.Rows
                        Dim kol = CDec(Val(Convert.ToString(r(1)))), nc = If(dt.Columns.Contains("CIJENA"), FaktBroj(r, "CIJENA"), 0D)
                        Dim n = t.NewRow()
                        n("RMS_ID") = NajveciId(ds) + 1 : n("RMZ_ID") = CInt(v("uZagID")) : n("RMS_SIFRA") = Convert.ToString(r(0)).Trim()
                        n("RMS_POS_UDIOZAVODA") = kol : n("RMS_FC") = nc : n("RMS_NC") = nc
                        If dt.Columns.Contains("NAPOMENA") Then n("RMS_DODATNIOPIS") = Tekst(r, "NAPOMENA")
                        t.Rows.Add(n)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "PopulateGridCijelogRobnog"
                ' The kept goods headers of the year (AdminManagerForm2 reads their ids, days, partners, warehouses, kinds and orders).
                Dim t As DataTable
                SyncLock _lock
                    Dim zag = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
                    t = zag.Clone()
                    For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_DATDOK") <> "" AndAlso CDate(x("RMZ_DATDOK")).Year = CInt(v("zaGOdinu")))
                        t.ImportRow(z)
                    Next
                End SyncLock
                Dim odgovor As New DataSet("Grid") : odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
            Case "Fakture_NoveStavkeWizard"
                ' A line of quantity 0 (the screen takes the quantities) for each article of the warehouse's price list not yet
                ' on the invoice whose producer, importer, group, mark, brand or rank is among those checked (quoted lists),
                ' with samoNjegovi only the articles the buyer's invoices (kinds 2x) already hold.
                Dim lista = Function(k As String) s(k).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
                Dim uslovi = {Tuple.Create("ART_PROIZVID", lista("NizProizvodjaca")), Tuple.Create("ART_UVOZNIK", lista("NizUvoznika")), Tuple.Create("ART_GRUPA", lista("NizGrupa")),
                              Tuple.Create("ART_MARKA", lista("xNizMarke")), Tuple.Create("ART_BREND", lista("xNizBrend")), Tuple.Create("ART_RANG", lista("xNizRang"))}
                SyncLock _lock
                    Dim kupovao = FaktLinije(firma).Where(Function(l) Tekst(l.Item1, "RMZ_PARTNER") = s("Kupac") AndAlso CInt(FaktBroj(l.Item1, "RMZ_VD")) \ 10 = 2).Select(Function(l) Tekst(l.Item2, "RMS_SIFRA")).ToList()
                    Dim vec = FaktStavke(firma, CInt(v("uZag"))).Select(Function(x) Tekst(x, "RMS_SIFRA")).ToList()
                    For Each c In Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(x) Tekst(x, "SKC_SKLADISTE") = s("Skladiste")).ToList()
                        Dim a = Red(firma, "Artikli", "ART_SIFRA", c("SKC_SIFRA"))
                        If a Is Nothing OrElse vec.Contains(Tekst(a, "ART_SIFRA")) OrElse (True.Equals(v("samoNjegovi")) AndAlso Not kupovao.Contains(Tekst(a, "ART_SIFRA"))) OrElse
                           Not uslovi.Any(Function(u) u.Item2.Contains(Tekst(a, u.Item1))) Then Continue For
                        FaktNovaStavka(firma, CInt(v("uZag")), s("Skladiste"), Tekst(a, "ART_SIFRA"), 0D)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "Fakture_MobilniCitaci"
                ' A handheld reader's lines (DTStavke: BARKOD, KOL), as a calculation takes them (PodformeKalkulacija.vb): each barcode's
                ' article a line of the invoice going out at the warehouse's prices; the barcodes no article has are the answer.
                Dim nema As New List(Of String)
                SyncLock _lock
                    Dim kodovi = Redovi(Kept(firma, "BarKode", False))
                    For Each r As DataRow In CType(v("DTStavke"), DataTable).Rows
                        Dim bk = kodovi.FirstOrDefault(Function(x) Tekst(x, "ART_BARKOD") = Tekst(r, "BARKOD"))
                        If bk Is Nothing Then nema.Add(Tekst(r, "BARKOD")) : Continue For
                        FaktNovaStavka(firma, CInt(v("ZagID")), s("Skladiste"), Tekst(bk, "ART_SIFRA"), FaktBroj(r, "KOL"))
                        Dim nova = FaktStavke(firma, CInt(v("ZagID"))).Last()
                        If nova.Table.Columns.Contains("RMS_UNESENIBARKOD") Then nova("RMS_UNESENIBARKOD") = Tekst(r, "BARKOD")
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", If(nema.Count = 0, "", "Ne postoje barkodovi:|" & String.Join("|", nema))}, {"odgovor", 0}})
            Case "Fakture_RazduziHotel"
                ' What the caller names of the settlement: the buyer's account it sends (RMZ_KONTOPAR) and the invoice's
                ' discount, which it shows as 0 after (RMZ_FAKPOPUST).
                SyncLock _lock
                    For Each z In FaktZaglavlja(firma).Where(Function(x) Tekst(x, "RMZ_ID") = s("FazID"))
                        z("RMZ_KONTOPAR") = s("KontoPar") : z("RMZ_FAKPOPUST") = 0D
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
        End Select
        Return Nothing
    End Function

    ''' <summary>The kept goods headers (tblRMZag of Robno).</summary>
    Private Function FaktZaglavlja(firma As String) As List(Of DataRow)
        SyncLock _lock
            Return RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Rows.Cast(Of DataRow)().ToList()
        End SyncLock
    End Function

    ''' <summary>The kept lines of a goods header, in their order (RMS_ID).</summary>
    Private Function FaktStavke(firma As String, zagId As Integer) As DataRow()
        SyncLock _lock
            Return RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Select("RMZ_ID = " & zagId, "RMS_ID")
        End SyncLock
    End Function

    ''' <summary>The kept lines with their headers (the lines whose header is kept).</summary>
    Private Function FaktLinije(firma As String) As List(Of Tuple(Of DataRow, DataRow))
        SyncLock _lock
            Dim zaglavlja = FaktZaglavlja(firma).ToDictionary(Function(z) Tekst(z, "RMZ_ID"))
            Return RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) zaglavlja.ContainsKey(Tekst(x, "RMZ_ID"))).
                Select(Function(x) Tuple.Create(zaglavlja(Tekst(x, "RMZ_ID")), x)).ToList()
        End SyncLock
    End Function

    ''' <summary>
    ''' An article's stock per warehouse on the day (the kept warehouses, or the one sent; lines of headers dated by the day,
    ''' the line being edited left out): STANJE in less out of every document but the orders and pro-formas, ULAZI what
    ''' the supplier orders (kind 11) order, PREDRACUNI what the pro-formas (3x) still holding their goods (FaktRezervise) and IZLAZI what the customer orders (12, 13)
    ''' hold (a customer order keeps its quantity in RMS_ULAZ, a supplier order in RMS_POS_UDIOZAVODA), RASPOLOZIVO the stock less those two; SALDO the stock's value (at the
    ''' retail value for a retail warehouse, else the purchase value) and CIJENA that value per unit.
    ''' </summary>
    Private Function FaktStanjaPoSkladistima(firma As String, sifra As String, skladiste As Integer, naDan As Date, bezStavke As String, Optional maloprodaja As Boolean = False) As DataTable
        Dim t As New DataTable("Stanja")
        t.Columns.Add("RMZ_SKLADISTE", GetType(Integer)) : t.Columns.Add("SKL_NAZIV")
        For Each k In {"STANJE", "ULAZI", "PREDRACUNI", "IZLAZI", "RASPOLOZIVO", "SALDO", "CIJENA"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        Dim linije = FaktLinije(firma).Where(Function(x) Tekst(x.Item2, "RMS_SIFRA") = sifra AndAlso Tekst(x.Item2, "RMS_ID") <> bezStavke AndAlso
                                                 (Tekst(x.Item1, "RMZ_DATDOK") = "" OrElse CDate(x.Item1("RMZ_DATDOK")).Date <= naDan.Date)).ToList()
        SyncLock _lock
            For Each sk In Redovi(Kept(firma, "Sklad", False)).Where(Function(x) skladiste <= 0 OrElse Tekst(x, "SKL_ID") = CStr(skladiste))
                Dim svoje = linije.Where(Function(x) Tekst(x.Item1, "RMZ_SKLADISTE") = Tekst(sk, "SKL_ID")).ToList()
                Dim vrsta = Function(x As Tuple(Of DataRow, DataRow)) CInt(FaktBroj(x.Item1, "RMZ_VD"))
                Dim zbir = Function(uslov As Func(Of Integer, Boolean), k As String) svoje.Where(Function(x) uslov(vrsta(x))).Sum(Function(x) FaktBroj(x.Item2, k))
                Dim robne = Function(vd As Integer) Not {1, 3}.Contains(vd \ 10)
                Dim stanje = zbir(robne, "RMS_ULAZ") - zbir(robne, "RMS_IZLAZ")
                Dim saldo = zbir(robne, If(maloprodaja, "RMS_ULAZMPV", "RMS_ULAZNV")) - zbir(robne, If(maloprodaja, "RMS_IZLAZMPV", "RMS_IZLAZNV"))
                Dim predracuni = svoje.Where(Function(x) vrsta(x) \ 10 = 3 AndAlso FaktRezervise(x.Item1)).Sum(Function(x) FaktBroj(x.Item2, "RMS_IZLAZ")), izlazi = zbir(Function(vd) vd = 12 OrElse vd = 13, "RMS_ULAZ")
                t.Rows.Add(sk("SKL_ID"), sk("SKL_NAZIV"), stanje, zbir(Function(vd) vd = 11, "RMS_POS_UDIOZAVODA"), predracuni, izlazi, stanje - predracuni - izlazi, saldo, If(stanje = 0D, 0D, Math.Round(saldo / stanje, 4)))
            Next
        End SyncLock
        Return t
    End Function

    ''' <summary>
    ''' Whether a pro-forma holds its goods: while its due date (RMZ_DPO) has not passed, unless that date is the day before
    ''' its own (FaktureForm's KontrolaRaspolozivostiCallBack counts a pro-forma's reservation so).
    ''' </summary>
    Private Shared Function FaktRezervise(z As DataRow) As Boolean
        If Tekst(z, "RMZ_DPO") = "" Then Return True
        Dim dpo = CDate(z("RMZ_DPO")).Date
        Return dpo >= Date.Today AndAlso Not (Tekst(z, "RMZ_DATDOK") <> "" AndAlso dpo = CDate(z("RMZ_DATDOK")).Date.AddDays(-1))
    End Function

    ''' <summary>A number as the info texts write it (invariant, two decimals at least).</summary>
    Private Shared Function FaktIznos(d As Decimal) As String
        Return d.ToString("0.00##", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' An article's last sales as text, newest first, a line each in the columns FaktureSchedule's heading names: the
    ''' invoice (kinds 2x; of the warehouse, 0 every one, and of the partner when one is sent; not the line sent), its
    ''' day, quantity, VPC, discount %, VPC less the discount, MPC and MPC less the discount.
    ''' </summary>
    Private Function FaktZadnjaProdaja(firma As String, skladiste As Integer, partner As String, sifra As String, bezStavke As String) As String
        Dim sb As New Text.StringBuilder
        For Each x In FaktLinije(firma).Where(Function(l) CInt(FaktBroj(l.Item1, "RMZ_VD")) \ 10 = 2 AndAlso Tekst(l.Item2, "RMS_SIFRA") = sifra AndAlso Tekst(l.Item2, "RMS_ID") <> bezStavke AndAlso
                                                  (skladiste = 0 OrElse Tekst(l.Item1, "RMZ_SKLADISTE") = CStr(skladiste)) AndAlso (partner = "" OrElse Tekst(l.Item1, "RMZ_PARTNER") = partner)).
                                            OrderByDescending(Function(l) If(Tekst(l.Item1, "RMZ_DATDOK") = "", Date.MinValue, CDate(l.Item1("RMZ_DATDOK")))).ThenByDescending(Function(l) CInt(l.Item2("RMS_ID")))
            Dim popust = FaktBroj(x.Item2, "RMS_POPUSTPOS")
            Dim neto = Function(c As Decimal) c * (1D - popust / 100D)
            sb.Append(Tekst(x.Item1, "RMZ_DOK").PadRight(20)).Append(If(Tekst(x.Item1, "RMZ_DATDOK") = "", "", CDate(x.Item1("RMZ_DATDOK")).ToString("dd.MM.yyyy")).PadRight(11))
            sb.Append(FaktIznos(FaktBroj(x.Item2, "RMS_IZLAZ")).PadLeft(11)).Append(FaktIznos(FaktBroj(x.Item2, "RMS_VPC")).PadLeft(11)).Append(FaktIznos(popust).PadLeft(10))
            sb.Append(FaktIznos(neto(FaktBroj(x.Item2, "RMS_VPC"))).PadLeft(11)).Append(FaktIznos(FaktBroj(x.Item2, "RMS_MPC")).PadLeft(10)).Append(FaktIznos(neto(FaktBroj(x.Item2, "RMS_MPC"))).PadLeft(10)).Append(vbCrLf)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' An article's last purchase as text: the last kept calculation line (kinds 6x) bringing it in, in the warehouse sent (a
    ''' negative one: in the other warehouses) and from the partner when one is sent, with its supplier, document, day,
    ''' quantity and purchase price; then the price list's figures of the warehouse under the markers KalkulacijeForm reads
    ''' ("VPC Cjen.:", "MPC Cjen.:", "Marža % :" the VPC's margin over the price list's purchase price, "Min.Marža:",
    ''' "Stanje:"). The minimal margin and the stock in the warehouse also as the ByRef values.
    ''' </summary>
    Private Function FaktZadnjaNabavka(firma As String, skladiste As Integer, partner As String, sifra As String, bezStavke As String, ByRef minMarza As Decimal, ByRef stanje As Decimal) As String
        Dim sklad = CStr(Math.Abs(skladiste))
        Dim zadnja = FaktLinije(firma).Where(Function(l) CInt(FaktBroj(l.Item1, "RMZ_VD")) \ 10 = 6 AndAlso Tekst(l.Item2, "RMS_SIFRA") = sifra AndAlso FaktBroj(l.Item2, "RMS_ULAZ") > 0D AndAlso
                                                 Tekst(l.Item2, "RMS_ID") <> bezStavke AndAlso (Tekst(l.Item1, "RMZ_SKLADISTE") = sklad) = (skladiste > 0) AndAlso (partner = "" OrElse Tekst(l.Item1, "RMZ_PARTNER") = partner)).
                                           OrderByDescending(Function(l) If(Tekst(l.Item1, "RMZ_DATDOK") = "", Date.MinValue, CDate(l.Item1("RMZ_DATDOK")))).ThenByDescending(Function(l) CInt(l.Item2("RMS_ID"))).FirstOrDefault()
        Dim sb As New Text.StringBuilder
        If zadnja IsNot Nothing Then
            sb.Append(Tekst(zadnja.Item1, "RMZ_PARTNER")).Append(" ").Append(NazivPartnera(firma, Tekst(zadnja.Item1, "RMZ_PARTNER"))).Append(vbCrLf)
            sb.Append(Tekst(zadnja.Item1, "RMZ_DOK")).Append("  ").Append(If(Tekst(zadnja.Item1, "RMZ_DATDOK") = "", "", CDate(zadnja.Item1("RMZ_DATDOK")).ToString("dd.MM.yyyy"))).Append(vbCrLf)
            sb.Append("Kol.: ").Append(FaktIznos(FaktBroj(zadnja.Item2, "RMS_ULAZ"))).Append(" | NC: ").Append(FaktIznos(FaktBroj(zadnja.Item2, "RMS_NC"))).Append(vbCrLf)
        End If
        Dim c As DataRow
        SyncLock _lock
            c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Tekst(x, "SKC_SKLADISTE") = sklad AndAlso Tekst(x, "SKC_SIFRA") = sifra)
        End SyncLock
        Dim nc = FaktBroj(c, "SKC_NC"), vpc = FaktBroj(c, "SKC_CIJENABEZ")
        minMarza = FaktBroj(c, "SKC_MINMARZA")
        stanje = FaktStanje(firma, sklad, sifra)
        sb.Append("VPC Cjen.: ").Append(FaktIznos(vpc)).Append(" | MPC Cjen.: ").Append(FaktIznos(FaktBroj(c, "SKC_CIJENASA"))).Append(vbCrLf)
        sb.Append("Marža % : ").Append(FaktIznos(If(nc = 0D, 0D, Math.Round((vpc - nc) / nc * 100D, 2)))).Append(" | Min.Marža: ").Append(FaktIznos(minMarza)).Append(vbCrLf)
        sb.Append("Stanje:    ").Append(FaktIznos(stanje)).Append(vbCrLf)
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' A sales line's prices and values worked out again as the invoice screen works them (classRMSta.PreracunFaktSta): the
    ''' discount (RMS_POPUSTPOS) off the VPC, in a retail invoice (kind x2) off the MPC, which holds there; RMS_POPUSTV and
    ''' RMS_POREZ per unit, the line values the discounted unit prices times the quantity out.
    ''' </summary>
    Private Sub FaktPreracunaj(firma As String, st As DataRow)
        Dim malo = CInt(FaktBroj(FaktZaglavlja(firma).FirstOrDefault(Function(x) Tekst(x, "RMZ_ID") = Tekst(st, "RMZ_ID")), "RMZ_VD")) Mod 10 = 2
        Dim kol = FaktBroj(st, "RMS_IZLAZ"), nc = FaktBroj(st, "RMS_NC"), faktor = 1D + FaktBroj(st, "RMS_POREZPOS") / 100D
        If malo Then st("RMS_VPC") = FaktBroj(st, "RMS_MPC") / faktor Else st("RMS_MPC") = FaktBroj(st, "RMS_VPC") * faktor
        Dim popust = FaktBroj(st, If(malo, "RMS_MPC", "RMS_VPC")) * FaktBroj(st, "RMS_POPUSTPOS") / 100D
        Dim vpc = If(malo, (FaktBroj(st, "RMS_MPC") - popust) / faktor, FaktBroj(st, "RMS_VPC") - popust)
        st("RMS_MARZA") = FaktBroj(st, "RMS_VPC") - nc : st("RMS_POPUSTV") = popust : st("RMS_POREZ") = vpc * faktor - vpc
        st("RMS_IZLAZNV") = nc * kol : st("RMS_IZLAZMARZAV") = (vpc - nc) * kol : st("RMS_IZLAZVPV") = vpc * kol
        st("RMS_IZLAZPOREZV") = (vpc * faktor - vpc) * kol : st("RMS_IZLAZMPV") = vpc * faktor * kol
    End Sub

    ''' <summary>A new sales line of the header: the article's quantity out at the warehouse's prices (SKC_NC, SKC_CIJENABEZ, SKC_CIJENASA), its tariff and the tariff's percent, its values worked out.</summary>
    Private Sub FaktNovaStavka(firma As String, zagId As Integer, sklad As String, sifra As String, kolicina As Decimal)
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Dim t = RobnaTabela(ds, "tblRMSta")
            Dim c = Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Tekst(x, "SKC_SKLADISTE") = sklad AndAlso Tekst(x, "SKC_SIFRA") = sifra)
            Dim a = Red(firma, "Artikli", "ART_SIFRA", sifra)
            Dim n = t.NewRow()
            n("RMS_ID") = NajveciId(ds) + 1 : n("RMZ_ID") = zagId : n("RMS_SIFRA") = sifra : n("RMS_IZLAZ") = kolicina
            n("RMS_NC") = FaktBroj(c, "SKC_NC") : n("RMS_VPC") = FaktBroj(c, "SKC_CIJENABEZ") : n("RMS_MPC") = FaktBroj(c, "SKC_CIJENASA") : n("RMS_POPUSTPOS") = 0D
            n("RMS_TARIFA") = Tekst(a, "ART_TARIFA") : n("RMS_POREZPOS") = FaktBroj(Red(firma, "Tarife", "TAR_BROJ", Tekst(a, "ART_TARIFA")), "TAR_POSTO")
            For Each k In {"ART_NAZIV", "ART_JM", "ART_KATBR"}.Where(Function(x) t.Columns.Contains(x))
                n(k) = Tekst(a, k)
            Next
            FaktPreracunaj(firma, n)
            t.Rows.Add(n)
        End SyncLock
    End Sub

    ''' <summary>
    ''' The inventory differences' grid (FaktureInvRazlike): each article of the warehouse's price list or with kept lines
    ''' there, its name, unit and group's name, KSTANJE its stock on the day and NSTANJE the counted stock (0: the screen
    ''' takes the count typed or loaded from its file).
    ''' </summary>
    Private Function FaktInvRazlike(firma As String, sklad As String, naDan As Date) As DataSet
        Dim t As New DataTable("InvRazlike")
        For Each k In {"ART_SIFRA", "ART_NAZIV", "ART_JM", "AGP_NAZIV"}
            t.Columns.Add(k)
        Next
        t.Columns.Add("KSTANJE", GetType(Decimal)) : t.Columns.Add("NSTANJE", GetType(Decimal))
        Dim sifre As List(Of String)
        SyncLock _lock
            sifre = Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(x) Tekst(x, "SKC_SKLADISTE") = sklad).Select(Function(x) Tekst(x, "SKC_SIFRA")).
                Concat(FaktLinije(firma).Where(Function(l) Tekst(l.Item1, "RMZ_SKLADISTE") = sklad).Select(Function(l) Tekst(l.Item2, "RMS_SIFRA"))).Distinct().OrderBy(Function(x) x).ToList()
            For Each sifra In sifre
                Dim a = Red(firma, "Artikli", "ART_SIFRA", sifra)
                Dim stanje = FaktStanjaPoSkladistima(firma, sifra, CInt(Val(sklad)), naDan, "")
                t.Rows.Add(sifra, Tekst(a, "ART_NAZIV"), Tekst(a, "ART_JM"), Tekst(Red(firma, "GrupeArtikala", "AGP_ID", Tekst(a, "ART_GRUPA")), "AGP_NAZIV"),
                           If(stanje.Rows.Count = 0, 0D, CDec(stanje.Rows(0)("STANJE"))), 0D)
            Next
        End SyncLock
        Dim odgovor As New DataSet("InvRazlike")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' The incoming invoices' own jobs (UlazneFaktureForm, family UF): a partner's lines (UlazneFakture_GetStavkePartnera: the
    ''' cost lines of its latest kept invoice, RMS_SIFRA, ART_NAZIV, RMS_ULAZ) and an invoice's copy (UlazneFakture_Copy_Paste:
    ''' its header and lines kept again under the next ids).
    ''' </summary>
    Private Function FaktUlazne(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim t As New DataTable("Stavke")
        t.Columns.Add("RMS_SIFRA") : t.Columns.Add("ART_NAZIV") : t.Columns.Add("RMS_ULAZ", GetType(Decimal))
        SyncLock _lock
            Dim uf = Kept(firma, "UF", False)
            Dim zag = If(uf IsNot Nothing AndAlso uf.Tables.Contains("Zaglavlja"), uf.Tables("Zaglavlja"), Nothing)
            If op.Name = "UlazneFakture_Copy_Paste" Then
                Dim z = If(zag Is Nothing, Nothing, zag.Select("RMZ_ID = " & CInt(ulaz("ZagID"))).FirstOrDefault())
                If z Is Nothing Then Return New Dictionary(Of String, Object) From {{"", ""}}
                Dim novi = zag.Rows.Cast(Of DataRow)().Max(Function(x) CInt(x("RMZ_ID"))) + 1
                Dim n = zag.Rows.Add(z.ItemArray)
                n("RMZ_ID") = novi
                Dim sta = uf.Tables(1)
                For Each st In sta.Select("RMZ_ID = " & CInt(ulaz("ZagID")))
                    Dim ns = sta.Rows.Add(st.ItemArray)
                    ns("RMS_ID") = sta.Rows.Cast(Of DataRow)().Max(Function(x) CInt(x("RMS_ID"))) + 1 : ns("RMZ_ID") = novi
                Next
                Return New Dictionary(Of String, Object) From {{"", ""}}
            End If
            Dim zadnja = If(zag Is Nothing, Nothing, zag.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_PARTNER") = Convert.ToString(ulaz("Partner"))).
                                                   OrderByDescending(Function(x) If(Tekst(x, "RMZ_DATDOK") = "", Date.MinValue, CDate(x("RMZ_DATDOK")))).ThenByDescending(Function(x) CInt(x("RMZ_ID"))).FirstOrDefault())
            If zadnja IsNot Nothing Then
                For Each st In uf.Tables(1).Select("RMZ_ID = " & CInt(zadnja("RMZ_ID")), "RMS_ID")
                    t.Rows.Add(Tekst(st, "SIFRA"), Tekst(st, "NAZIV"), FaktBroj(st, "KOL"))
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("DS")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}}
    End Function

    ''' <summary>
    ''' The supplier orders' combined print (RMNarudzbeDOB's isZbirno 1): each order's print rows as PrintNarudzbaDOB gives them
    ''' (Store.vb) for the ids sent (Zags), one row an article with the quantities and values of its lines summed, the first
    ''' order's header and supplier's values; in the sort sent.
    ''' </summary>
    Private Function FaktNarudzbeZbirno(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim t As DataTable = Nothing
        For Each id In FaktIdovi(ulaz("Zags"))
            Dim jedna = CType(Obradi(New Operacija With {.Name = "PrintNarudzbaDOB", .Contract = op.Contract}, New Dictionary(Of String, Object) From {{"FirmaID", firma}, {"ZagID", CInt(id)}, {"xSortirano", Nothing}})(""), DataSet).Tables(0)
            If t Is Nothing Then t = jedna.Clone()
            For Each r As DataRow In jedna.Rows
                Dim isti = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Tekst(x, "RMS_SIFRA") = Tekst(r, "RMS_SIFRA"))
                If isti Is Nothing Then t.ImportRow(r) : Continue For
                For Each c In t.Columns.Cast(Of DataColumn)().Where(Function(x) x.DataType Is GetType(Decimal) AndAlso (x.ColumnName.StartsWith("RMS_ULAZ") OrElse x.ColumnName.StartsWith("RMS_IZLAZ") OrElse x.ColumnName = "RMS_POS_UDIOZAVODA"))
                    isti(c) = FaktBroj(isti, c.ColumnName) + FaktBroj(r, c.ColumnName)
                Next
            Next
        Next
        If t Is Nothing Then t = New DataTable("tblRMSta")
        For Each k In {"RMS_SIFRA", "RMS_ID"}.Where(Function(x) Not t.Columns.Contains(x))
            t.Columns.Add(k)
        Next
        Poredaj(t, ulaz("xSortirano"), Function(k) If(k = "ART_SIFRA", "RMS_SIFRA", k), "RMS_ID")
        Dim ds As New DataSet("RMIzvjestaji1")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>
    ''' A price list's labels (CloudRMServisi PrintLabele_Cjenovnik, the labels' reports of RMLabeleUpitnaForm): the rows of
    ''' the chosen articles' labels as PrintReports_Labele gives them (PodformeCjenovnikaDobavljaca.vb), with the article's own columns (ART_),
    ''' its group's name and category, its country of origin (DRZAVA_PORJEKLA), the price list's description (SKC_OPIS) and
    ''' the cards of its importer (UV_: ART_UVOZNIK) and producer (PR_: ART_PROIZVID): name, street, ZIP, city, phone, fax,
    ''' e-mail and web. No document: RMZ_DATDOK, RMS_SERBR, DATUM_TRAJANJA empty.
    ''' </summary>
    Private Function FaktLabeleCjenovnika(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim ds = CType(Podforme7(New Operacija With {.Name = "PrintReports_Labele", .Contract = op.Contract}, firma, ulaz)(""), DataSet)
        Dim t = ds.Tables(0)
        Dim kartica = {({"NAZIV", "P_NAZIV"}), ({"ADRESA", "P_ULICA"}), ({"ZIP", "P_ZIP"}), ({"GRAD", "G_GRADIME"}), ({"TEL", "P_TEL"}), ({"FAX", "P_FAX"}), ({"EMAIL", "P_EMAIL"}), ({"WEB", "P_WEB"})}
        For Each k In {"AGP_NAZIV", "AGP_KATEGORIJA", "DRZAVA_PORJEKLA", "SKC_OPIS", "RMZ_DATDOK", "RMS_SERBR", "DATUM_TRAJANJA"}.Concat(kartica.SelectMany(Function(x) {"UV_" & x(0), "PR_" & x(0)}))
            If Not t.Columns.Contains(k) Then t.Columns.Add(k).DefaultValue = ""
        Next
        SyncLock _lock
            For Each r As DataRow In t.Rows
                Dim a = Red(firma, "Artikli", "ART_SIFRA", r("RMS_SIFRA"))
                If a Is Nothing Then Continue For
                For Each c In a.Table.Columns.Cast(Of DataColumn)().Where(Function(x) Not t.Columns.Contains(x.ColumnName))
                    t.Columns.Add(c.ColumnName, c.DataType)
                Next
                For Each c In a.Table.Columns.Cast(Of DataColumn)().Where(Function(x) IsDBNull(r(x.ColumnName)) OrElse Tekst(r, x.ColumnName) = "")
                    r(c.ColumnName) = a(c)
                Next
                Dim g = Red(firma, "GrupeArtikala", "AGP_ID", Tekst(a, "ART_GRUPA"))
                r("AGP_NAZIV") = Tekst(g, "AGP_NAZIV") : r("AGP_KATEGORIJA") = Tekst(g, "AGP_KATEGORIJA") : r("DRZAVA_PORJEKLA") = Tekst(a, "ART_ZEMLJAPORIJEKLA")
                r("SKC_OPIS") = Tekst(Redovi(Kept(firma, "SkladCijene_Stream", False)).FirstOrDefault(Function(x) Tekst(x, "SKC_SKLADISTE") = Convert.ToString(ulaz("Sklad")) AndAlso Tekst(x, "SKC_SIFRA") = Tekst(a, "ART_SIFRA")), "SKC_OPIS")
                For Each par In {Tuple.Create("UV_", Tekst(a, "ART_UVOZNIK")), Tuple.Create("PR_", Tekst(a, "ART_PROIZVID"))}
                    Dim p = Red(firma, "Partneri", "P_SIFRA", par.Item2)
                    For Each k In kartica
                        r(par.Item1 & k(0)) = Tekst(p, k(1))
                    Next
                Next
            Next
        End SyncLock
        Return ds
    End Function

    ''' <summary>The expiry an 11-character code carries (clsFEFO3: the article's five characters, then yyMMdd); none for another code.</summary>
    Private Shared Function FaktRokSifre(sifra As String) As Date?
        Dim rok As Date
        If sifra.Length = 11 AndAlso Date.TryParseExact(sifra.Substring(5, 6), "yyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, rok) Then Return rok
        Return Nothing
    End Function

    ''' <summary>
    ''' The FEFO 3 expiry book (KnjigaRokovaFEFO3): with no year its "big codes", each kept stock line (not of an order or
    ''' pro-forma) whose code carries an expiry; of a year its "small codes", the lines of documents dated then whose code is an
    ''' article's own five characters with shelf-life days (ART_DANITRAJANJA), waiting for their lot. Each with its header's
    ''' kind, number, day, partner and warehouse (also as SkladID), its article's name and unit, its quantities in and out,
    ''' STANJE what it leaves (in less out), its kept expiry (RMS_ROK) and additional text (the lot).
    ''' </summary>
    Private Function FaktKnjigaRokova(firma As String, godina As Integer) As DataSet
        Dim t As New DataTable("KnjigaRokova")
        For Each k In {"RMZ_DOK", "RMZ_PARTNER", "RMS_SIFRA", "ART_NAZIV", "ART_JM", "RMS_DODATNIOPIS"}
            t.Columns.Add(k)
        Next
        For Each k In {"RMS_ID", "RMZ_VD", "RMZ_SKLADISTE", "SkladID"}
            t.Columns.Add(k, GetType(Integer))
        Next
        t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMS_ROK", GetType(Date))
        For Each k In {"RMS_ULAZ", "RMS_IZLAZ", "STANJE"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        SyncLock _lock
            Dim ima = Function(z As DataRow, st As DataRow) As Boolean
                          Dim sifra = Tekst(st, "RMS_SIFRA")
                          If godina = 0 Then Return FaktRokSifre(sifra).HasValue AndAlso Not {1, 3}.Contains(CInt(FaktBroj(z, "RMZ_VD")) \ 10)
                          Return sifra.Length = 5 AndAlso Tekst(z, "RMZ_DATDOK") <> "" AndAlso CDate(z("RMZ_DATDOK")).Year = godina AndAlso FaktBroj(Red(firma, "Artikli", "ART_SIFRA", sifra), "ART_DANITRAJANJA") > 0D
                      End Function
            For Each l In FaktLinije(firma).Where(Function(x) ima(x.Item1, x.Item2)).OrderBy(Function(x) CInt(x.Item2("RMS_ID")))
                Dim z = l.Item1, st = l.Item2
                Dim a = Red(firma, "Artikli", "ART_SIFRA", st("RMS_SIFRA"))
                t.Rows.Add(Tekst(z, "RMZ_DOK"), Tekst(z, "RMZ_PARTNER"), Tekst(st, "RMS_SIFRA"), Tekst(a, "ART_NAZIV"), Tekst(a, "ART_JM"), Tekst(st, "RMS_DODATNIOPIS"),
                           st("RMS_ID"), If(Tekst(z, "RMZ_VD") = "", CObj(DBNull.Value), z("RMZ_VD")), z("RMZ_SKLADISTE"), z("RMZ_SKLADISTE"), If(Tekst(z, "RMZ_DATDOK") = "", CObj(DBNull.Value), z("RMZ_DATDOK")),
                           If(IsDate(Tekst(st, "RMS_ROK")), CObj(CDate(st("RMS_ROK")).Date), DBNull.Value), FaktBroj(st, "RMS_ULAZ"), FaktBroj(st, "RMS_IZLAZ"), FaktBroj(st, "RMS_ULAZ") - FaktBroj(st, "RMS_IZLAZ"))
            Next
        End SyncLock
        Dim odgovor As New DataSet("KnjigaRokova")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' The delivery manager's list (MenadzerIsporukaForm, PopulateGridManagerIsporukaByte): the kept headers of the year and
    ''' month sent (Vrsta 0 the invoices, kinds 2x, or of the kind VD sent; 1 the reversals), of the warehouse (Konto, ""
    ''' every one) and, when an article is sent (Sifra), only those with a line of it; with the partner's name.
    ''' </summary>
    Private Function FaktIsporuke(firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim reversi = CInt(ulaz("Vrsta")) = 1
        Dim p = If(reversi, "REZ_", "RMZ_")
        Dim sifra = Convert.ToString(ulaz("Sifra")), konto = Convert.ToString(ulaz("Konto")), vd = CInt(If(ulaz("VD"), 0))
        Dim t As DataTable
        SyncLock _lock
            Dim ds = Kept(firma, If(reversi, "Reversi", "Robno"), True)
            Dim zag = If(reversi, If(ds.Tables.Contains("tblRMRevZag"), ds.Tables("tblRMRevZag"), New DataTable("tblRMRevZag")), RobnaTabela(ds, "tblRMZag"))
            Dim sta = If(reversi, If(ds.Tables.Contains("tblRMRevSta"), ds.Tables("tblRMRevSta"), New DataTable("tblRMRevSta")), RobnaTabela(ds, "tblRMSta"))
            t = zag.Clone()
            If Not t.Columns.Contains("PARTNERNAZIV") Then t.Columns.Add("PARTNERNAZIV")
            For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, p & "DATDOK") <> "" AndAlso CDate(x(p & "DATDOK")).Year = CInt(ulaz("Godina")) AndAlso CDate(x(p & "DATDOK")).Month = CInt(ulaz("Mjesec")) AndAlso
                                                                (konto = "" OrElse Tekst(x, p & "SKLADISTE") = konto) AndAlso (reversi OrElse If(vd > 0, Tekst(x, "RMZ_VD") = CStr(vd), CInt(FaktBroj(x, "RMZ_VD")) \ 10 = 2)))
                If sifra <> "" AndAlso Not sta.Rows.Cast(Of DataRow)().Any(Function(x) Tekst(x, p & "ID") = Tekst(z, p & "ID") AndAlso Tekst(x, If(reversi, "RES_SIFRA", "RMS_SIFRA")) = sifra) Then Continue For
                t.ImportRow(z)
                t.Rows(t.Rows.Count - 1)("PARTNERNAZIV") = NazivPartnera(firma, Tekst(z, p & "PARTNER"))
            Next
        End SyncLock
        Dim odgovor As New DataSet("Isporuke")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>A row's amount: 0 when the row, its column or its value is missing.</summary>
    Private Shared Function FaktBroj(r As DataRow, k As String) As Decimal
        If r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse Convert.ToString(r(k)) = "" Then Return 0D
        Return Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The ids of a comma-separated list.</summary>
    Private Shared Function FaktIdovi(v As Object) As List(Of String)
        Return Convert.ToString(v).Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
    End Function

    ''' <summary>
    ''' A partner's card as the prints name it: PARTNER_NAZIV, PARTNER_ULICA, PARTNER_ZIP, PARTNER_GRAD (the kept partner's
    ''' city name, G_GRADIME), PARTNER_TEL, PARTNER_JMB (its JIB) and PARTNER_DRZAVA (the country of its city's canton, DR_IME).
    ''' </summary>
    Private Function FaktKarticaPartnera(firma As String, sifra As Object) As Dictionary(Of String, String)
        SyncLock _lock
            Dim p = Red(firma, "Partneri", "P_SIFRA", sifra)
            Dim grad = Red(firma, "Gradovi", "GRAD_ID", Tekst(p, "P_GRADID"))
            Dim kanton = Red(firma, "Kantoni", "KANTON_ID", Tekst(grad, "KANTON_ID"))
            Dim drzava = Red(firma, "Drzave", "DRZAVA_ID", Tekst(kanton, "DRZAVA_ID"))
            Return New Dictionary(Of String, String) From {{"PARTNER_NAZIV", Tekst(p, "P_NAZIV")}, {"PARTNER_ULICA", Tekst(p, "P_ULICA")}, {"PARTNER_ZIP", Tekst(p, "P_ZIP")},
                {"PARTNER_GRAD", If(Tekst(p, "G_GRADIME") <> "", Tekst(p, "G_GRADIME"), Tekst(grad, "G_GRADIME"))}, {"PARTNER_TEL", Tekst(p, "P_TEL")}, {"PARTNER_JMB", Tekst(p, "P_JIB")},
                {"PARTNER_DRZAVA", Tekst(If(drzava, Red(firma, "Drzave", "DRZAVA_ID", Tekst(p, "DRZAVA_ID"))), "DR_IME")}}
        End SyncLock
    End Function

    ''' <summary>An article's stock in a warehouse: its kept lines in less out, of every document but the orders (kinds 1x) and pro-formas (3x).</summary>
    Private Function FaktStanje(firma As String, skladiste As String, sifra As String) As Decimal
        SyncLock _lock
            Dim zaglavlja = FaktZaglavlja(firma).Where(Function(z) Tekst(z, "RMZ_SKLADISTE") = skladiste AndAlso Not {1, 3}.Contains(CInt(FaktBroj(z, "RMZ_VD")) \ 10)).Select(Function(z) Tekst(z, "RMZ_ID")).ToList()
            Return RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMS_SIFRA") = sifra AndAlso zaglavlja.Contains(Tekst(x, "RMZ_ID"))).
                Sum(Function(x) FaktBroj(x, "RMS_ULAZ") - FaktBroj(x, "RMS_IZLAZ"))
        End SyncLock
    End Function

    ''' <summary>An invoice's print data as CloudRM PrintFaktura gives it (Dokumenti.vb), in the sort sent.</summary>
    Private Function FaktIspis(firma As String, fazId As Object, sort As Object) As DataSet
        Return CType(Obradi(New Operacija With {.Name = "PrintFaktura", .Contract = "ICloudRM"}, New Dictionary(Of String, Object) From {{"FirmaID", firma}, {"FazID", fazId}, {"xSortirano", sort}})(""), DataSet)
    End Function

    ''' <summary>
    ''' An invoice's issue slip (RMIzdatnica, table IzdatnicaDT): one row a line of the invoice's print (PrintFaktura) in the
    ''' sort sent, under the slip's names (SIFRA, NAZIV, JM, KATBR, KOL ...), with the partner's card, the header's way of
    ''' delivery (RMZ_ISPORUKA_NACIN, _BESPLATNA), the line's additional text and discount, the article's stock in the
    ''' warehouse (STANJE); the way of payment is the header's number (RMZ_POS_STOL) as the order's print gives it; DATUM
    ''' and ISPORUKA empty (the report fills ISPORUKA; what DATUM holds is named nowhere).
    ''' </summary>
    Private Function FaktIzdatnica(firma As String, fazId As Integer, sort As Object) As DataSet
        Dim faktura = FaktIspis(firma, fazId, sort).Tables("Faktura")
        Dim t As New DataTable("IzdatnicaDT")
        Dim parovi = {({"DOK", "DOK"}), ({"DATDOK", "DATDOK"}), ({"NAPOMENA", "NAPOMENA"}), ({"RBR", "RBR"}), ({"SIFRA", "ARTIKAL_SIFRA"}), ({"NAZIV", "ARTIKAL_NAZIV"}), ({"KATBR", "ARTIKAL_KAT"}),
                      ({"JM", "ARTIKAL_JM"}), ({"KOL", "KOL"}), ({"POPUSTPOS", "POPUSTPOS"}), ({"RMS_DODATNIOPIS", "DODATNIOPIS"}), ({"RMZ_ISPORUKA_NACIN", "RMZ_ISPORUKA_NACIN"}), ({"RMZ_ISPORUKA_BESPLATNA", "RMZ_ISPORUKA_BESPLATNA"})}
        For Each par In parovi
            t.Columns.Add(par(0), faktura.Columns(par(1)).DataType)
        Next
        For Each k In {"OBRJED", "NACINPLACANJA", "PARTNER_NAZIV", "PARTNER_ULICA", "PARTNER_ZIP", "PARTNER_TEL", "PARTNER_JMB", "PARTNER_DRZAVA", "ISPORUKA"}
            t.Columns.Add(k)
        Next
        t.Columns.Add("STANJE", GetType(Decimal)) : t.Columns.Add("DATUM", GetType(Date))
        Dim z = FaktZaglavlja(firma).FirstOrDefault(Function(x) Tekst(x, "RMZ_ID") = CStr(fazId))
        Dim kartica = FaktKarticaPartnera(firma, If(z Is Nothing, Nothing, z("RMZ_PARTNER")))
        For Each f As DataRow In faktura.Rows
            Dim red = t.NewRow()
            For Each par In parovi
                red(par(0)) = f(par(1))
            Next
            For Each k In kartica.Keys.Where(Function(x) t.Columns.Contains(x))
                red(k) = kartica(k)
            Next
            red("OBRJED") = Tekst(z, "RMZ_OBRJED") : red("NACINPLACANJA") = Tekst(z, "RMZ_POS_STOL") : red("ISPORUKA") = ""
            red("STANJE") = FaktStanje(firma, Tekst(z, "RMZ_SKLADISTE"), Tekst(f, "ARTIKAL_SIFRA"))
            t.Rows.Add(red)
        Next
        Dim odgovor As New DataSet("RMIzvjestaji1")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>An invoice's cash receipt order (RMFakturaNalogBlagajni, table Faktura): one row, its number, date, partner's card and the gross total of its lines.</summary>
    Private Function FaktNalogBlagajni(firma As String, zagId As Integer) As DataSet
        Dim t As New DataTable("Faktura")
        For Each k In {"DOK", "PARTNER_NAZIV", "PARTNER_ULICA", "PARTNER_GRAD", "PARTNER_DRZAVA"}
            t.Columns.Add(k)
        Next
        t.Columns.Add("DATDOK", GetType(Date)) : t.Columns.Add("IZNOSSA", GetType(Decimal))
        Dim z = FaktZaglavlja(firma).FirstOrDefault(Function(x) Tekst(x, "RMZ_ID") = CStr(zagId))
        If z IsNot Nothing Then
            Dim kartica = FaktKarticaPartnera(firma, z("RMZ_PARTNER"))
            t.Rows.Add(Tekst(z, "RMZ_DOK"), kartica("PARTNER_NAZIV"), kartica("PARTNER_ULICA"), kartica("PARTNER_GRAD"), kartica("PARTNER_DRZAVA"), z("RMZ_DATDOK"), FaktStavke(firma, zagId).Sum(Function(x) FaktBroj(x, "RMS_IZLAZMPV")))
        End If
        Dim odgovor As New DataSet("RMIzvjestaji1")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>A reversal's print (table DTRevers): each kept line of the header with its header's columns and its article's catalogue number (ART_KATBR, when the line keeps none); JUZER empty.</summary>
    Private Function FaktIspisReversa(firma As String, rezId As Integer) As DataSet
        Dim t As New DataTable("DTRevers")
        SyncLock _lock
            Dim ds = Kept(firma, "Reversi", False)
            Dim zag = If(ds IsNot Nothing AndAlso ds.Tables.Contains("tblRMRevZag"), ds.Tables("tblRMRevZag"), New DataTable())
            Dim sta = If(ds IsNot Nothing AndAlso ds.Tables.Contains("tblRMRevSta"), ds.Tables("tblRMRevSta"), New DataTable())
            For Each izvor In {sta, zag}
                For Each c As DataColumn In izvor.Columns
                    If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                Next
            Next
            For Each k In {"ART_KATBR", "JUZER"}.Where(Function(x) Not t.Columns.Contains(x))
                t.Columns.Add(k)
            Next
            Dim z = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Tekst(x, "REZ_ID") = CStr(rezId))
            If z IsNot Nothing Then
                For Each st In sta.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "REZ_ID") = CStr(rezId)).OrderBy(Function(x) CInt(x("RES_ID")))
                    Dim n = t.NewRow()
                    For Each izvor In {z, st}
                        For Each c As DataColumn In izvor.Table.Columns
                            n(c.ColumnName) = izvor(c)
                        Next
                    Next
                    ' The print names the kind of reversal by its number: a header kept without one is the general (0).
                    If IsDBNull(n("REZ_VD")) Then n("REZ_VD") = 0
                    If Tekst(st, "ART_KATBR") = "" Then n("ART_KATBR") = Tekst(Red(firma, "Artikli", "ART_SIFRA", st("RES_SIFRA")), "ART_KATBR")
                    n("JUZER") = ""
                    t.Rows.Add(n)
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("DS_UCD1")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' Merges an invoice's lines: Fakture_SpojiIsteSifre those of one code, Fakture_SpojiSrodneStavke those of one code and price
    ''' (RMS_VPC, RMS_MPC), the other two the lines of the list into the focused line. The first
    ''' line of a group keeps its prices; its quantities and values (RMS_ULAZ..., RMS_IZLAZ...) become the group's sums; the others go.
    ''' </summary>
    Private Sub FaktSpojiStavke(firma As String, fazId As Integer, nacin As String, fokusirana As Object, niz As String)
        SyncLock _lock
            Dim stavke = FaktStavke(firma, fazId)
            Dim grupe As IEnumerable(Of IEnumerable(Of DataRow))
            Select Case nacin
                Case "Fakture_SpojiIsteSifre" : grupe = stavke.GroupBy(Function(x) Tekst(x, "RMS_SIFRA")).Select(Function(g) g.AsEnumerable())
                Case "Fakture_SpojiSrodneStavke" : grupe = stavke.GroupBy(Function(x) String.Join("|", Tekst(x, "RMS_SIFRA"), FaktBroj(x, "RMS_VPC"), FaktBroj(x, "RMS_MPC"))).Select(Function(g) g.AsEnumerable())
                Case Else
                    Dim ids = FaktIdovi(niz)
                    Dim prva = stavke.FirstOrDefault(Function(x) Tekst(x, "RMS_ID") = Convert.ToString(fokusirana))
                    If prva Is Nothing Then Exit Sub
                    grupe = {({prva}).Concat(stavke.Where(Function(x) ids.Contains(Tekst(x, "RMS_ID")) AndAlso x IsNot prva))}
            End Select
            Dim zbirne = stavke(0).Table.Columns.Cast(Of DataColumn)().Where(Function(c) c.DataType Is GetType(Decimal) AndAlso (c.ColumnName.StartsWith("RMS_ULAZ") OrElse c.ColumnName.StartsWith("RMS_IZLAZ"))).ToList()
            For Each g In grupe.Select(Function(x) x.ToList()).Where(Function(x) x.Count > 1)
                For Each c In zbirne
                    g(0)(c) = g.Sum(Function(x) FaktBroj(x, c.ColumnName))
                Next
                For Each r In g.Skip(1)
                    r.Table.Rows.Remove(r)
                Next
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' An invoice's instalment plan as RMFaktureOtplatniReport prints it: table FaktureOtplatni_DT (RBR, DATUM, RATA, PLACENO,
    ''' RAZLIKA) of the plan kept for it (OtplatniPlan, Podforme.vb); the invoice's number, date, "code - name" of its partner,
    ''' its recipient and its lines' values without and with tax and the tax between them as the ByRef values.
    ''' </summary>
    Private Function FaktOtplatniPlan(firma As String, zagId As Integer) As Dictionary(Of String, Object)
        Dim t As New DataTable("FaktureOtplatni_DT")
        t.Columns.Add("RBR", GetType(Integer)) : t.Columns.Add("DATUM", GetType(Date))
        For Each k In {"RATA", "PLACENO", "RAZLIKA"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        Dim z = FaktZaglavlja(firma).FirstOrDefault(Function(x) Tekst(x, "RMZ_ID") = CStr(zagId))
        SyncLock _lock
            Dim plan = Kept(firma, "OtplatniPlan", False)
            If plan IsNot Nothing AndAlso plan.Tables.Contains("tblOtplatniPlan") Then
                For Each r In plan.Tables("tblOtplatniPlan").Select("RMZ_ID = " & zagId, "FAO_RBR")
                    t.Rows.Add(r("FAO_RBR"), r("FAO_DATUM"), FaktBroj(r, "FAO_RATA"), FaktBroj(r, "FAO_PLACENO"), FaktBroj(r, "FAO_RATA") - FaktBroj(r, "FAO_PLACENO"))
                Next
            End If
        End SyncLock
        Dim stavke = FaktStavke(firma, zagId)
        Dim vpv = stavke.Sum(Function(x) FaktBroj(x, "RMS_IZLAZVPV")), mpv = stavke.Sum(Function(x) FaktBroj(x, "RMS_IZLAZMPV"))
        Dim odgovor As New DataSet("RmIzvjestaji1")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"BrojFakture", Tekst(z, "RMZ_DOK")}, {"DatumFakture", If(Tekst(z, "RMZ_DATDOK") = "", Date.MinValue, CDate(z("RMZ_DATDOK")))},
                                                       {"Partner", Tekst(z, "RMZ_PARTNER") & " - " & NazivPartnera(firma, Tekst(z, "RMZ_PARTNER"))}, {"VPV", vpv}, {"MPV", mpv}, {"PDV", mpv - vpv},
                                                       {"Primalac", Tekst(z, "RMZ_PRIMALACOPIS")}, {"sMessage", ""}}
    End Function

    ''' <summary>
    ''' Closes an invoice's instalments by what the ledger's kept lines paid of it: the partner's customer documents
    ''' (Zatvaranja.vb's reading, per document or chronologically) of the invoice's number give what is closed, paid off
    ''' the instalments in their order (FAO_PLACENO).
    ''' </summary>
    Private Sub FaktZatvoriPlan(firma As String, zagId As Integer, brojFakture As String, partner As String, hronoloski As Boolean)
        Dim placeno = DokumentiPartnera(firma, "152", Date.MaxValue, hronoloski, Function(r) Convert.ToString(r("GKM_PARTNER")) = partner).Where(Function(d) d.Dok = brojFakture AndAlso d.Iznos <> 0D).Sum(Function(d) d.Zatvoreno)
        SyncLock _lock
            Dim plan = Kept(firma, "OtplatniPlan", False)
            If plan Is Nothing OrElse Not plan.Tables.Contains("tblOtplatniPlan") Then Exit Sub
            For Each r In plan.Tables("tblOtplatniPlan").Select("RMZ_ID = " & zagId, "FAO_RBR")
                r("FAO_PLACENO") = Math.Min(placeno, FaktBroj(r, "FAO_RATA"))
                r("RAZLIKA") = FaktBroj(r, "FAO_RATA") - CDec(r("FAO_PLACENO"))
                placeno -= CDec(r("FAO_PLACENO"))
            Next
        End SyncLock
    End Sub

End Class
