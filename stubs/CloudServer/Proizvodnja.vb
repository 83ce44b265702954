' Stand-in cloud server: the production's and vehicle service's prints, checks and actions, worked out from what the
' program kept.
' A work order's number check (CloudRM5 DaLiRadniNalogSaOvimBrojemVecPostoji): how many kept work orders (goods headers of
' kind 95) of the warehouse and year have the number, other than the order sent (its id) and the headers of its parent.
' A norm's print (CloudRM Report_Normativ, RMNormativReport / RMRadniNalogReport): table RobnoTablica, the norm's product
' (ZagNormativi: code, quantity) and then its lines (StaNormativi), each with its article's columns and the prices of the
' norm's warehouse's price list (RMS_NC its NC, RMS_MARZA its VPC less NC, RMS_MPC its retail price; values quantity times
' price); the norms of a work order (Report_Normativ_IzRadnogNaloga): each product of the order's parent, then the lines of
' that product's norm times the product's quantity over the norm's, priced in the order's warehouse, with the order's note.
' As for the work order's own print (RadniNalozi.vb), nothing kept marks the rows the report puts first by "2007":
' ART_PAKOVANJE is "" for all. A norm's lines from a sheet (CloudSifrarnici2 NormativStavke_ImportExcel_Novi): each row a
' new line of the norm ZagID with its article's name, catalogue number and unit; an unknown code refuses the sheet.
' The produced articles (CloudRMServisi Report_ProizvedeniArtikli, RMProizvedeniArtikliReport): each product of the kept
' work orders (kind 95) of the warehouses sent dated in the period, once per parent, with the order's number and date and
' the warehouse's prices (NC, margin, VPC, tax, MPC; the value at MPC). An invoices' file (CloudRMServisi4
' Fakture_ImportServis, FaktureForm's import) in the program's own format, as xxForma writes its sample (DataSet "Fakture":
' "Zaglavlja", "Stavke" by zagid): each header a new goods header, each of its lines a line with its values out after the
' discount; an unknown buyer or code refuses the file.
' A service work order's print (CloudRMServisi2 Report_RadniNaloziServisa, RMRadniNalogServisiranja(TAB)): table RNServisa,
' one row a kept line of the order (kind 96, RadniNalogServisaForm) with its header's number, dates and note, the customer's
' (Narucilac, RMZ_PARTNER) and the servicer's (Serviser, RMZ_PRIMALAC) names, its mark (OZNAKA, RMZ_POS_SIFRAOSIGURANJA), its
' maker (JUZER) empty as in an invoice's print (the users are the sign-in's, not kept here),
' the line's article, quantity out, serial number, warranty (GARANCIJA), warehouse it is invoiced from (SaSkladistaFaktura,
' the name of RMS_POS_DOKTOR), its zero-price and installed marks as kept (RMS_POS_PRINTORDER, RMS_STATUS).
' A vehicle's service history (CloudServisiVozila Report_HistorijaVozila, VozilaHistorijaReport): table DTServisiVozila,
' a row for each line of the vehicle's kept work orders (Nalozi_Zag, Nalozi_Sta: Servis.vb): the order's number, date, km
' at intake and note, the line's kind of service (its id), article, name and quantity; no price is kept (CIJENA, IZNOS 0).
' A work orders' materials against the stock (CloudRMServisi5 RN_ProvjeraMaterijalaPoDokumentu, ResponseForm): each material
' line of the orders sent with the article's stock in the warehouse sent from the other kept documents (in less out,
' DOSTUPNO) and the share of the need it covers (POSTOTAK, at most 100).
' The lists of the service invoice wizard (CloudRMServisi PopulateGridRNServisaZaServise, PopulateGridRNZaServise;
' FaktureServisiForm): the warehouse's kept service work orders (kind 96) or production work orders (95) with the customer's
' name and their lines' values out.

Partial Public Class Store

    ' The operations this part answers. Any other one leaves before the goods documents are read (their family made and
    ' its tables' columns looked up over every loaded assembly, under the lock), which made every later part's operation
    ' slower: a journal line's save (SnimiStavku_Stalna) then ended after the journal's read that the screen sends after it.
    Private Shared ReadOnly ProizvodnjaOperacije As String() = {"DaLiRadniNalogSaOvimBrojemVecPostoji", "Report_Normativ", "Report_Normativ_IzRadnogNaloga",
        "NormativStavke_ImportExcel_Novi", "Report_RadniNaloziServisa", "Report_HistorijaVozila", "RN_ProvjeraMaterijalaPoDokumentu",
        "PopulateGridRNServisaZaServise", "PopulateGridRNZaServise", "Fakture_ImportServis", "Report_ProizvedeniArtikli"}

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Proizvodnja(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not ProizvodnjaOperacije.Contains(op.Name) Then Return Nothing
        Dim v = Function(k As String) If(ulaz.ContainsKey(k), ulaz(k), Nothing)
        Dim s = Function(x As Object) Convert.ToString(x)
        Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, Convert.ToDecimal(r(k)))
        Dim ispis As New DataSet(op.Name)
        SyncLock _lock
            Dim svi = Function(porodica As String) As List(Of DataRow)
                          Dim ds = Kept(firma, porodica, False)
                          Return If(ds Is Nothing OrElse ds.Tables.Count = 0, New List(Of DataRow), ds.Tables(0).Rows.Cast(Of DataRow)().ToList())
                      End Function
            Dim naziv = Function(porodica As String, kolona As String, vrijednost As Object, polje As String) Tekst(Red(firma, porodica, kolona, vrijednost), polje)
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
            Select Case op.Name
                Case "DaLiRadniNalogSaOvimBrojemVecPostoji"
                    Dim otac = s(v("idOtacID"))
                    Return New Dictionary(Of String, Object) From {{"", CShort(zag.Rows.Cast(Of DataRow)().Count(Function(z) s(z("RMZ_VD")) = "95" AndAlso s(z("RMZ_SKLADISTE")) = s(v("Skladiste")) AndAlso
                                                                       s(z("RMZ_DOK")) = s(v("BrojDokumenta")) AndAlso Not IsDBNull(z("RMZ_DATDOK")) AndAlso CDate(z("RMZ_DATDOK")).Year = CInt(v("Godina")) AndAlso
                                                                       s(z("RMZ_ID")) <> s(v("idZagalavljaZbogModify")) AndAlso (otac = "0" OrElse s(z("RMZ_OTAC_ID")) <> otac)))}}
                Case "Report_Normativ", "Report_Normativ_IzRadnogNaloga"
                    Dim t = ispis.Tables.Add("RobnoTablica")
                    t.Columns.Add("ART_PAKOVANJE").DefaultValue = ""
                    For Each k In {"RMS_SIFRA", "ART_NAZIV", "ART_KATBR", "ART_JM", "ART_ZAMJENSKI", "RMZ_NAPOMENA"}
                        t.Columns.Add(k).DefaultValue = ""
                    Next
                    For Each k In {"RMS_ULAZ", "RMS_NC", "RMS_MARZA", "RMS_MPC", "RMS_ULAZNV", "RMS_ULAZMPV"}
                        t.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
                    Next
                    ' A row of an article's quantity priced in the warehouse's price list, the article's columns with it.
                    Dim dodaj = Sub(sifra As Object, kolicina As Decimal, skladiste As Object, napomena As Object)
                                    Dim a = Red(firma, "Artikli", "ART_SIFRA", sifra)
                                    Dim c = svi("SkladCijene_Stream").FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(skladiste) AndAlso s(x("SKC_SIFRA")) = s(sifra))
                                    Dim n = t.NewRow()
                                    n("RMS_SIFRA") = sifra : n("RMS_ULAZ") = kolicina : n("RMZ_NAPOMENA") = s(napomena)
                                    For Each k In {"ART_NAZIV", "ART_KATBR", "ART_JM", "ART_ZAMJENSKI"}
                                        n(k) = Tekst(a, k)
                                    Next
                                    n("RMS_NC") = broj(c, "SKC_NC") : n("RMS_MARZA") = broj(c, "SKC_CIJENABEZ") - broj(c, "SKC_NC") : n("RMS_MPC") = broj(c, "SKC_CIJENASA")
                                    n("RMS_ULAZNV") = kolicina * CDec(n("RMS_NC")) : n("RMS_ULAZMPV") = kolicina * CDec(n("RMS_MPC"))
                                    t.Rows.Add(n)
                                End Sub
                    ' A norm's product and its lines, the lines times koef, in the warehouse given (else the norm's own).
                    Dim normativ = Sub(nz As DataRow, koef As Decimal, skladiste As Object, napomena As Object, saProizvodom As Boolean)
                                       Dim sklad = If(skladiste, nz("NOZ_SKLADISTE"))
                                       If saProizvodom Then dodaj(nz("NOZ_SIFRA"), broj(nz, "NOZ_KOLICINA"), sklad, napomena)
                                       For Each ns In svi("StaNormativi").Where(Function(x) s(x("NOZ_ID")) = s(nz("NOZ_ID"))).OrderBy(Function(x) CInt(x("NOS_ID")))
                                           dodaj(ns("NOS_SIFRA"), broj(ns, "NOS_KOL") * koef, sklad, napomena)
                                       Next
                                   End Sub
                    If op.Name = "Report_Normativ" Then
                        Dim nz = Red(firma, "ZagNormativi", "NOZ_ID", v("NozID"))
                        If nz IsNot Nothing Then normativ(nz, 1D, Nothing, "", True)
                    Else
                        Dim z = zag.Select("RMZ_ID = " & CInt(v("ZagID"))).FirstOrDefault()
                        Dim proizvodi = If(robno.Tables("tblRNProizvodi"), New DataTable())
                        If z IsNot Nothing AndAlso proizvodi.Columns.Contains("RMZ_OTAC_ID") Then
                            For Each p In proizvodi.Select("RMZ_OTAC_ID = " & CInt(If(CInt(v("OtacID")) > 0, v("OtacID"), z("RMZ_OTAC_ID"))), "RMS_ID")
                                dodaj(p("RMS_SIFRA"), broj(p, "RMS_ULAZ"), z("RMZ_SKLADISTE"), z("RMZ_NAPOMENA"))
                                Dim nz = svi("ZagNormativi").FirstOrDefault(Function(x) s(x("NOZ_SIFRA")) = s(p("RMS_SIFRA")) AndAlso Not False.Equals(x("NOZ_AKTIVNO")))
                                If nz IsNot Nothing AndAlso broj(nz, "NOZ_KOLICINA") <> 0 Then normativ(nz, broj(p, "RMS_ULAZ") / broj(nz, "NOZ_KOLICINA"), z("RMZ_SKLADISTE"), z("RMZ_NAPOMENA"), False)
                            Next
                        End If
                    End If
                    Return New Dictionary(Of String, Object) From {{"", ispis}, {"sMessage", ""}}
                Case "NormativStavke_ImportExcel_Novi"
                    Dim ds = Kept(firma, "StaNormativi", True)
                    Dim redovi = CType(v("DS"), DataSet).Tables(0).Rows.Cast(Of DataRow)().ToList()
                    Dim nema = redovi.Select(Function(r) s(r("NOS_SIFRA"))).Where(Function(x) Red(firma, "Artikli", "ART_SIFRA", x) Is Nothing).Distinct().ToList()
                    If nema.Count > 0 Then Return New Dictionary(Of String, Object) From {{"", "Nema artikla: " & String.Join(", ", nema)}}
                    Dim t = ds.Tables(0)
                    For Each r In redovi
                        Dim n = t.NewRow()
                        For Each k In {"NOS_SIFRA", "NOS_KOL", "NOS_VRSTASTAVKE"}
                            n(k) = r(k)
                        Next
                        n("NOS_ID") = NajveciId(ds) + 1 : n("NOZ_ID") = v("ZagID")
                        Dim a = Red(firma, "Artikli", "ART_SIFRA", r("NOS_SIFRA"))
                        For Each k In {"ART_NAZIV", "ART_KATBR", "ART_JM"}
                            n(k) = Tekst(a, k)
                        Next
                        t.Rows.Add(n)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "Report_RadniNaloziServisa"
                    Dim t As New DataTable("RNServisa")
                    For Each k In {"RMZ_DOK", "RMZ_DOKPRATECI", "RMZ_NAPOMENA", "Narucilac", "Serviser", "OZNAKA", "RMS_SIFRA", "ART_NAZIV", "ART_JM", "RMS_SERBR", "GARANCIJA", "SaSkladistaFaktura", "RMS_DODATNIOPIS", "RMS_POS_PRINTORDER_UGaranciji", "RMS_STATUS_Ugradjeno", "JUZER"}
                        t.Columns.Add(k).DefaultValue = ""
                    Next
                    t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMZ_DATDOKPRATECI", GetType(Date)) : t.Columns.Add("RMS_IZLAZ", GetType(Decimal))
                    Dim z = zag.Select("RMZ_ID = " & CInt(v("ID_ili_Skladiste"))).FirstOrDefault()
                    For Each st In sta.Select("RMZ_ID = " & CInt(v("ID_ili_Skladiste")), "RMS_ID")
                        Dim n = t.NewRow()
                        For Each par In {({"RMZ_DOK", "RMZ_DOK"}), ({"RMZ_DOKPRATECI", "RMZ_DOKPRATECI"}), ({"RMZ_NAPOMENA", "RMZ_NAPOMENA"}), ({"OZNAKA", "RMZ_POS_SIFRAOSIGURANJA"})}
                            n(par(0)) = Tekst(z, par(1))
                        Next
                        For Each par In {({"RMS_SIFRA", "RMS_SIFRA"}), ({"RMS_SERBR", "RMS_SERBR"}), ({"GARANCIJA", "RMS_GARANCIJA"}), ({"RMS_DODATNIOPIS", "RMS_DODATNIOPIS"}), ({"RMS_POS_PRINTORDER_UGaranciji", "RMS_POS_PRINTORDER"}), ({"RMS_STATUS_Ugradjeno", "RMS_STATUS"})}
                            n(par(0)) = Tekst(st, par(1))
                        Next
                        For Each k In {"RMZ_DATDOK", "RMZ_DATDOKPRATECI"}
                            If z IsNot Nothing AndAlso TypeOf z(k) Is Date AndAlso CDate(z(k)) > Date.MinValue Then n(k) = z(k)
                        Next
                        n("Narucilac") = naziv("Partneri", "P_SIFRA", Tekst(z, "RMZ_PARTNER"), "P_NAZIV") : n("Serviser") = naziv("Partneri", "P_SIFRA", Tekst(z, "RMZ_PRIMALAC"), "P_NAZIV")
                        n("ART_NAZIV") = naziv("Artikli", "ART_SIFRA", st("RMS_SIFRA"), "ART_NAZIV") : n("ART_JM") = naziv("Artikli", "ART_SIFRA", st("RMS_SIFRA"), "ART_JM")
                        n("SaSkladistaFaktura") = naziv("Sklad", "SKL_ID", Tekst(st, "RMS_POS_DOKTOR"), "SKL_NAZIV")
                        n("RMS_IZLAZ") = broj(st, "RMS_IZLAZ")
                        t.Rows.Add(n)
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"DT", t}, {"Odgovor", ""}})
                Case "Report_HistorijaVozila"
                    Dim t = ispis.Tables.Add("DTServisiVozila")
                    For Each k In {"BROJ", "VRSTA", "SIFRA", "NAZIV", "NAPOMENA"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("DATUM", GetType(Date))
                    For Each k In {"KM", "KOL", "CIJENA", "IZNOS"}
                        t.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
                    Next
                    For Each nz In svi("Nalozi_Zag").Where(Function(x) s(x("SEZ_AUTOID")) = s(v("AutoID"))).OrderBy(Function(x) CDate(x("SEZ_DATUM")))
                        For Each ns In svi("Nalozi_Sta").Where(Function(x) s(x("SEZ_ID")) = s(nz("SEZ_ID"))).OrderBy(Function(x) CInt(x("SES_ID")))
                            Dim n = t.NewRow()
                            n("BROJ") = Tekst(nz, "SEZ_BROJ") : n("DATUM") = nz("SEZ_DATUM") : n("KM") = broj(nz, "SEZ_PRIJEMKM") : n("NAPOMENA") = Tekst(nz, "SEZ_NAPOMENA")
                            n("VRSTA") = Tekst(ns, "SES_VRSTASERVISAID") : n("SIFRA") = ns("SES_SIFRA") : n("NAZIV") = naziv("Artikli", "ART_SIFRA", ns("SES_SIFRA"), "ART_NAZIV") : n("KOL") = broj(ns, "SES_KOL")
                            t.Rows.Add(n)
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ispis}, {"sMessage", ""}}
                Case "RN_ProvjeraMaterijalaPoDokumentu"
                    ' Each material line of the work orders sent (ids comma-joined) against the article's stock in the warehouse
                    ' sent: what the other kept documents of that warehouse took in less gave out.
                    Dim t = ispis.Tables.Add("Stavke")
                    For Each k In {"RMZ_DOK", "RMZ_DATDOKPRATECI", "RMS_SIFRA", "ART_NAZIV"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                    For Each k In {"RMS_IZLAZ", "DOSTUPNO", "POSTOTAK"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    Dim ids = s(v("nizIDjeva")).Split(","c).Select(Function(x) x.Trim()).ToList()
                    Dim skladiste = zag.Rows.Cast(Of DataRow)().Where(Function(z) s(z("RMZ_SKLADISTE")) = s(v("SklID")) AndAlso s(z("RMZ_VD")) <> "95").Select(Function(z) s(z("RMZ_ID"))).ToList()
                    Dim stanje = Function(sifra As Object) sta.Rows.Cast(Of DataRow)().Where(Function(x) s(x("RMS_SIFRA")) = s(sifra) AndAlso skladiste.Contains(s(x("RMZ_ID")))).Sum(Function(x) broj(x, "RMS_ULAZ") - broj(x, "RMS_IZLAZ"))
                    For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(x) ids.Contains(s(x("RMZ_ID"))))
                        For Each st In sta.Select("RMZ_ID = " & CInt(z("RMZ_ID")), "RMS_ID")
                            Dim treba = broj(st, "RMS_IZLAZ"), ima = stanje(st("RMS_SIFRA"))
                            t.Rows.Add(z("RMZ_DOK"), Tekst(z, "RMZ_DATDOKPRATECI"), st("RMS_SIFRA"), naziv("Artikli", "ART_SIFRA", st("RMS_SIFRA"), "ART_NAZIV"), z("RMZ_ID"), z("RMZ_DATDOK"),
                                       treba, ima, If(treba = 0, 100D, Math.Round(Math.Max(0D, Math.Min(100D, ima / treba * 100D)), 2)))
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ispis}}
                Case "PopulateGridRNServisaZaServise", "PopulateGridRNZaServise"
                    Dim t As New DataTable("RN")
                    t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                    For Each k In {"RMZ_DOK", "RMZ_PARTNER", "PARTNERNAZIV", "RMZ_OBRJED", "RMZ_POS_SIFRAOSIGURANJA", "UGOVOR"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("RMS_IZLAZVPV", GetType(Decimal)) : t.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
                    Dim vd = If(op.Name = "PopulateGridRNServisaZaServise", "96", "95")
                    For Each z In zag.Rows.Cast(Of DataRow)().Where(Function(x) s(x("RMZ_VD")) = vd AndAlso s(x("RMZ_SKLADISTE")) = s(v("xNiz"))).OrderBy(Function(x) CInt(x("RMZ_ID")))
                        Dim linije = sta.Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                        t.Rows.Add(z("RMZ_ID"), z("RMZ_DATDOK"), z("RMZ_DOK"), z("RMZ_PARTNER"), naziv("Partneri", "P_SIFRA", z("RMZ_PARTNER"), "P_NAZIV"), z("RMZ_OBRJED"), Tekst(z, "RMZ_POS_SIFRAOSIGURANJA"),
                                   Tekst(z, "RMZ_REAL_UGOVORID"), linije.Sum(Function(x) broj(x, "RMS_IZLAZVPV")), linije.Sum(Function(x) broj(x, "RMS_IZLAZMPV")))
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
                Case "Fakture_ImportServis"
                    ' The program's invoice file (as xxForma writes its sample, DataSet "Fakture"): each header of "Zaglavlja" a new
                    ' goods header, each line of "Stavke" with its zagid a line of it; an unknown buyer or code refuses the file.
                    Dim fajl = CType(v("DS"), DataSet)
                    If fajl Is Nothing OrElse Not fajl.Tables.Contains("Zaglavlja") OrElse Not fajl.Tables.Contains("Stavke") Then Return New Dictionary(Of String, Object) From {{"", "Nema tabela Zaglavlja i Stavke"}}
                    Dim zaglavlja = fajl.Tables("Zaglavlja").Rows.Cast(Of DataRow)().ToList(), stavke = fajl.Tables("Stavke").Rows.Cast(Of DataRow)().ToList()
                    Dim nema = zaglavlja.Select(Function(r) s(r("kupac"))).Where(Function(x) Red(firma, "Partneri", "P_SIFRA", x) Is Nothing).
                        Concat(stavke.Select(Function(r) s(r("sifra"))).Where(Function(x) Red(firma, "Artikli", "ART_SIFRA", x) Is Nothing)).Distinct().ToList()
                    If nema.Count > 0 Then Return New Dictionary(Of String, Object) From {{"", "Nema partnera ili artikla: " & String.Join(", ", nema)}}
                    Dim prenesi = Sub(iz As DataRow, u As DataRow, parovi As String())
                                      For i = 0 To parovi.Length - 1 Step 2
                                          If iz.Table.Columns.Contains(parovi(i)) AndAlso u.Table.Columns.Contains(parovi(i + 1)) AndAlso Not IsDBNull(iz(parovi(i))) Then u(parovi(i + 1)) = iz(parovi(i))
                                      Next
                                  End Sub
                    For Each z In zaglavlja
                        Dim n = zag.NewRow()
                        n("RMZ_ID") = NajveciId(robno) + 1
                        prenesi(z, n, {"skladiste", "RMZ_SKLADISTE", "datumdokumenta", "RMZ_DATDOK", "brojdokumenta", "RMZ_DOK", "obracunskajedinica", "RMZ_OBRJED", "vrstadokumenta", "RMZ_VD", "podvd", "RMZ_PodVD",
                                       "napomena", "RMZ_NAPOMENA", "kupac", "RMZ_PARTNER", "primalac", "RMZ_PRIMALAC", "dpo", "RMZ_DPO", "bf", "RMZ_BF", "rf", "RMZ_RF"})
                        zag.Rows.Add(n)
                        For Each st In stavke.Where(Function(x) s(x("zagid")) = s(z("zagid")))
                            Dim r = sta.NewRow()
                            r("RMS_ID") = NajveciId(robno) + 1 : r("RMZ_ID") = n("RMZ_ID")
                            prenesi(st, r, {"sifra", "RMS_SIFRA", "izlaz", "RMS_IZLAZ", "vpc", "RMS_VPC", "mpc", "RMS_MPC", "tarifa", "RMS_TARIFA", "popustpos", "RMS_POPUSTPOS", "dodatniopis", "RMS_DODATNIOPIS"})
                            ' The values out after the line's discount; the tax is their difference.
                            Dim udio = broj(st, "izlaz") * (1 - broj(st, "popustpos") / 100)
                            r("RMS_IZLAZVPV") = Math.Round(udio * broj(st, "vpc"), 2) : r("RMS_IZLAZMPV") = Math.Round(udio * broj(st, "mpc"), 2)
                            r("RMS_IZLAZPOREZV") = CDec(r("RMS_IZLAZMPV")) - CDec(r("RMS_IZLAZVPV"))
                            sta.Rows.Add(r)
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "Report_ProizvedeniArtikli"
                    ' The products of the kept work orders (kind 95) of the warehouses sent dated in the period, each with its
                    ' order's number and date, its quantity in and the warehouse's prices (the columns RMProizvedeniArtikliReport binds).
                    Dim t = ispis.Tables.Add("RobnoTablica")
                    For Each k In {"SKLADISTE", "SKLADISTENAZIV", "SIFRA", "NAZIV", "JM", "BROJ"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("DATUM", GetType(Date))
                    For Each k In {"KOLICINA", "NC", "MARZA", "VPC", "POREZ", "MPC", "VRIJEDNOST"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    Dim skladista = s(v("Skladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
                    Dim proizvodi = If(robno.Tables("tblRNProizvodi"), New DataTable())
                    Dim nalozi = zag.Rows.Cast(Of DataRow)().Where(Function(z) s(z("RMZ_VD")) = "95" AndAlso skladista.Contains(s(z("RMZ_SKLADISTE"))) AndAlso Not IsDBNull(z("RMZ_DATDOK")) AndAlso
                                                                        CDate(z("RMZ_DATDOK")).Date >= CDate(v("OdDat")).Date AndAlso CDate(z("RMZ_DATDOK")).Date <= CDate(v("DoDat")).Date)
                    ' An order's products are kept once for its parent: the parent's own header (else its first) names them.
                    For Each z In nalozi.GroupBy(Function(x) s(x("RMZ_OTAC_ID"))).Select(Function(g) If(g.FirstOrDefault(Function(x) s(x("RMZ_ID")) = g.Key), g.First()))
                        If Not proizvodi.Columns.Contains("RMZ_OTAC_ID") Then Exit For
                        For Each p In proizvodi.Select("RMZ_OTAC_ID = " & CInt(z("RMZ_OTAC_ID")), "RMS_ID")
                            Dim c = svi("SkladCijene_Stream").FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(z("RMZ_SKLADISTE")) AndAlso s(x("SKC_SIFRA")) = s(p("RMS_SIFRA")))
                            Dim a = Red(firma, "Artikli", "ART_SIFRA", p("RMS_SIFRA"))
                            Dim kolicina = broj(p, "RMS_ULAZ"), nc = broj(c, "SKC_NC"), vpc = broj(c, "SKC_CIJENABEZ"), mpc = broj(c, "SKC_CIJENASA")
                            t.Rows.Add(z("RMZ_SKLADISTE"), naziv("Sklad", "SKL_ID", z("RMZ_SKLADISTE"), "SKL_NAZIV"), p("RMS_SIFRA"), Tekst(a, "ART_NAZIV"), Tekst(a, "ART_JM"), z("RMZ_DOK"), z("RMZ_DATDOK"),
                                       kolicina, nc, vpc - nc, vpc, mpc - vpc, mpc, kolicina * mpc)
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ispis}}
                Case Else
                    Return Nothing
            End Select
        End SyncLock
    End Function

End Class
