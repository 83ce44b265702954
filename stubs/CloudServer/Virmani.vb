' Stand-in cloud server: the payment orders' prints and actions, the ledger's imports and postings, the code lists' imports,
' worked out from what the program kept.
' - The payment orders (CloudAlati; family Virmani, tblVirmani of the seed): the print of the ticked orders (Virmani_Print,
'   ALVirmaniReport and its blank form: the kept orders of the ids sent comma-joined, in that order, each with its own
'   columns but the list's tick and type, VI_SELECT, VI_TIPVIRMANA, VI_TIP); the orders made from a payroll
'   (Virmani_KreiranjeIzPlata: for each line of the payroll header sent its worker's cash PLS_CASH to the worker's account
'   P_BANKARACUN, and for each of its deductions the instalment PLO_IZNOSRATE to the creditor PLO_PARTNERID at the
'   account PLO_BROJRACUNA with PLO_POZIVNABROJ, the deduction's PLO_OPIS as the purpose; type 1) and from the contracts
'   for work (Virmani_KreiranjeIzUgovora, the ids sent encrypted: each contract's net UG_NETO to its contractor, bZbirno one
'   order a contractor; type 2) - the two types the program's list keeps from users without the payroll right -, the
'   previous ones of that type removed when asked; the contracts the dialog lists (SolreRel UgovoriOD_PopulateGridVirmana:
'   PLZ_ID the contract's id, MJESEC its payment day, else its date); a subsidies' sheet (Virmani_Import_Subvencije: a row's
'   Racun, VrstaPrihoda and Iznos an order, type 3 as the screen gives an order of no type). Each order is the company's
'   (VI_UPLATIO its name, address and phone, VI_RAC1 its account RacunPlate, as GKKUFKIFForm makes one) with the place,
'   day, tax period and reference sent, the recipient as "name,street,city" of the kept partner.
' - The ledger (CloudGK, family GKStavke): the posting of orders (Knjizi: FIELD1 VN, FIELD2 number, FIELD3 date of each
'   order sent, its kept lines' GKM_KNJIZENO set to bKnjizi); the import of an order's lines from a file
'   (GKNalog_ImportXML, GKNalozi_ImportXLSX: each row's GKM_ columns a new line under the next id, with its year, balance
'   and the account's, partner's and cost unit's names; saBrisanjem removes the kept lines of those orders first) and the
'   check before it (GKNalog_ImportXML_ProvjeraPostojanja: how many lines the order VN, number and year keeps); the
'   collective invoice's posting (CloudRM FakturaZbirna_Knjizi: the buyer's invoices of the period as one document of the
'   order sent, KnjiziZbirnuFakturu below).
' - The partners' debt limits (CloudRMServisi3 Limiti_PopulateGrid: each limit with its partner's balance from the day it
'   holds, as the till's MaksimalniDugPartnera_Preostalo, Kasa.vb) and the month's payroll for the SOX template
'   (CloudAlati NOKIA_Payroll: the kept payroll lines of the year and month with their workers' cards and bases).
' - The code lists (CloudSifrarnici, CloudSifrarnici2): a partner's new code (PromjenaSifre_Partneri, as PodformeVirmanaIArtikala.vb gives
'   an article one: merged into an existing code the old partner goes); the sheets' imports (Partneri_ImportExcel_Novi by
'   P_SIFRA, ObrJed_ImportExcel_Novi by OJ_ID: Nacin 0 adds the rows of new codes, 1 gives the rows kept the values sent,
'   as the import dialog names its choices; ShemeKnjizenja_ImportExcel_Novi: each row a new scheme under the next SH_ID); the
'   partners given a cost unit (ObrJed_DodijeliPartnere: P_OBRJED of the partners sent).
Partial Public Class Store

    ' The columns of a kept payment order that only its list uses: not printed.
    Private Shared ReadOnly VirmanListaKolone As String() = {"VI_SELECT", "VI_TIPVIRMANA", "VI_TIP"}

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Virmani(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim gotovo = New Dictionary(Of String, Object) From {{"", ""}}
        Select Case op.Name
            Case "Virmani_Print"
                Return Procitano(op, ulaz, IspisVirmana(firma, Convert.ToString(ulaz("xNiz"))))
            Case "Virmani_KreiranjeIzPlata"
                SyncLock _lock
                    If CBool(ulaz("bSaBrisanjemPrethodnih")) Then BrisiVirmane(firma, 1)
                    Dim place = PlaceTabele(firma)
                    Dim svrha = "Plata " & CDate(ulaz("poreskiOdDatum")).ToString("MM/yyyy")
                    For Each s In place.Tables("PlateStavke").Select("PLZ_ID = " & CInt(ulaz("zaZagID")), "PLS_ID")
                        Dim radnik = PlataRadnik(firma, s("PLS_RADNIK"))
                        NoviVirman(firma, ulaz, 1, radnik, Tekst(radnik, "P_BANKARACUN"), SSIznos(s, "PLS_CASH"), svrha, Convert.ToString(ulaz("PozivNaBroj")))
                        For Each o In PlataDjeca(place.Tables("Obustave"), s("PLS_ID"))
                            NoviVirman(firma, ulaz, 1, PlataRadnik(firma, o("PLO_PARTNERID")), Tekst(o, "PLO_BROJRACUNA"), SSIznos(o, "PLO_IZNOSRATE"),
                                       (Tekst(o, "PLO_OPIS") & " " & Tekst(radnik, "P_NAZIV")).Trim(), Tekst(o, "PLO_POZIVNABROJ"))
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
            Case "Virmani_KreiranjeIzUgovora"
                Dim ids = Desifrirano(ulaz("xNizUgovora")).Split(","c).Select(Function(s) s.Trim()).ToList()
                SyncLock _lock
                    If CBool(ulaz("bBrisiPrethodne")) Then BrisiVirmane(firma, 2)
                    Dim ugovori = SSRedovi(firma, "UgovoriOD").Where(Function(u) ids.Contains(Convert.ToString(u("UG_ID")))).OrderBy(Function(u) CInt(u("UG_ID")))
                    For Each g In ugovori.GroupBy(Function(u) If(CBool(ulaz("bZbirno")), Tekst(u, "UG_PARTNER"), Convert.ToString(u("UG_ID"))))
                        Dim p = PlataRadnik(firma, g.First()("UG_PARTNER"))
                        NoviVirman(firma, ulaz, 2, p, Tekst(p, "P_BANKARACUN"), g.Sum(Function(u) SSIznos(u, "UG_NETO")),
                                   "Ugovor " & String.Join(", ", g.Select(Function(u) Tekst(u, "UG_BROJ"))), Convert.ToString(ulaz("PozivNaBroj")))
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
            Case "UgovoriOD_PopulateGridVirmana"
                Dim t As New DataTable("UgovoriOD")
                t.Columns.Add("PLZ_ID", GetType(Integer)) : t.Columns.Add("MJESEC", GetType(Date))
                For Each u In SSRedovi(firma, "UgovoriOD").OrderBy(Function(x) CInt(x("UG_ID")))
                    t.Rows.Add(u("UG_ID"), If(IsDBNull(u("UG_DATUMISPLATE")), u("UG_DATUM"), u("UG_DATUMISPLATE")))
                Next
                Dim ds As New DataSet("UgovoriOD")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "Virmani_Import_Subvencije"
                SyncLock _lock
                    For Each r As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        Dim n = NoviVirman(firma, ulaz, 3, Nothing, Convert.ToString(r("Racun")), CDec(VrijednostKolone(r("Iznos"), GetType(Decimal), 0D)), "", "")
                        n("VI_VRSTAP") = Convert.ToString(r("VrstaPrihoda"))
                    Next
                End SyncLock
                Return gotovo
            Case "Knjizi"
                SyncLock _lock
                    Dim gk = Kept(firma, "GKStavke", True).Tables(0)
                    For Each n As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        For Each r In StavkeNalogaGK(gk, Convert.ToString(n("FIELD1")), Convert.ToString(n("FIELD2")), CDate(n("FIELD3")), True)
                            r("GKM_KNJIZENO") = CBool(ulaz("bKnjizi"))
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ulaz("DS")}, {"sMessage", ""}}
            Case "GKNalog_ImportXML_ProvjeraPostojanja"
                SyncLock _lock
                    Dim broj = StavkeNalogaGK(Kept(firma, "GKStavke", True).Tables(0), Convert.ToString(ulaz("VN")), Convert.ToString(ulaz("Nalog")), CDate(ulaz("DatNalog")), False).Count
                    Return New Dictionary(Of String, Object) From {{"", CShort(Math.Min(broj, Short.MaxValue))}}
                End SyncLock
            Case "GKNalog_ImportXML", "GKNalozi_ImportXLSX"
                UvozStavkiGK(firma, CType(ulaz("DS"), DataSet).Tables(0), ulaz.ContainsKey("saBrisanjem") AndAlso CBool(ulaz("saBrisanjem")))
                Return gotovo
            Case "FakturaZbirna_Knjizi"
                Return New Dictionary(Of String, Object) From {{"", KnjiziZbirnuFakturu(firma, ulaz)}}
            Case "PromjenaSifre_Partneri"
                SyncLock _lock
                    Dim t = Kept(firma, "Partneri", True).Tables(0)
                    Dim stari = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(ulaz("StaraSifra")))
                    If stari Is Nothing Then Return New Dictionary(Of String, Object) From {{"", -1}, {"sMessage", "Nema partnera " & Convert.ToString(ulaz("StaraSifra"))}}
                    If CShort(ulaz("UpdatePostojeceg")) = 0 Then stari("P_SIFRA") = Convert.ToString(ulaz("NovaSifra")) Else t.Rows.Remove(stari)
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", 0}, {"sMessage", ""}}
            Case "Partneri_ImportExcel_Novi", "ObrJed_ImportExcel_Novi", "ShemeKnjizenja_ImportExcel_Novi"
                Dim sifrarnik = {({"Partneri", "P_SIFRA"}), ({"ObrJed", "OJ_ID"}), ({"Sheme", Nothing})}(Array.IndexOf({"Partneri", "ObrJed", "ShemeKnjizenja"}, op.Name.Substring(0, op.Name.IndexOf("_"c))))
                UvozSifrarnika(firma, sifrarnik(0), sifrarnik(1), CType(ulaz("DS"), DataSet).Tables(0), CInt(ulaz("Nacin")) <> 0)
                Return gotovo
            Case "Limiti_PopulateGrid"
                ' The partners' debt limits (PartneriLimiti): each kept partner with a limit (P_MAKSIMALNIDUG, of the kind
                ' P_MAXDUGTIP, holding from P_OTISAO, where the partner screen keeps the limit's day), its code, name and types;
                ' used its balance from that day (as the till's MaksimalniDugPartnera_Preostalo, Kasa.vb: no rule names a kind's
                ' own), the rest the limit less it. The kind's name is named nowhere: empty.
                Dim t As New DataTable("Limiti")
                For Each k In {"PARTNER", "PARTNERNAZIV", "PARTNERTIP", "PARTNERTIPPARTNERA", "MAXDUGTIPNAZIV", "MAXDUG", "ISKORISTENO", "OSTALO", "MAXDUGDATUM", "MAXDUGTIP"}
                    t.Columns.Add(k, If({"MAXDUG", "ISKORISTENO", "OSTALO"}.Contains(k), GetType(Decimal), If(k = "MAXDUGDATUM", GetType(Date), GetType(String))))
                Next
                Dim partneri As List(Of DataRow)
                SyncLock _lock
                    partneri = Redovi(Kept(firma, "Partneri", False)).Where(Function(p) KasaIznos(p, "P_MAKSIMALNIDUG") <> 0).OrderBy(Function(p) Tekst(p, "P_SIFRA")).ToList()
                End SyncLock
                For Each p In partneri
                    Dim dan = If(p.Table.Columns.Contains("P_OTISAO"), VrijednostKolone(p("P_OTISAO"), GetType(Date), Nothing), Nothing)
                    Dim od = If(dan Is Nothing, Date.MinValue, CDate(dan).Date)
                    Dim iskoristeno = SaldoPartnera(firma, p("P_SIFRA"), od, Date.MaxValue.Date)
                    t.Rows.Add(Tekst(p, "P_SIFRA"), Tekst(p, "P_NAZIV"), Tekst(p, "P_TIP"), Tekst(p, "P_TIPPARTNERA"), "", KasaIznos(p, "P_MAKSIMALNIDUG"), iskoristeno,
                               KasaIznos(p, "P_MAKSIMALNIDUG") - iskoristeno, If(od = Date.MinValue, CObj(DBNull.Value), od), Tekst(p, "P_MAXDUGTIP"))
                Next
                Dim ds As New DataSet("Limiti")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "NOKIA_Payroll"
                SyncLock _lock
                    Return New Dictionary(Of String, Object) From {{"", NokiaPlate(firma, CInt(ulaz("Godina")), CInt(ulaz("Mjesec")))}, {"sMessage", ""}}
                End SyncLock
            Case "ObrJed_DodijeliPartnere"
                Dim sifre = CType(ulaz("DSPart"), DataSet).Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("P_SIFRA"))).ToList()
                SyncLock _lock
                    Dim t = Kept(firma, "Partneri", True).Tables(0)
                    If Not t.Columns.Contains("P_OBRJED") Then t.Columns.Add("P_OBRJED")
                    For Each p In t.Rows.Cast(Of DataRow)().Where(Function(x) sifre.Contains(Convert.ToString(x("P_SIFRA"))))
                        p("P_OBRJED") = Convert.ToString(ulaz("ObrJed"))
                    Next
                End SyncLock
                Return gotovo
        End Select
        Return Nothing
    End Function

    ''' <summary>The print data of the kept payment orders of the ids sent comma-joined, in that order (table Virmani).</summary>
    Private Function IspisVirmana(firma As String, niz As String) As DataSet
        Dim ispis As New DataSet("Virmani")
        SyncLock _lock
            Dim t = Kept(firma, "Virmani", True).Tables(0)
            Dim v = t.Clone()
            v.TableName = "Virmani"
            For Each id In niz.Split(","c).Select(Function(s) s.Trim())
                Dim r = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("VI_VIRMANID")) = id)
                If r IsNot Nothing Then v.ImportRow(r)
            Next
            For Each k In VirmanListaKolone.Where(Function(x) v.Columns.Contains(x))
                v.Columns.Remove(k)
            Next
            ispis.Tables.Add(v)
        End SyncLock
        Return ispis
    End Function

    ''' <summary>
    ''' The month's payroll as GKNokiaPayrollForm fills the SOX template with it: the kept lines (PlaceSta, Place.vb) of the
    ''' payroll headers of that year and month (PLZ_MJESEC, 800 + the month as PlateExportNokia reads it), each with its
    ''' worker's card. HeadCount: ICOUNT the workers; Totals: BRUTO, NETO and PIO (the employee's pension contribution) of
    ''' the lines; BaseSalary: a line's worker (P_TIPPARTNERA, P_NAZIV, P_OBRJED, P_KOEFPLATE) with its PLS_BRUTO, PLS_NETO;
    ''' Starters and Leavers: the month's workers who came (P_DOSAO) or left (P_OTISAO) in it; GrossMonthly: per base
    ''' (PLOS_VEZA, PLOS_NAZIV of the bases' code list) the month's IZNOS (PRET, named nowhere, 0); AllWT: each line's bases
    ''' as PlateExportNokia lists them, the worker, P_OBRJED, PLOS_VEZA, the base's name and IZNOS.
    ''' </summary>
    Private Function NokiaPlate(firma As String, godina As Integer, mjesec As Integer) As DataSet
        Dim ds As New DataSet("DS")
        Dim tabela = Function(ime As String, kolone As String()) As DataTable
                         Dim t = ds.Tables.Add(ime)
                         For Each k In kolone
                             t.Columns.Add(k, If(k.StartsWith("PLS_") OrElse {"BRUTO", "NETO", "PIO", "P_KOEFPLATE", "IZNOS", "PRET"}.Contains(k), GetType(Decimal),
                                              If(k = "ICOUNT", GetType(Integer), If(k = "P_DOSAO" OrElse k = "P_OTISAO", GetType(Date), GetType(String)))))
                         Next
                         Return t
                     End Function
        Dim radnik = {"P_TIPPARTNERA", "P_NAZIV"}
        Dim broj = tabela("HeadCount", {"ICOUNT"}), ukupno = tabela("Totals", {"BRUTO", "NETO", "PIO"})
        Dim osnovna = tabela("BaseSalary", radnik.Concat({"P_OBRJED", "P_KOEFPLATE", "PLS_BRUTO", "PLS_NETO"}).ToArray())
        Dim dosli = tabela("Starters", radnik.Concat({"P_DOSAO", "P_KOEFPLATE"}).ToArray()), otisli = tabela("Leavers", radnik.Concat({"P_OTISAO"}).ToArray())
        Dim mjesecno = tabela("GrossMonthly", {"PLOS_VEZA", "PLOS_NAZIV", "IZNOS", "PRET"}), sve = tabela("AllWT", radnik.Concat({"P_OBRJED", "PLOS_VEZA", "PLOS_NAZIV", "IZNOS"}).ToArray())
        Dim zaglavlja = SSRedovi(firma, "ObracunPlata").Where(Function(z) KasaIznos(z, "PLZ_GODINA") = godina AndAlso KasaIznos(z, "PLZ_MJESEC") Mod 100 = mjesec).Select(Function(z) Tekst(z, "PLZ_ID")).ToList()
        Dim place = PlaceTabele(firma)
        Dim linije = place.Tables("PlateStavke").Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.Contains(Tekst(s, "PLZ_ID"))).OrderBy(Function(s) Tekst(s, "PLS_RADNIK")).ToList()
        Dim dan = Function(p As DataRow, k As String) VrijednostKolone(If(p IsNot Nothing AndAlso p.Table.Columns.Contains(k), p(k), Nothing), GetType(Date), Nothing)
        Dim uMjesecu = Function(d As Object) d IsNot Nothing AndAlso CDate(d).Year = godina AndAlso CDate(d).Month = mjesec
        Dim osnovice As New List(Of Tuple(Of String, String, Decimal))
        For Each g In linije.GroupBy(Function(s) Tekst(s, "PLS_RADNIK"))
            Dim p = PlataRadnik(firma, g.Key)
            If uMjesecu(dan(p, "P_DOSAO")) Then dosli.Rows.Add(Tekst(p, "P_TIPPARTNERA"), Tekst(p, "P_NAZIV"), dan(p, "P_DOSAO"), KasaIznos(p, "P_KOEFPLATE"))
            If uMjesecu(dan(p, "P_OTISAO")) Then otisli.Rows.Add(Tekst(p, "P_TIPPARTNERA"), Tekst(p, "P_NAZIV"), dan(p, "P_OTISAO"))
            For Each s In g
                osnovna.Rows.Add(Tekst(p, "P_TIPPARTNERA"), Tekst(p, "P_NAZIV"), Tekst(p, "P_OBRJED"), KasaIznos(p, "P_KOEFPLATE"), KasaIznos(s, "PLS_BRUTO"), KasaIznos(s, "PLS_NETO"))
                For Each o In PlataDjeca(place.Tables("Osnovice"), s("PLS_ID"))
                    Dim sifra = Red(firma, "OsnoviceSifrarnik", "PLOS_ID", o("PLOS_ID"))
                    Dim naziv = If(Tekst(o, "PLSO_NAZIV") <> "", Tekst(o, "PLSO_NAZIV"), Tekst(sifra, "PLOS_NAZIV"))
                    sve.Rows.Add(Tekst(p, "P_TIPPARTNERA"), Tekst(p, "P_NAZIV"), Tekst(p, "P_OBRJED"), Tekst(sifra, "PLOS_VEZA"), naziv, KasaIznos(o, "PLSO_IZNOS"))
                    osnovice.Add(Tuple.Create(Tekst(sifra, "PLOS_VEZA"), naziv, KasaIznos(o, "PLSO_IZNOS")))
                Next
            Next
        Next
        broj.Rows.Add(linije.Select(Function(s) Tekst(s, "PLS_RADNIK")).Distinct().Count())
        ukupno.Rows.Add(linije.Sum(Function(s) KasaIznos(s, "PLS_BRUTO")), linije.Sum(Function(s) KasaIznos(s, "PLS_NETO")), linije.Sum(Function(s) KasaIznos(s, "PLS_PIOR_IZNOS")))
        For Each g In osnovice.GroupBy(Function(o) o.Item1 & "|" & o.Item2)
            mjesecno.Rows.Add(g.First().Item1, g.First().Item2, g.Sum(Function(o) o.Item3), 0D)
        Next
        Return ds
    End Function

    ''' <summary>Removes the kept payment orders of a type (the previous ones a creation replaces).</summary>
    Private Sub BrisiVirmane(firma As String, tip As Integer)
        Dim t = Kept(firma, "Virmani", True).Tables(0)
        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("VI_TIPVIRMANA")) = CStr(tip)).ToList()
            t.Rows.Remove(r)
        Next
    End Sub

    ''' <summary>
    ''' A new kept payment order of the company (payer's name, address and phone, its account RacunPlate) to the partner
    ''' (recipient "name,street,city"; Nothing: none named) at the account, of the amount, with the place (sMjesto), day
    ''' (Datum) and tax period (poreskiOdDatum, poreskiDoDatum) the creation sent; its row.
    ''' </summary>
    Private Function NoviVirman(firma As String, ulaz As Dictionary(Of String, Object), tip As Integer, partner As DataRow, racun As String, iznos As Decimal, svrha As String, pnb As String) As DataRow
        Dim t = Kept(firma, "Virmani", True).Tables(0)
        Dim f = Red(firma, "MojaFirma", Nothing, Nothing)
        Dim vrijednost = Function(k As String) If(ulaz.ContainsKey(k) AndAlso ulaz(k) IsNot Nothing AndAlso Not Date.MinValue.Equals(ulaz(k)), ulaz(k), DBNull.Value)
        Dim r = t.NewRow()
        r("VI_VIRMANID") = NajveciId(t.DataSet) + 1
        r("VI_UPLATIO") = String.Join(",", {"FirmaIme", "Adresa", "Tel"}.Select(Function(k) Tekst(f, k)).Where(Function(x) x <> ""))
        Dim grad = If(Tekst(partner, "G_GRADIME") <> "", Tekst(partner, "G_GRADIME"), Tekst(Red(firma, "Gradovi", "GRAD_ID", Tekst(partner, "P_GRADID")), "G_GRADIME"))
        r("VI_PRIM") = If(partner Is Nothing, "", String.Join(",", {Tekst(partner, "P_NAZIV"), Tekst(partner, "P_ULICA"), grad}.Where(Function(x) x <> "")))
        r("VI_SVRHA") = svrha : r("VI_MJESTO") = vrijednost("sMjesto") : r("VI_DATUM") = vrijednost("Datum")
        r("VI_RAC1") = Tekst(f, "RacunPlate") : r("VI_RAC2") = racun : r("VI_KM") = iznos
        r("VI_OD") = vrijednost("poreskiOdDatum") : r("VI_DO") = vrijednost("poreskiDoDatum") : r("VI_PNB") = pnb
        For Each k In {"VI_HITNO", "VI_BPO", "VI_VRSTAU", "VI_VRSTAP", "VI_OPCINA", "VI_BUORG", "VI_TIP"}
            r(k) = ""
        Next
        r("VI_SELECT") = True : r("VI_TIPVIRMANA") = tip
        t.Rows.Add(r)
        Return r
    End Function

    ''' <summary>A value of a sheet or file as a kept column's type (text as the current culture reads it); an empty or unreadable one is prazno.</summary>
    Private Shared Function VrijednostKolone(v As Object, tip As Type, prazno As Object) As Object
        If v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v).Trim() = "" AndAlso tip IsNot GetType(String)) Then Return prazno
        If tip Is GetType(Boolean) AndAlso Not TypeOf v Is Boolean Then Return Convert.ToString(v).Trim() = "1" OrElse String.Equals(Convert.ToString(v).Trim(), "true", StringComparison.OrdinalIgnoreCase)
        Try
            Return Convert.ChangeType(v, tip, Globalization.CultureInfo.CurrentCulture)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Return prazno
        End Try
    End Function

    ''' <summary>The kept ledger lines of an order: its VN and number, of the day's year (naDan False) or of that day.</summary>
    Private Shared Function StavkeNalogaGK(gk As DataTable, vn As String, nalog As String, datum As Date, naDan As Boolean) As List(Of DataRow)
        Return gk.Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(r("GKM_VN")) = vn AndAlso Convert.ToString(r("GKM_NALOG")) = nalog AndAlso Not IsDBNull(r("GKM_DATNALOG")) AndAlso
                                                   If(naDan, CDate(r("GKM_DATNALOG")).Date = datum.Date, CDate(r("GKM_DATNALOG")).Year = datum.Year)).ToList()
    End Function

    ''' <summary>
    ''' Each row of an order's file a new kept ledger line (family GKStavke) under the next id: its GKM_ columns, the year,
    ''' the balance, unposted, with the account's name and type, the partner's and the cost unit's names; saBrisanjem first
    ''' removes the kept lines of the orders the rows name.
    ''' </summary>
    Private Sub UvozStavkiGK(firma As String, uvoz As DataTable, saBrisanjem As Boolean)
        SyncLock _lock
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            Dim redovi = uvoz.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
            If saBrisanjem Then
                For Each n In redovi.Select(Function(r) Tuple.Create(Convert.ToString(r("GKM_VN")), Convert.ToString(r("GKM_NALOG")), CDate(VrijednostKolone(r("GKM_DATNALOG"), GetType(Date), Date.MinValue)))).Distinct().ToList()
                    For Each r In StavkeNalogaGK(gk, n.Item1, n.Item2, n.Item3, False)
                        gk.Rows.Remove(r)
                    Next
                Next
            End If
            Dim sljedeci = NajveciId(gk.DataSet)
            For Each r In redovi
                Dim n = gk.NewRow()
                For Each c As DataColumn In uvoz.Columns
                    If c.ColumnName <> "GKM_ID" AndAlso gk.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = VrijednostKolone(r(c), gk.Columns(c.ColumnName).DataType, DBNull.Value)
                Next
                sljedeci += 1
                n("GKM_ID") = sljedeci
                If Not IsDBNull(n("GKM_DATNALOG")) Then n("GKM_GODINA") = CShort(CDate(n("GKM_DATNALOG")).Year)
                For Each k In {"GKM_DUGUJE", "GKM_POTRAZUJE", "GKM_PDVOSNOVICAULAZ", "GKM_PDVOSNOVICAIZLAZ", "GKM_PDVIZNOS"}.Where(Function(x) IsDBNull(n(x)))
                    n(k) = 0D
                Next
                n("GKM_SALDO") = CDec(n("GKM_DUGUJE")) - CDec(n("GKM_POTRAZUJE"))
                n("GKM_KNJIZENO") = False : n("GKM_DATUM_VRIJEME") = Date.Now
                Dim konto = Red(firma, "Konta", "K_KONTO", n("GKM_KONTO"))
                n("K_OPISKONTA") = Tekst(konto, "K_OPISKONTA") : n("K_TIPKONTA") = Tekst(konto, "K_TIPKONTA")
                n("PARTNER") = Tekst(Red(firma, "Partneri", "P_SIFRA", n("GKM_PARTNER")), "P_NAZIV")
                n("ObrJedNaziv") = Tekst(Red(firma, "ObrJed", "OJ_ID", n("GKM_OBRJED")), "OJ_NAZIV")
                gk.Rows.Add(n)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' A sheet's rows kept in a code list (its family's first table, a column for each the sheet has): by the key column,
    ''' the rows of a new key are added ("Append/Dodaj nove", the import dialog's Nacin 0), or with samoPostojeci the rows
    ''' kept of that key take the values sent ("Update/Ažuriraj postojeće", 1); without a key each row is added under the
    ''' next id.
    ''' </summary>
    Private Sub UvozSifrarnika(firma As String, porodica As String, kljuc As String, uvoz As DataTable, samoPostojeci As Boolean)
        SyncLock _lock
            Dim t = Kept(firma, porodica, True).Tables(0)
            For Each c As DataColumn In uvoz.Columns.Cast(Of DataColumn)().Where(Function(x) Not t.Columns.Contains(x.ColumnName))
                t.Columns.Add(c.ColumnName, c.DataType)
            Next
            For Each r In uvoz.Rows.Cast(Of DataRow)().Where(Function(x) x.RowState <> DataRowState.Deleted)
                Dim postojeci = If(kljuc Is Nothing, Nothing, t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(kljuc)).Trim() = Convert.ToString(r(kljuc)).Trim()))
                If kljuc IsNot Nothing AndAlso (postojeci Is Nothing) = samoPostojeci Then Continue For
                Dim n = If(postojeci, t.NewRow())
                For Each c As DataColumn In uvoz.Columns
                    n(c.ColumnName) = VrijednostKolone(r(c), t.Columns(c.ColumnName).DataType, DBNull.Value)
                Next
                If kljuc Is Nothing Then n(0) = NajveciId(t.DataSet) + 1
                If postojeci Is Nothing Then t.Rows.Add(n)
            Next
        End SyncLock
    End Sub


    ''' <summary>
    ''' The collective invoice's posting (FakturaZbirna_Knjizi): the lines of the buyer's invoices (kinds 21-23) of the chosen
    ''' warehouses dated in the period (of the chosen groups; none when the buyer's type is not among the quoted types sent)
    ''' as one document Dok of the order VN, number and day sent: the buyer's account (KontoKupca, else the company's
    ''' KontoKupacBHPravno) debited with the gross, carrying the VAT book KIFKupca, base and tax, due on DPO; credited the
    ''' transit account when one is sent (KontoKupcaPrelazni) with the gross, else each article's income account with its
    ''' lines' net and the output VAT account with the tax (as Knjizenje.vb posts an invoice); the invoices marked posted.
    ''' UpdateFakturePrelazni is not read (its rule is named nowhere). The answer: "" done, else why not.
    ''' </summary>
    Private Function KnjiziZbirnuFakturu(firma As String, ulaz As Dictionary(Of String, Object)) As String
        Dim poslano = Function(k As String) Convert.ToString(ulaz(k)).Trim()
        Dim lista = Function(k As String) poslano(k).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
        Dim sklad = lista("NizSkladista"), grupe = lista("NizGrupa"), tipovi = lista("xNizTipovaPrimalaca")
        Dim od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date, datNalog = CDate(ulaz("DatNalog")).Date
        SyncLock _lock
            If tipovi.Count > 0 AndAlso Not tipovi.Contains(Tekst(Red(firma, "Partneri", "P_SIFRA", poslano("Partner")), "P_TIPPARTNERA")) Then Return "Nema faktura"
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(z) {"21", "22", "23"}.Contains(Tekst(z, "RMZ_VD")) AndAlso Tekst(z, "RMZ_PARTNER") = poslano("Partner") AndAlso
                                                                                  sklad.Contains(Tekst(z, "RMZ_SKLADISTE")) AndAlso Not IsDBNull(z("RMZ_DATDOK")) AndAlso CDate(z("RMZ_DATDOK")).Date >= od AndAlso CDate(z("RMZ_DATDOK")).Date <= doDat).ToList()
            Dim ids = zag.Select(Function(z) Tekst(z, "RMZ_ID")).ToList()
            Dim grupa = Function(s As DataRow) Tekst(Red(firma, "Artikli", "ART_SIFRA", s("RMS_SIFRA")), "ART_GRUPA")
            Dim linije = RobnaTabela(robno, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) ids.Contains(Tekst(s, "RMZ_ID")) AndAlso (grupe.Count = 0 OrElse grupe.Contains(grupa(s)))).ToList()
            If linije.Count = 0 Then Return "Nema faktura"
            Dim neto = linije.Sum(Function(s) SSIznos(s, "RMS_IZLAZVPV")), porez = linije.Sum(Function(s) SSIznos(s, "RMS_IZLAZPOREZV"))
            Dim firmaRed = Red(firma, "MojaFirma", Nothing, Nothing)
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            Dim dodaj = Function(konto As String, duguje As Decimal, potrazuje As Decimal) As DataRow
                            Dim n = gk.NewRow()
                            n("GKM_ID") = NajveciId(gk.DataSet) + 1 : n("GKM_VN") = poslano("VN") : n("GKM_NALOG") = poslano("Nalog") : n("GKM_DATNALOG") = datNalog : n("GKM_GODINA") = CShort(datNalog.Year)
                            n("GKM_KONTO") = konto : n("GKM_PROTUKONTO") = "" : n("GKM_OBRJED") = poslano("ObrJed") : n("GKM_PARTNER") = poslano("Partner") : n("GKM_GRADID") = 0
                            n("GKM_OPIS") = poslano("Dok") : n("GKM_DOK") = poslano("Dok") : n("GKM_DATDOK") = datNalog : n("GKM_DPO") = CDate(ulaz("DPO")).Date
                            n("GKM_DUGUJE") = duguje : n("GKM_POTRAZUJE") = potrazuje : n("GKM_SALDO") = duguje - potrazuje
                            n("GKM_PDVKNJIGA") = 0 : n("GKM_PDVOSNOVICAULAZ") = 0D : n("GKM_PDVOSNOVICAIZLAZ") = 0D : n("GKM_PDVIZNOS") = 0D : n("GKM_DPDV") = 0D
                            n("GKM_VRSTAUNOSA") = 0 : n("GKM_KNJIZENO") = True : n("GKM_DATUM_VRIJEME") = Date.Now
                            Dim k = Red(firma, "Konta", "K_KONTO", konto)
                            n("K_OPISKONTA") = Tekst(k, "K_OPISKONTA") : n("K_TIPKONTA") = Tekst(k, "K_TIPKONTA")
                            n("PARTNER") = Tekst(Red(firma, "Partneri", "P_SIFRA", poslano("Partner")), "P_NAZIV") : n("PROTUKONTO") = ""
                            gk.Rows.Add(n)
                            Return n
                        End Function
            Dim kupac = dodaj(If(poslano("KontoKupca") <> "", poslano("KontoKupca"), Tekst(firmaRed, "KontoKupacBHPravno")), neto + porez, 0D)
            kupac("GKM_PDVKNJIGA") = CShort(Val(poslano("KIFKupca"))) : kupac("GKM_PDVOSNOVICAIZLAZ") = neto : kupac("GKM_PDVIZNOS") = porez
            If poslano("KontoKupcaPrelazni") <> "" Then
                dodaj(poslano("KontoKupcaPrelazni"), 0D, neto + porez)
            Else
                For Each prihod In linije.GroupBy(Function(s) Tekst(Red(firma, "Artikli", "ART_SIFRA", s("RMS_SIFRA")), "ART_USLUGEPRIHOD"))
                    dodaj(prihod.Key, 0D, prihod.Sum(Function(s) SSIznos(s, "RMS_IZLAZVPV")))
                Next
                If porez <> 0 Then dodaj(Tekst(firmaRed, "KontoIzlazniPDV"), 0D, porez)
            End If
            For Each z In zag.Where(Function(x) linije.Any(Function(s) Tekst(s, "RMZ_ID") = Tekst(x, "RMZ_ID")))
                z("RMZ_KNJIZENO") = 1 : z("RMZ_VN") = poslano("VN") : z("RMZ_NALOG") = poslano("Nalog") : z("RMZ_DATNALOG") = datNalog
            Next
        End SyncLock
        Return ""
    End Function

End Class
