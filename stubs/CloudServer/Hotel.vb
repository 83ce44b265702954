' Stand-in cloud server: the hotel's answers computed from what the program kept (the property's rooms, room types and
' categories, the stays of PosjeteSingleWin, family "Posjete", and the journal lines that the extras and the cash desk
' save, family "Zurnal"): the front desk's rooms and stays (FrontDesk_PopulateSC) and its type|category list, the
' journal's save, lines and list (Zurnal_Snimi / Zurnal_Load / Zurnal_PopulateGrid), a partner's balance
' (Posjete_getSaldo: its stays' journal debit less credit), the folio's guests and bill (Folio_PopulateGCGosti /
' Folio_PopulateFolio), the invoices made of the journal (Fakture_PopulateGridSource: what is left to invoice;
' Fakture_GetSaldo: a buyer's balance; Fakture_NovaFaktura: the invoice, kept as the goods documents of Roba.vb) and the
' cash desk's ways of payment (Blagajna_PopulateRepositoryNacinPlacanja), the rooms' housekeeping, maintenance and message
' statuses (Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid and its changes, kept in the rooms' rows; "Nepotvrdjeno":
' the stays not checked in that arrive on the day), the guests' history (Historija_*: a guest's stays) and the rates (Rates_*:
' a room type and category's services in the hotel's warehouse, family "Rates") and the property's statistics (Statistika:
' each room's stays, nights and charges in the period; Resources_PopulatePG_Po_Sobama: the rooms' free days) and the
' packages (Complexi_*: a service's parts, family "Complexi").
' Also the journal's posting to the ledger and its take-back (Zurnal_Knjizi, PovratNaloga_PopulateLV / _Execute: the
' journal lines marked with the order) and the guests by nationality (Izvjestaj_PoNacionalnosti, from the stays).
' The front desk's room change (FrontDesk_PromjenaSobe: the stay to another room of the property, which the rooms' list,
' Sobe_PopulateGrid, also names as SOB_*) and check-outs (FrontDesk_Checkout*: the checked-in stays of a stay, room, company or
' group get status 3 and leave today), the journal's marks (Zurnal_PromjeniGrupu: the line's stay's group, whose name the
' lines give as POG_NAZIV; Zurnal_PromjeniStatus(Više)Faktura: the lines' invoice) and a balance (Folio_SaldoKonta).
Imports System.Reflection

Partial Public Class Store

    ''' <summary>The answer of one of the hotel's computed operations, or Nothing for any other operation.</summary>
    Private Function HotelObracun(firma As String, op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"FrontDesk_PopulateSC", "FrontDesk_PopulateTipKat", "Zurnal_Snimi", "Zurnal_Load", "Zurnal_PopulateGrid", "Posjete_getSaldo", "Folio_PopulateGCGosti", "Folio_PopulateFolio", "Blagajna_PopulateRepositoryNacinPlacanja", "Fakture_PopulateGridSource", "Fakture_GetSaldo", "Fakture_NovaFaktura", "Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid", "Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa", "Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve", "Historija_PopulateGCGosti", "Historija_PopulateCGHistory", "Rates_PopulateGridTipKat", "Rates_PopulateCBOUsluge", "Rates_PopulateGrid", "Rates_Snimi", "Rates_LoadFields", "Rates_Brisi", "Statistika", "Resources_PopulatePG_Po_Sobama", "Complexi_PopulateGridArtikal", "Complexi_PopulateGridArtikal2", "Complexi_Snimi", "Complexi_LoadFields", "Complexi_Brisi", "Zurnal_Knjizi", "PovratNaloga_PopulateLV", "PovratNaloga_Execute", "Izvjestaj_PoNacionalnosti", "Sobe_PopulateGrid", "FrontDesk_PromjenaSobe", "FrontDesk_CheckoutGost", "FrontDesk_CheckoutSoba", "FrontDesk_CheckoutFirma", "FrontDesk_CheckoutGrupa", "Zurnal_PromjeniGrupu", "Zurnal_PromjeniStatusFaktura", "Zurnal_PromjeniStatusVišeFaktura", "Folio_SaldoKonta"}.Contains(op.Name) Then Return Nothing
        Dim redovi = Function(porodica As String) As List(Of DataRow)
                         Dim ds = Kept(firma, porodica, False)
                         Return If(ds Is Nothing OrElse ds.Tables.Count = 0, New List(Of DataRow), ds.Tables(0).Rows.Cast(Of DataRow)().ToList())
                     End Function
        Dim s = Function(v As Object) Convert.ToString(v)
        Dim broj = Function(v As Object) If(v Is Nothing OrElse IsDBNull(v), 0D, Convert.ToDecimal(v))
        Dim vrijednost = Function(k As String) If(ulaz.ContainsKey(k), ulaz(k), Nothing)
        Dim izlaz As New Dictionary(Of String, Object)
        For Each p In op.Params.Where(Function(x) x.IsByRef)
            izlaz(p.Name) = If(p.Type Is GetType(String), "", Nothing)
        Next
        Dim odgovor As New DataSet(op.Name)
        SyncLock _lock
            Dim posjete = redovi("Posjete").Where(Function(r) vrijednost("ObjekatID") Is Nothing OrElse s(r("POSS_OBJEKATID")) = s(vrijednost("ObjekatID"))).ToList()
            Dim posjeta = Function(id As Object) redovi("Posjete").FirstOrDefault(Function(r) s(r("POSS_ID")) = s(id))
            Dim sobe = redovi("Sobe")
            Dim zurnal = redovi("Zurnal")
            ' A stay's days: its stay, else its reservation.
            Dim dan = Function(r As DataRow, bor As String, rez As String) CDate(If(IsDBNull(r(bor)), r(rez), r(bor)))
            ' The journal lines of the partner's stays (as its company or its guest).
            Dim linijePartnera = Function(partner As String) zurnal.Where(Function(z)
                                                                             Dim p = posjeta(z("Z_POSS_ID"))
                                                                             Return p IsNot Nothing AndAlso partner <> "" AndAlso (s(p("POSS_FIRMAID")) = partner OrElse s(p("POSS_OSOBAID")) = partner)
                                                                         End Function).ToList()
            ' A room's status of housekeeping (Cleaning), maintenance or messages (Poruke), kept in its row.
            Dim stanje = Function(posiljalac As String) If(posiljalac = "Maintenance", "MTStatus", If(posiljalac = "Poruke", "POStatus", "HCStatus"))
            For Each k In {"HCStatus", "MTStatus", "POStatus"}.Where(Function(x) sobe.Count > 0 AndAlso Not sobe(0).Table.Columns.Contains(x))
                sobe(0).Table.Columns.Add(k, GetType(Integer)).DefaultValue = 0
            Next
            Dim status = Function(r As DataRow, k As String) CInt(broj(If(r.Table.Columns.Contains(k), r(k), Nothing)))
            Select Case op.Name
                Case "Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid"
                    Dim posiljalac = s(vrijednost("Posiljalac"))
                    Dim t = odgovor.Tables.Add("Sobe")
                    If posiljalac = "Nepotvrdjeno" Then
                        ' The property's stays not checked in that arrive on the day.
                        For Each k In {"POSS_ID", "POSS_OSOBAIME", "POSS_SOB_TIP", "POSS_SOB_KAT", "POSS_NAPOMENAREZ"}
                            t.Columns.Add(k)
                        Next
                        For Each p In posjete.Where(Function(x) Not True.Equals(x("POSS_CHECKIN")) AndAlso dan(x, "POSS_ODBOR", "POSS_ODREZ").Date = CDate(vrijednost("Datum")).Date)
                            t.Rows.Add(p("POSS_ID"), p("POSS_OSOBAIME"), p("POSS_SOB_TIP"), p("POSS_SOB_KAT"), p("POSS_NAPOMENAREZ"))
                        Next
                    Else
                        ' The property's rooms with their status of that kind.
                        t.Columns.Add("SOB_ID", GetType(Integer)) : t.Columns.Add("SOB_BROJ") : t.Columns.Add("SOB_TIPID") : t.Columns.Add("SOB_KATEGORIJAID") : t.Columns.Add("STATUS", GetType(Integer))
                        For Each r In sobe.Where(Function(x) s(x("ObjekatID")) = s(vrijednost("ObjekatID"))).OrderBy(Function(x) s(x("Broj")))
                            t.Rows.Add(r("ID"), r("Broj"), r("Tip"), r("Kat"), status(r, stanje(posiljalac)))
                        Next
                    End If
                Case "Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa", "Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve"
                    ' The new status of the room, or of all the property's rooms.
                    For Each r In sobe.Where(Function(x) If(op.Name.EndsWith("PromjeniSve"), s(x("ObjekatID")) = s(vrijednost("ObjekatID")), s(x("ID")) = s(vrijednost("SobaID"))))
                        r(stanje(s(vrijednost(If(op.Name.EndsWith("PromjeniSve"), "myPosiljalac", "Posiljalac"))))) = vrijednost("newStatus")
                    Next
                    izlaz("") = ""
                    Return izlaz
                Case "Historija_PopulateGCGosti"
                    ' The guests (partners) of the stays.
                    Dim t = odgovor.Tables.Add("Gosti")
                    t.Columns.Add("P_SIFRA") : t.Columns.Add("P_NAZIV")
                    For Each k In redovi("Posjete").Select(Function(p) s(p("POSS_OSOBAID"))).Where(Function(x) x <> "").Distinct().OrderBy(Function(x) x)
                        t.Rows.Add(k, redovi("Partneri").Where(Function(x) s(x("P_SIFRA")) = k).Select(Function(x) s(x("P_NAZIV"))).FirstOrDefault())
                    Next
                Case "Historija_PopulateCGHistory"
                    ' The guest's stays in the property: days, room, service and price.
                    Dim t = odgovor.Tables.Add("Historija")
                    t.Columns.Add("POSS_ID", GetType(Integer)) : t.Columns.Add("POSS_ODBOR", GetType(Date)) : t.Columns.Add("POSS_DOBOR", GetType(Date))
                    For Each k In {"SOB_BROJ", "SOB_TIPID", "SOB_KATEGORIJAID", "ART_SIFRA", "ART_NAZIV"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("POSS_CIJENA", GetType(Decimal))
                    For Each p In posjete.Where(Function(x) s(x("POSS_OSOBAID")) = s(vrijednost("PartnerID")) AndAlso s(vrijednost("PartnerID")) <> "")
                        t.Rows.Add(p("POSS_ID"), dan(p, "POSS_ODBOR", "POSS_ODREZ"), dan(p, "POSS_DOBOR", "POSS_DOREZ"), sobe.Where(Function(x) s(x("ID")) = s(p("POSS_SOB_ID"))).Select(Function(x) s(x("Broj"))).FirstOrDefault(),
                                   p("POSS_SOB_TIP"), p("POSS_SOB_KAT"), p("POSS_ARTIKAL"), redovi("Artikli").Where(Function(x) s(x("ART_SIFRA")) = s(p("POSS_ARTIKAL"))).Select(Function(x) s(x("ART_NAZIV"))).FirstOrDefault(), p("POSS_CIJENA"))
                    Next
                Case "Rates_PopulateGridTipKat"
                    ' The rooms' type and category pairs.
                    Dim t = odgovor.Tables.Add("TipKat")
                    t.Columns.Add("SOB_TIPID") : t.Columns.Add("SOB_KATEGORIJAID")
                    For Each k In sobe.Select(Function(r) Tuple.Create(s(r("Tip")), s(r("Kat")))).Distinct().OrderBy(Function(x) x.Item1 & "|" & x.Item2)
                        t.Rows.Add(k.Item1, k.Item2)
                    Next
                Case "Rates_PopulateCBOUsluge", "Rates_PopulateGrid"
                    ' The articles priced in the warehouse (code, name, retail price); the rates: those kept for the type, category and warehouse, with them.
                    Dim cijene = redovi("SkladCijene_Stream").Where(Function(c) s(c("SKC_SKLADISTE")) = s(If(vrijednost("SkladID"), vrijednost("Sklad")))).ToList()
                    Dim cijena = Function(sifra As Object) cijene.Where(Function(c) s(c("SKC_SIFRA")) = s(sifra)).Select(Function(c) c("SKC_CIJENASA")).FirstOrDefault()
                    Dim naziv = Function(sifra As Object) redovi("Artikli").Where(Function(a) s(a("ART_SIFRA")) = s(sifra)).Select(Function(a) s(a("ART_NAZIV"))).FirstOrDefault()
                    Dim t = odgovor.Tables.Add(op.Name.Substring(6))
                    If op.Name = "Rates_PopulateGrid" Then
                        t.Columns.Add("RAT_ID", GetType(Integer)) : t.Columns.Add("RAT_SIFRA") : t.Columns.Add("ART_NAZIV") : t.Columns.Add("SKC_CIJENASA", GetType(Decimal))
                        For Each r In redovi("Rates").Where(Function(x) s(x("RAT_TIP")) = s(vrijednost("Tip")) AndAlso s(x("RAT_KAT")) = s(vrijednost("Kat")) AndAlso s(x("RAT_SKLADISTE")) = s(vrijednost("Sklad")))
                            t.Rows.Add(r("RAT_ID"), r("RAT_SIFRA"), naziv(r("RAT_SIFRA")), If(cijena(r("RAT_SIFRA")), DBNull.Value))
                        Next
                    Else
                        t.Columns.Add("VM") : t.Columns.Add("DM") : t.Columns.Add("ART_SIFRA") : t.Columns.Add("ART_NAZIV") : t.Columns.Add("SKC_CIJENASA", GetType(Decimal))
                        For Each c In cijene
                            t.Rows.Add(c("SKC_SIFRA"), naziv(c("SKC_SIFRA")), c("SKC_SIFRA"), naziv(c("SKC_SIFRA")), c("SKC_CIJENASA"))
                        Next
                    End If
                Case "Rates_Snimi", "Rates_LoadFields", "Rates_Brisi"
                    ' A rate: a type and category's service in the warehouse, kept under its id (a new one under the next id).
                    Dim ds = Kept(firma, "Rates", True)
                    If ds.Tables.Count = 0 Then
                        Dim nova = ds.Tables.Add("tblRates")
                        nova.Columns.Add("RAT_ID", GetType(Integer)) : nova.Columns.Add("RAT_TIP") : nova.Columns.Add("RAT_KAT") : nova.Columns.Add("RAT_SKLADISTE", GetType(Integer)) : nova.Columns.Add("RAT_SIFRA") : nova.Columns.Add("RAT_AKTIVNO", GetType(Boolean))
                    End If
                    Dim t = ds.Tables(0)
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) s(r("RAT_ID")) = s(vrijednost("ID")))
                    Select Case op.Name
                        Case "Rates_Snimi"
                            If red Is Nothing OrElse True.Equals(vrijednost("isNew")) Then red = t.Rows.Add(NajveciId(ds) + 1)
                            red("RAT_TIP") = vrijednost("Tip") : red("RAT_KAT") = vrijednost("Kat") : red("RAT_SKLADISTE") = vrijednost("SkladID") : red("RAT_SIFRA") = vrijednost("Sifra") : red("RAT_AKTIVNO") = vrijednost("Aktivno")
                            izlaz("") = CInt(red("RAT_ID"))
                            Return izlaz
                        Case "Rates_Brisi"
                            If red IsNot Nothing Then t.Rows.Remove(red)
                            izlaz("") = ""
                            Return izlaz
                    End Select
                    Dim k = t.Clone()
                    If red IsNot Nothing Then k.ImportRow(red)
                    odgovor.Tables.Add(k)
                Case "Statistika"
                    ' A row per room of the property: its stays and nights in the period, and what they were charged in it (journal debit).
                    Dim od = CDate(vrijednost("OdDat")).Date, doDan = CDate(vrijednost("DoDat")).Date.AddDays(1)
                    Dim t = odgovor.Tables.Add("Statistika")
                    t.Columns.Add("SOBA") : t.Columns.Add("BORAVAKA", GetType(Integer)) : t.Columns.Add("NOCENJA", GetType(Integer)) : t.Columns.Add("PRIHOD", GetType(Decimal))
                    For Each r In sobe.Where(Function(x) s(x("ObjekatID")) = s(vrijednost("ObjekatID"))).OrderBy(Function(x) s(x("Broj")))
                        Dim boravci = posjete.Where(Function(p) s(p("POSS_SOB_ID")) = s(r("ID")) AndAlso dan(p, "POSS_ODBOR", "POSS_ODREZ").Date < doDan AndAlso dan(p, "POSS_DOBOR", "POSS_DOREZ").Date > od).ToList()
                        Dim noci = boravci.Sum(Function(p) CInt((If(dan(p, "POSS_DOBOR", "POSS_DOREZ").Date < doDan, dan(p, "POSS_DOBOR", "POSS_DOREZ").Date, doDan) - If(dan(p, "POSS_ODBOR", "POSS_ODREZ").Date > od, dan(p, "POSS_ODBOR", "POSS_ODREZ").Date, od)).TotalDays))
                        Dim prihod = zurnal.Where(Function(z) boravci.Any(Function(p) s(p("POSS_ID")) = s(z("Z_POSS_ID"))) AndAlso CDate(z("Z_DATUM")).Date >= od AndAlso CDate(z("Z_DATUM")).Date < doDan).Sum(Function(z) broj(z("Z_DUGUJE")))
                        t.Rows.Add(r("Broj"), boravci.Count, noci, prihod)
                    Next
                Case "Resources_PopulatePG_Po_Sobama"
                    ' What is free: a row (Brojac 1) per room of the property (of the type and category, when named) and day of the period that no stay covers.
                    Dim t = odgovor.Tables.Add("Resursi")
                    For Each k In {"ID", "Broj", "Tip", "Kategorija", "MjesecOpisno", "DanOpisno"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("Datum", GetType(Date)) : t.Columns.Add("Godina", GetType(Integer)) : t.Columns.Add("DanBroj", GetType(Integer))
                    t.Columns.Add("HC", GetType(Integer)) : t.Columns.Add("MT", GetType(Integer)) : t.Columns.Add("Brojac", GetType(Integer))
                    Dim tip = s(vrijednost("MyTip")), kat = s(vrijednost("MyKat"))
                    For Each r In sobe.Where(Function(x) s(x("ObjekatID")) = s(vrijednost("ObjekatID")) AndAlso ({"", "%"}.Contains(tip) OrElse s(x("Tip")) = tip) AndAlso ({"", "%"}.Contains(kat) OrElse s(x("Kat")) = kat)).OrderBy(Function(x) s(x("Broj")))
                        Dim d = CDate(vrijednost("OdDat")).Date
                        While d <= CDate(vrijednost("DoDat")).Date
                            Dim dd = d
                            If Not posjete.Any(Function(p) s(p("POSS_SOB_ID")) = s(r("ID")) AndAlso dan(p, "POSS_ODBOR", "POSS_ODREZ").Date <= dd AndAlso dan(p, "POSS_DOBOR", "POSS_DOREZ").Date > dd) Then
                                t.Rows.Add(r("ID"), r("Broj"), r("Tip"), r("Kat"), d.ToString("MMMM"), d.ToString("ddd"), d, d.Year, d.Day, status(r, "HCStatus"), status(r, "MTStatus"), 1)
                            End If
                            d = d.AddDays(1)
                        End While
                    Next
                Case "Complexi_PopulateGridArtikal", "Complexi_PopulateGridArtikal2", "Complexi_Snimi", "Complexi_LoadFields", "Complexi_Brisi"
                    ' A package: a service of the warehouse (COM_ARTIKAL1) and its parts (COM_ARTIKAL2, price, frequency, quantity), family "Complexi".
                    Dim ds = Kept(firma, "Complexi", True)
                    If ds.Tables.Count = 0 Then
                        Dim nova = ds.Tables.Add("tblComplexi")
                        nova.Columns.Add("COM_ID", GetType(Integer)) : nova.Columns.Add("COM_OBJEKATID") : nova.Columns.Add("COM_ARTIKAL1") : nova.Columns.Add("COM_ARTIKAL2") : nova.Columns.Add("COM_CIJENA", GetType(Decimal))
                        nova.Columns.Add("COM_FREQ") : nova.Columns.Add("COM_UCIJENI", GetType(Boolean)) : nova.Columns.Add("COM_KOL", GetType(Decimal)) : nova.Columns.Add("COM_Aktivno", GetType(Boolean)) : nova.Columns.Add("COM_VAUCHER", GetType(Boolean))
                    End If
                    Dim t = ds.Tables(0)
                    Dim naziv = Function(sifra As Object) redovi("Artikli").Where(Function(a) s(a("ART_SIFRA")) = s(sifra)).Select(Function(a) s(a("ART_NAZIV"))).FirstOrDefault()
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) s(r("COM_ID")) = s(vrijednost("ID")))
                    Select Case op.Name
                        Case "Complexi_Snimi"
                            If red Is Nothing OrElse True.Equals(vrijednost("isNew")) Then red = t.Rows.Add(NajveciId(ds) + 1)
                            For Each k In {({"COM_OBJEKATID", "ObjekatID"}), ({"COM_ARTIKAL1", "Sifra1"}), ({"COM_ARTIKAL2", "Sifra2"}), ({"COM_CIJENA", "Cijena"}), ({"COM_FREQ", "Freq"}), ({"COM_UCIJENI", "uCijeni"}), ({"COM_KOL", "Kol"}), ({"COM_Aktivno", "Aktivno"}), ({"COM_VAUCHER", "Vaucher"})}
                                red(k(0)) = If(vrijednost(k(1)), DBNull.Value)
                            Next
                            izlaz("") = CInt(red("COM_ID"))
                            Return izlaz
                        Case "Complexi_Brisi"
                            If red IsNot Nothing Then t.Rows.Remove(red)
                            izlaz("") = ""
                            Return izlaz
                        Case "Complexi_PopulateGridArtikal"
                            ' The services priced in the warehouse, each with whether it has parts (Ima).
                            Dim a = odgovor.Tables.Add("Artikli")
                            a.Columns.Add("ART_SIFRA") : a.Columns.Add("ART_NAZIV") : a.Columns.Add("Ima", GetType(Boolean)) : a.Columns.Add("SKC_CIJENASA", GetType(Decimal))
                            For Each c In redovi("SkladCijene_Stream").Where(Function(x) s(x("SKC_SKLADISTE")) = s(vrijednost("Skladiste"))).OrderBy(Function(x) s(x("SKC_SIFRA")))
                                a.Rows.Add(c("SKC_SIFRA"), naziv(c("SKC_SIFRA")), t.Rows.Cast(Of DataRow)().Any(Function(r) s(r("COM_ARTIKAL1")) = s(c("SKC_SIFRA"))), c("SKC_CIJENASA"))
                            Next
                        Case Else
                            ' One part (LoadFields), or the parts of the property's service with their names.
                            Dim k = t.Clone()
                            k.Columns.Add("ART_NAZIV")
                            For Each r As DataRow In t.Rows
                                If If(op.Name = "Complexi_LoadFields", r Is red, s(r("COM_ARTIKAL1")) = s(vrijednost("Artikal")) AndAlso s(r("COM_OBJEKATID")) = s(vrijednost("Objekat"))) Then
                                    k.ImportRow(r)
                                    k.Rows(k.Rows.Count - 1)("ART_NAZIV") = naziv(r("COM_ARTIKAL2"))
                                End If
                            Next
                            odgovor.Tables.Add(k)
                    End Select
                Case "FrontDesk_PopulateTipKat"
                    ' The all-rooms row ("0"), then each type|category the property's rooms have.
                    Dim t = odgovor.Tables.Add("TipKat")
                    t.Columns.Add("VM") : t.Columns.Add("DM")
                    t.Rows.Add("0", "<*>")
                    For Each k In sobe.Where(Function(r) s(r("ObjekatID")) = s(vrijednost("ObjekatID"))).Select(Function(r) s(r("Tip")) & "|" & s(r("Kat"))).Distinct()
                        t.Rows.Add(k, k.Replace("|", " "))
                    Next
                Case "FrontDesk_PopulateSC"
                    ' The property's rooms of the type and category ("%" any) as resources, its stays in them as appointments.
                    Dim tip = s(vrijednost("tmpTipID")), kat = s(vrijednost("tmpKatID"))
                    Dim sb = odgovor.Tables.Add("Sobe")
                    For Each k In {"MyId", "MyCaption", "MyTipID", "MyKatID", "MyHCStatus", "MyMTStatus", "MyPOStatus"}
                        sb.Columns.Add(k)
                    Next
                    sb.Columns.Add("SEMAFOR", GetType(Integer)) : sb.Columns.Add("MySlika", GetType(Byte()))
                    For Each r In sobe.Where(Function(x) s(x("ObjekatID")) = s(vrijednost("ObjekatID")) AndAlso (tip = "%" OrElse s(x("Tip")) = tip) AndAlso (kat = "%" OrElse s(x("Kat")) = kat)).OrderBy(Function(x) s(x("Broj")))
                        sb.Rows.Add(r("ID"), r("Broj"), r("Tip"), r("Kat"), status(r, "HCStatus"), status(r, "MTStatus"), status(r, "POStatus"), 1)
                    Next
                    Dim rez = odgovor.Tables.Add("Rez")
                    For Each k In {"MyStart", "MyEnd"}
                        rez.Columns.Add(k, GetType(Date))
                    Next
                    For Each k In {"MySubject", "MyLocation", "MyResourceId", "MyDescription", "MyRecurrenceInfo", "MyFirmaID", "MyGrupaID"}
                        rez.Columns.Add(k)
                    Next
                    For Each k In {"MyLabel", "MyStavkaID", "MyStatusStavkeID", "MyBoja"}
                        rez.Columns.Add(k, GetType(Integer))
                    Next
                    Dim firmaGosta = s(vrijednost("tmpFirmaID")), grupa = CInt(broj(vrijednost("tmpGrupaID")))
                    For Each p In posjete.Where(Function(x) Not IsDBNull(x("POSS_SOB_ID")) AndAlso sb.Select("MyId = '" & s(x("POSS_SOB_ID")) & "'").Length > 0 AndAlso (firmaGosta = "" OrElse s(x("POSS_FIRMAID")) = firmaGosta) AndAlso (grupa = 0 OrElse CInt(broj(x("POSS_GRUPAID"))) = grupa))
                        Dim soba = sb.Select("MyId = '" & s(p("POSS_SOB_ID")) & "'")(0)
                        rez.Rows.Add(dan(p, "POSS_ODBOR", "POSS_ODREZ"), dan(p, "POSS_DOBOR", "POSS_DOREZ"), p("POSS_OSOBAIME"), soba("MyCaption"), p("POSS_SOB_ID"), p("POSS_NAPOMENAREZ"), DBNull.Value, p("POSS_FIRMAID"), p("POSS_GRUPAID"),
                                     If(True.Equals(p("POSS_CHECKIN")), 1, 0), p("POSS_ID"), p("POSS_STATUSSTAVKE"), 0)
                    Next
                Case "Zurnal_Snimi"
                    ' The line object's values (named without the Pnn_ prefix), a new line under the next id.
                    Dim ds = Kept(firma, "Zurnal", True)
                    If ds.Tables.Count = 0 Then
                        Dim nova = ds.Tables.Add("tblZurnal")
                        For Each p In Polja(ulaz("cZ").GetType())
                            nova.Columns.Add(p.Name.Substring(4), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                        Next
                    End If
                    Dim t = ds.Tables(0)
                    Dim red = t.NewRow()
                    For Each p In Polja(ulaz("cZ").GetType())
                        Dim v = p.GetValue(ulaz("cZ"))
                        red(p.Name.Substring(4)) = If(v Is Nothing OrElse Date.MinValue.Equals(v), DBNull.Value, v)
                    Next
                    If CInt(red("Z_ID")) <= 0 Then red("Z_ID") = NajveciId(ds) + 1
                    Dim stari = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("Z_ID")) = CInt(red("Z_ID")))
                    If stari IsNot Nothing Then t.Rows.Remove(stari)
                    t.Rows.Add(red)
                    izlaz("") = CInt(red("Z_ID"))
                    Return izlaz
                Case "Zurnal_Load", "Zurnal_PopulateGrid", "Fakture_PopulateGridSource"
                    ' The lines with their stay's guest, company and room, the service's name and unit and the way of payment's name:
                    ' one line by id (Zurnal_Load), else the property's of the stay (0 or less: all), kind (-1: all) and period.
                    Dim ds = Kept(firma, "Zurnal", False)
                    Dim t = If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataTable("tblZurnal"), ds.Tables(0).Clone())
                    For Each k In {"OBJEKATID", "Soba", "Subject", "Naziv", "JM", "Source", "UserName", "NP_NAZIV", "POSS_OSOBAIME", "POSS_OSOBAID", "POSS_FIRMAID", "POSS_AGENCIJAID", "POSS_GRUPAID", "POSS_SOB_ID", "POSS_STATUSSTAVKE", "FirmaNaziv", "AgencijaNaziv", "POG_NAZIV", "Z_FAKTURA_ID"}.Where(Function(x) Not t.Columns.Contains(x))
                        t.Columns.Add(k)
                    Next
                    Dim posjetaId = CInt(broj(vrijednost("POSS_ID"))), vrsta = CInt(If(vrijednost("VrstaID"), -1))
                    Dim artikli = redovi("Artikli"), nacini = redovi("NaciniPlacanja")
                    For Each z In zurnal
                        If op.Name = "Zurnal_Load" Then
                            If s(z("Z_ID")) <> s(vrijednost("Z_ID")) Then Continue For
                        ElseIf op.Name = "Fakture_PopulateGridSource" Then
                            ' What is left to invoice: the property's charged lines not yet on an invoice.
                            If s(z("Z_ObjekatID")) <> s(vrijednost("ObjekatID")) OrElse broj(z("Z_DUGUJE")) = 0 OrElse (z.Table.Columns.Contains("Z_FAKTURA_ID") AndAlso broj(z("Z_FAKTURA_ID")) <> 0) Then Continue For
                        Else
                            Dim datum = CDate(z("Z_DATUM")).Date
                            If s(z("Z_ObjekatID")) <> s(vrijednost("ObjekatID")) OrElse (posjetaId > 0 AndAlso CInt(z("Z_POSS_ID")) <> posjetaId) OrElse (vrsta <> -1 AndAlso CInt(z("Z_SOURCE")) <> vrsta) OrElse
                               datum < CDate(vrijednost("Datum")).Date OrElse datum > CDate(vrijednost("DoDatum")).Date Then Continue For
                        End If
                        Dim red = t.NewRow()
                        For i = 0 To z.Table.Columns.Count - 1
                            red(i) = z(i)
                        Next
                        red("OBJEKATID") = z("Z_ObjekatID")
                        Dim p = posjeta(z("Z_POSS_ID"))
                        If p IsNot Nothing Then
                            For Each k In {"POSS_OSOBAIME", "POSS_OSOBAID", "POSS_FIRMAID", "POSS_AGENCIJAID", "POSS_GRUPAID", "POSS_SOB_ID", "POSS_STATUSSTAVKE"}
                                red(k) = p(k)
                            Next
                            red("Subject") = p("POSS_OSOBAIME")
                            red("POG_NAZIV") = redovi("Events").Where(Function(x) s(x("POG_ID")) = s(p("POSS_GRUPAID"))).Select(Function(x) s(x("POG_NAZIV"))).FirstOrDefault()
                            red("Soba") = sobe.Where(Function(x) s(x("ID")) = s(p("POSS_SOB_ID"))).Select(Function(x) s(x("Broj"))).FirstOrDefault()
                        End If
                        Dim a = artikli.FirstOrDefault(Function(x) s(x("ART_SIFRA")) = s(z("Z_SIFRA")))
                        If a IsNot Nothing Then red("Naziv") = a("ART_NAZIV") : red("JM") = a("ART_JM")
                        red("NP_NAZIV") = nacini.Where(Function(x) s(x(0)) = s(z("Z_NP_ID"))).Select(Function(x) s(x("NP_NAZIV"))).FirstOrDefault()
                        t.Rows.Add(red)
                    Next
                    odgovor.Tables.Add(t)
                Case "Fakture_GetSaldo"
                    ' The buyer's stays: what was charged less what was paid (Kartica), and what was paid at the cash desk (Blagajna).
                    Dim linije = linijePartnera(s(vrijednost("Kupac")))
                    izlaz("Kartica") = linije.Sum(Function(z) broj(z("Z_DUGUJE")) - broj(z("Z_POTRAZUJE")))
                    izlaz("Blagajna") = linije.Sum(Function(z) broj(z("Z_POTRAZUJE")))
                    izlaz("") = ""
                    Return izlaz
                Case "Fakture_NovaFaktura"
                    ' An invoice of the warehouse and kind sent to the buyer (next number of the warehouse and kind), a line per journal
                    ' line sent (its service, quantity, price and amount), kept as the goods documents (Roba.vb); the lines are marked invoiced.
                    Dim ds = Kept(firma, "Robno", True)
                    Dim zag = RobnaTabela(ds, "tblRMZag"), sta = RobnaTabela(ds, "tblRMSta")
                    Dim id = NajveciId(ds) + 1
                    Dim z = zag.NewRow()
                    z("RMZ_ID") = id : z("RMZ_SKLADISTE") = vrijednost("SkladID") : z("RMZ_VD") = vrijednost("VD") : z("RMZ_PARTNER") = vrijednost("Kupac") : z("RMZ_DATDOK") = Today : z("RMZ_DPO") = vrijednost("DPO")
                    z("RMZ_DOK") = (zag.Rows.Cast(Of DataRow)().Where(Function(r) s(r("RMZ_SKLADISTE")) = s(vrijednost("SkladID")) AndAlso s(r("RMZ_VD")) = s(vrijednost("VD"))).Count() + 1).ToString("000000")
                    zag.Rows.Add(z)
                    Dim jt = Kept(firma, "Zurnal", True).Tables(0)
                    If Not jt.Columns.Contains("Z_FAKTURA_ID") Then jt.Columns.Add("Z_FAKTURA_ID", GetType(Integer))
                    For Each l As DataRow In CType(vrijednost("StaDS"), DataSet).Tables(0).Rows
                        Dim r = sta.NewRow()
                        r("RMS_ID") = NajveciId(ds) + 1 : r("RMZ_ID") = id : r("RMS_SIFRA") = l("Z_SIFRA") : r("RMS_IZLAZ") = l("Z_KOL") : r("RMS_MPC") = l("Z_CIJENA") : r("RMS_IZLAZMPV") = l("Z_DUGUJE")
                        sta.Rows.Add(r)
                        For Each j In jt.Select("Z_ID = " & CInt(l("Z_ID")))
                            j("Z_FAKTURA_ID") = id
                        Next
                    Next
                    izlaz("") = id
                    Return izlaz
                Case "Zurnal_Knjizi", "PovratNaloga_Execute"
                    ' The posting of the property's journal of the day to the ledger: its lines marked with the order (kind, number, date);
                    ' the take-back clears the marks of the order's lines.
                    Dim jt = Kept(firma, "Zurnal", True).Tables(0)
                    For Each k In {"Z_VN", "Z_NALOG", "Z_DATNALOG"}.Where(Function(x) Not jt.Columns.Contains(x))
                        jt.Columns.Add(k, If(k = "Z_DATNALOG", GetType(Date), GetType(String)))
                    Next
                    For Each z As DataRow In jt.Rows
                        If op.Name = "Zurnal_Knjizi" AndAlso s(z("Z_ObjekatID")) = s(vrijednost("ObjekatID")) AndAlso CDate(z("Z_DATUM")).Date = CDate(vrijednost("Datum")).Date Then
                            z("Z_VN") = vrijednost("VN") : z("Z_NALOG") = vrijednost("Nalog") : z("Z_DATNALOG") = CDate(vrijednost("DatNalog")).Date
                        ElseIf op.Name = "PovratNaloga_Execute" AndAlso s(z("Z_VN")) = s(vrijednost("VN")) AndAlso s(z("Z_NALOG")) = s(vrijednost("NALOG")) Then
                            z("Z_VN") = DBNull.Value : z("Z_NALOG") = DBNull.Value : z("Z_DATNALOG") = DBNull.Value
                        End If
                    Next
                    izlaz("") = ""
                    Return izlaz
                Case "PovratNaloga_PopulateLV"
                    ' The orders the property's journal was posted with in the year: kind, number, date, debit and credit.
                    Dim t = odgovor.Tables.Add("Nalozi")
                    t.Columns.Add("Z_VN") : t.Columns.Add("Z_NALOG") : t.Columns.Add("Z_DATNALOG", GetType(Date)) : t.Columns.Add("DUGUJE", GetType(Decimal)) : t.Columns.Add("POTRAZUJE", GetType(Decimal))
                    For Each g In zurnal.Where(Function(z) z.Table.Columns.Contains("Z_VN") AndAlso s(z("Z_VN")) <> "" AndAlso s(z("Z_ObjekatID")) = s(vrijednost("ObjekatID")) AndAlso CDate(z("Z_DATNALOG")).Year = CInt(vrijednost("Godina"))).GroupBy(Function(z) s(z("Z_VN")) & "|" & s(z("Z_NALOG")))
                        t.Rows.Add(g.First()("Z_VN"), g.First()("Z_NALOG"), g.First()("Z_DATNALOG"), g.Sum(Function(z) broj(z("Z_DUGUJE"))), g.Sum(Function(z) broj(z("Z_POTRAZUJE"))))
                    Next
                Case "Izvjestaj_PoNacionalnosti"
                    ' The guests by their country (kind 0, the stays): arrivals in the period (F4) and the nights of the stays in it (F5).
                    Dim t = odgovor.Tables.Add("DTFields5Group")
                    For Each k In {"GRUPA", "F1", "F2", "F3"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("F4", GetType(Decimal)) : t.Columns.Add("F5", GetType(Decimal))
                    Dim od = CDate(vrijednost("OdDat")).Date, doDana = CDate(vrijednost("DoDat")).Date.AddDays(1)
                    Dim drzave = redovi("Drzave")
                    For Each g In posjete.Where(Function(p) CShort(vrijednost("Vrsta")) = 0 AndAlso dan(p, "POSS_ODBOR", "POSS_ODREZ").Date < doDana AndAlso dan(p, "POSS_DOBOR", "POSS_DOREZ").Date > od).GroupBy(Function(p) s(p("POSS_DRZAVAID")))
                        Dim ime = drzave.Where(Function(x) s(x("DRZAVA_ID")) = g.Key).Select(Function(x) s(x("DR_IME"))).FirstOrDefault()
                        t.Rows.Add("", ime, "", "", g.Count(Function(p) dan(p, "POSS_ODBOR", "POSS_ODREZ").Date >= od),
                                   g.Sum(Function(p) Math.Max(0, (New Date(Math.Min(doDana.Ticks, dan(p, "POSS_DOBOR", "POSS_DOREZ").Date.Ticks)) - New Date(Math.Max(od.Ticks, dan(p, "POSS_ODBOR", "POSS_ODREZ").Date.Ticks))).Days)))
                    Next
                Case "Sobe_PopulateGrid"
                    ' The property's rooms as kept, also under the names the room change reads: id, number, type and category with their names.
                    Dim sveSobe = Kept(firma, "Sobe", False)
                    Dim t = If(sveSobe Is Nothing OrElse sveSobe.Tables.Count = 0, New DataTable("Sobe"), sveSobe.Tables(0).Clone())
                    For Each k In {"SOB_ID", "SOB_BROJ", "SOB_TIPID", "SOB_KATEGORIJAID", "SOT_NAZIV", "SOK_NAZIV"}
                        t.Columns.Add(k)
                    Next
                    Dim ime = Function(porodica As String, id As Object) redovi(porodica).Where(Function(x) s(x(0)) = s(id)).Select(Function(x) s(x(1))).FirstOrDefault()
                    For Each r In sobe.Where(Function(x) s(x("ObjekatID")) = s(vrijednost("ObjekatID")))
                        Dim n = t.NewRow()
                        For Each c As DataColumn In r.Table.Columns
                            If t.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = r(c)
                        Next
                        n("SOB_ID") = r("ID") : n("SOB_BROJ") = r("Broj") : n("SOB_TIPID") = r("Tip") : n("SOB_KATEGORIJAID") = r("Kat")
                        n("SOT_NAZIV") = ime("TipoviSoba", r("Tip")) : n("SOK_NAZIV") = ime("KategorijeSoba", r("Kat"))
                        t.Rows.Add(n)
                    Next
                    odgovor.Tables.Add(t)
                Case "FrontDesk_PromjenaSobe"
                    ' The stay (PosiljalacID) moved to the property's room CurrValue, of that room's type and category; no such room: the message.
                    Dim soba = sobe.FirstOrDefault(Function(x) s(x("ID")) = s(vrijednost("CurrValue")))
                    Dim p = posjeta(vrijednost("PosiljalacID"))
                    If soba Is Nothing OrElse p Is Nothing Then
                        izlaz("sMessage") = "Soba " & s(vrijednost("CurrValue")) & " ne postoji."
                        izlaz("") = 0
                        Return izlaz
                    End If
                    p("POSS_SOB_ID") = soba("ID") : p("POSS_SOB_TIP") = soba("Tip") : p("POSS_SOB_KAT") = soba("Kat")
                    izlaz("") = CInt(p("POSS_ID"))
                    Return izlaz
                Case "FrontDesk_CheckoutGost", "FrontDesk_CheckoutSoba", "FrontDesk_CheckoutFirma", "FrontDesk_CheckoutGrupa"
                    ' The checked-in stays (status 2) of the guest's stay, the room, the company or the group checked out (status 3): they leave today at the hotel's end time (a stay that came today after it: when it came).
                    Dim polje = New Dictionary(Of String, String()) From {{"FrontDesk_CheckoutGost", {"POSS_ID", "PossID"}}, {"FrontDesk_CheckoutSoba", {"POSS_SOB_ID", "TekucaSobaID"}},
                                                                           {"FrontDesk_CheckoutFirma", {"POSS_FIRMAID", "TekucaFirmaID"}}, {"FrontDesk_CheckoutGrupa", {"POSS_GRUPAID", "TekucaGrupaID"}}}(op.Name)
                    Dim odlazak As Date
                    If Not Date.TryParse(Today.ToString("yyyy-MM-dd") & " " & s(vrijednost("TimeEnd")), odlazak) Then odlazak = Today
                    For Each p In redovi("Posjete").Where(Function(x) CInt(broj(x("POSS_STATUSSTAVKE"))) = 2 AndAlso s(x(polje(0))) = s(vrijednost(polje(1))))
                        p("POSS_STATUSSTAVKE") = 3 : p("POSS_CHECKOUT") = True : p("POSS_DOBOR") = If(odlazak < dan(p, "POSS_ODBOR", "POSS_ODREZ"), dan(p, "POSS_ODBOR", "POSS_ODREZ"), odlazak)
                    Next
                    izlaz("") = ""
                    Return izlaz
                Case "Zurnal_PromjeniGrupu"
                    ' The group (event) of the stay of the journal line.
                    Dim z = zurnal.FirstOrDefault(Function(x) s(x("Z_ID")) = s(vrijednost("ZID")))
                    Dim p = If(z Is Nothing, Nothing, posjeta(z("Z_POSS_ID")))
                    If p IsNot Nothing Then p("POSS_GRUPAID") = vrijednost("GrupaID")
                    izlaz("") = ""
                    Return izlaz
                Case "Zurnal_PromjeniStatusFaktura", "Zurnal_PromjeniStatusVišeFaktura"
                    ' The invoice the journal line (or each line of the list ZIDs) is marked with.
                    Dim jt = Kept(firma, "Zurnal", True).Tables(0)
                    If Not jt.Columns.Contains("Z_FAKTURA_ID") Then jt.Columns.Add("Z_FAKTURA_ID", GetType(Integer))
                    Dim ids = If(op.Name = "Zurnal_PromjeniStatusFaktura", {s(vrijednost("ZID"))}, s(vrijednost("ZIDs")).Split(","c))
                    For Each z As DataRow In jt.Rows
                        If ids.Contains(s(z("Z_ID"))) Then z("Z_FAKTURA_ID") = vrijednost("FakturaID")
                    Next
                    izlaz("") = ""
                    Return izlaz
                Case "Folio_SaldoKonta"
                    ' The balance of the property's journal lines of the guest (0), group (1), company (2), agency (3) or room (4) of their stays.
                    Dim kljuc = {({"POSS_OSOBAID", "GostID"}), ({"POSS_GRUPAID", "GrupaID"}), ({"POSS_FIRMAID", "Firma_ID"}), ({"POSS_AGENCIJAID", "AgencijaID"}), ({"POSS_SOB_ID", "SobaID"})}(CInt(vrijednost("Vrsta")))
                    Dim linije = zurnal.Where(Function(z)
                                                  Dim p = posjeta(z("Z_POSS_ID"))
                                                  Return p IsNot Nothing AndAlso s(z("Z_ObjekatID")) = s(vrijednost("ObjekatID")) AndAlso s(p(kljuc(0))) = s(vrijednost(kljuc(1)))
                                              End Function).ToList()
                    Dim duguje = linije.Sum(Function(z) broj(z("Z_DUGUJE"))), potrazuje = linije.Sum(Function(z) broj(z("Z_POTRAZUJE")))
                    izlaz("") = String.Format(Globalization.CultureInfo.InvariantCulture, "Duguje: {0:0.00}  Potrazuje: {1:0.00}  Saldo: {2:0.00}", duguje, potrazuje, duguje - potrazuje)
                    Return izlaz
                Case "Posjete_getSaldo"
                    ' What the partner owes: its stays' journal debit less their credit.
                    izlaz("") = linijePartnera(s(vrijednost("PartnerID"))).Sum(Function(z) broj(z("Z_DUGUJE")) - broj(z("Z_POTRAZUJE")))
                    Return izlaz
                Case "Blagajna_PopulateRepositoryNacinPlacanja"
                    ' The kept ways of payment: id (VM), name (DM, NP_NAZIV).
                    Dim t = odgovor.Tables.Add("NacinPlacanja")
                    t.Columns.Add("VM", GetType(Integer)) : t.Columns.Add("DM") : t.Columns.Add("NP_NAZIV")
                    For Each r In redovi("NaciniPlacanja")
                        t.Rows.Add(r("NP_ID"), r("NP_NAZIV"), r("NP_NAZIV"))
                    Next
                Case "Folio_PopulateGCGosti"
                    ' The partners of the stays (guest or company): code (KONTO) and name.
                    Dim t = odgovor.Tables.Add("Gosti")
                    t.Columns.Add("KONTO") : t.Columns.Add("NAZIV")
                    Dim partneri = redovi("Partneri")
                    For Each k In redovi("Posjete").SelectMany(Function(p) {s(p("POSS_OSOBAID")), s(p("POSS_FIRMAID"))}).Where(Function(x) x <> "").Distinct().OrderBy(Function(x) x)
                        t.Rows.Add(k, partneri.Where(Function(x) s(x("P_SIFRA")) = k).Select(Function(x) s(x("P_NAZIV"))).FirstOrDefault())
                    Next
                Case "Folio_PopulateFolio"
                    ' The partner's bill: a line per journal line of its stays (date, service, quantity, debit, credit), then the balance.
                    Dim linije = linijePartnera(s(vrijednost("PartnerID"))).OrderBy(Function(z) CDate(z("Z_DATUM"))).ToList()
                    Dim tekst As New Text.StringBuilder(s(vrijednost("PartnerID")) & " " & s(vrijednost("PartnerNaziv")) & vbCrLf)
                    For Each z In linije
                        tekst.AppendLine(String.Join(vbTab, CDate(z("Z_DATUM")).ToShortDateString(), s(z("Z_SIFRA")), s(z("Z_OPIS")), broj(z("Z_KOL")).ToString("0.##"), broj(z("Z_DUGUJE")).ToString("0.00"), broj(z("Z_POTRAZUJE")).ToString("0.00")))
                    Next
                    tekst.Append("Saldo" & vbTab & linije.Sum(Function(z) broj(z("Z_DUGUJE")) - broj(z("Z_POTRAZUJE"))).ToString("0.00"))
                    izlaz("") = tekst.ToString()
                    Return izlaz
            End Select
        End SyncLock
        izlaz("") = odgovor
        Return izlaz
    End Function

End Class
