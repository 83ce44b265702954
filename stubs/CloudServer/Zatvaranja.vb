' Stand-in cloud server: the closing of partners' documents, computed from the ledger lines the program posted (family
' GKStavke, account types from the saved account plan: 152 customers, 153 suppliers): the due receivables by document
' (DospPotDok ...), the compensations (Kompenzacije_*, kept as family Kompenzacije) and the compensation order
' (GK_KompenzacijskiNalog), the cessions (Cesije_*, kept as family Cesije) and their posting; the yearly forms' data
' (GK_GodisnjiObrasci_Load/_Snimi), the closing screens' partner lists (GK_Rucno_Partneri) and the crafts' check of the posted lines (Obrt_PopulateGrid, Obrt_Update).
Partial Public Class Store

    ''' <summary>A partner's document on one account: the invoice's amount and what the other side closed of it.</summary>
    Private Class OtvorenaStavka
        Public ID As Integer
        Public Konto As String, Partner As String, Dok As String, ObrJed As String, Opis As String
        Public Datum As Date, Dpo As Date
        Public Iznos As Decimal, Zatvoreno As Decimal
    End Class

    ''' <summary>
    ''' The documents of the partner accounts of a type up to a day (each partner and account apart): the invoices are the
    ''' debit of a customer account, the credit of a supplier account, the other side pays. Chronologically the payments
    ''' close the oldest invoices first (a payment left over is a row of its own, amount 0); else each document number
    ''' closes itself. A line's due day is its DPO, else its document's date.
    ''' </summary>
    Private Function DokumentiPartnera(firma As String, tip As String, naDan As Date, hronoloski As Boolean, uslov As Func(Of DataRow, Boolean)) As List(Of OtvorenaStavka)
        Dim tipovi As New Dictionary(Of String, String)
        Dim tipKonta = Function(r As DataRow) If(tipovi.ContainsKey(Convert.ToString(r("GKM_KONTO"))), tipovi(Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r("K_TIPKONTA")))
        Dim datum = Function(r As DataRow) CDate(If(IsDBNull(r("GKM_DATDOK")), r("GKM_DATNALOG"), r("GKM_DATDOK"))).Date
        Dim stavke = Knjizenja(firma, tipovi).Where(Function(r) tipKonta(r) = tip AndAlso Convert.ToString(r("GKM_PARTNER")) <> "" AndAlso CDate(r("GKM_DATNALOG")).Date <= naDan.Date AndAlso uslov(r)).
                     OrderBy(Function(r) datum(r)).ThenBy(Function(r) CInt(r("GKM_ID"))).ToList()
        Dim racun = Function(r As DataRow) Iznos(r, If(tip = "153", "GKM_POTRAZUJE", "GKM_DUGUJE"))
        Dim uplata = Function(r As DataRow) Iznos(r, If(tip = "153", "GKM_DUGUJE", "GKM_POTRAZUJE"))
        Dim nova = Function(r As DataRow) New OtvorenaStavka With {.ID = CInt(r("GKM_ID")), .Konto = Convert.ToString(r("GKM_KONTO")), .Partner = Convert.ToString(r("GKM_PARTNER")),
                                                                    .Dok = Convert.ToString(r("GKM_DOK")), .ObrJed = Convert.ToString(r("GKM_OBRJED")), .Opis = Convert.ToString(r("GKM_OPIS")), .Datum = datum(r),
                                                                    .Dpo = If(IsDBNull(r("GKM_DPO")), datum(r), CDate(r("GKM_DPO")).Date)}
        Dim lista As New List(Of OtvorenaStavka)
        For Each g In stavke.GroupBy(Function(r) Convert.ToString(r("GKM_PARTNER")) & "|" & Convert.ToString(r("GKM_KONTO")))
            If hronoloski Then
                Dim placeno = g.Sum(Function(r) uplata(r))
                For Each r In g.Where(Function(x) racun(x) <> 0D)
                    Dim s = nova(r)
                    s.Iznos = racun(r) : s.Zatvoreno = Math.Min(placeno, s.Iznos) : placeno -= s.Zatvoreno
                    lista.Add(s)
                Next
                If placeno > 0D Then
                    Dim s = nova(g.Last(Function(x) uplata(x) <> 0D))
                    s.Zatvoreno = placeno
                    lista.Add(s)
                End If
            Else
                For Each d In g.GroupBy(Function(r) Convert.ToString(r("GKM_DOK")))
                    Dim s = nova(d.First())
                    s.Iznos = d.Sum(Function(r) racun(r)) : s.Zatvoreno = d.Sum(Function(r) uplata(r))
                    lista.Add(s)
                Next
            End If
        Next
        Return lista
    End Function

    ''' <summary>
    ''' The partners a list sent encrypted names (Store.SifreIzListe): every partner for the program's "SviSveSva", else only
    ''' the quoted codes (none for an empty list).
    ''' </summary>
    Private Shared Function IzabraniPartneri(poslano As Object) As Func(Of String, Boolean)
        If Desifrirano(poslano) = "SviSveSva" Then Return Function(p) True
        Dim sifre = SifreIzListe(poslano)
        Return Function(p) sifre.Contains(p)
    End Function

    ''' <summary>
    ''' GK_AnalizaRizikaPoGrupama (GKZatvaranjePoGrupama -> AnalizaRizikaGrupeRpt): the customers' (account type 152)
    ''' documents dated in the period and open at its end (per document when isPoDok, else closed chronologically) of the
    ''' partners sent encrypted and of the cost centres sent as their OJ_PLUKASE (comma-joined; "SviSveSva" every one), one
    ''' row a partner: Nedospjelo not yet due at the period's end, Dospjelo1 due 0 to GrupaDo1 days, Dospjelo31 to
    ''' GrupaDo2, Dospjelo61 to GrupaDo3, Dospjelo91 to GrupaDo4, Dospjelo121 more, Ukupno all (the names of
    ''' AnalizaRizikaReport's table).
    ''' </summary>
    Private Function AnalizaRizikaPoGrupama(firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim partneri = IzabraniPartneri(ulaz("xNizPartnera"))
        Dim jedinice = Convert.ToString(ulaz("sNizObrJedPLU")).Split(","c).Select(Function(x) x.Trim()).ToList()
        Dim sveJedinice = jedinice.Contains("SviSveSva")
        Dim ojIds As New List(Of String)
        SyncLock _lock
            Dim oj = Kept(firma, "ObrJed", False)
            If oj IsNot Nothing AndAlso oj.Tables.Count > 0 Then ojIds = oj.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) jedinice.Contains(Tekst(r, "OJ_PLUKASE"))).Select(Function(r) Tekst(r, "OJ_ID")).ToList()
        End SyncLock
        Dim od = CDate(ulaz("odDatuma")).Date, doDat = CDate(ulaz("doDatuma")).Date
        Dim granice = {"GrupaDo1", "GrupaDo2", "GrupaDo3", "GrupaDo4"}.Select(Function(k) CInt(ulaz(k))).ToArray()
        Dim kolone = {"Nedospjelo", "Dospjelo1", "Dospjelo31", "Dospjelo61", "Dospjelo91", "Dospjelo121", "Ukupno"}
        Dim t As New DataTable("DTAnalizaRizika")
        t.Columns.Add("Partner") : t.Columns.Add("PartnerNaziv")
        For Each k In kolone
            t.Columns.Add(k, GetType(Decimal))
        Next
        Dim stavke = DokumentiPartnera(firma, "152", doDat, Not CBool(ulaz("isPoDok")),
                                       Function(r) partneri(Convert.ToString(r("GKM_PARTNER"))) AndAlso (sveJedinice OrElse ojIds.Contains(Convert.ToString(r("GKM_OBRJED")))))
        For Each g In stavke.Where(Function(x) x.Datum >= od AndAlso x.Iznos - x.Zatvoreno <> 0D).GroupBy(Function(x) x.Partner).OrderBy(Function(x) x.Key)
            Dim n = t.NewRow()
            n("Partner") = g.Key : n("PartnerNaziv") = NazivPartnera(firma, g.Key)
            For Each k In kolone
                n(k) = 0D
            Next
            For Each s In g
                Dim dana = CInt((doDat - s.Dpo).TotalDays)
                Dim grupa = If(dana < 0, 0, 1 + granice.Count(Function(x) dana > x))
                n(kolone(grupa)) = CDec(n(kolone(grupa))) + s.Iznos - s.Zatvoreno
                n("Ukupno") = CDec(n("Ukupno")) + s.Iznos - s.Zatvoreno
            Next
            t.Rows.Add(n)
        Next
        Dim odgovor As New DataSet("AnalizaRizika")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMsg", ""}}
    End Function

    ''' <summary>
    ''' The manual closing (GKZatvaranjeManual): GK_Rucno_Racuni the invoices (ID the line's GKM_ID, RACUN, DATUM, DPO, IZNOS,
    ''' ZATVORENO what the payments linked to it pay, OTVORENO) of the partner sent encrypted, only the open ones when asked;
    ''' GK_Rucno_Uplate_Slobodne a partner's payments linked to no invoice, _Vezane those linked to the invoice VezniID (ID,
    ''' RACUN, DATUM, IZNOS, OPIS); GK_Rucno_Update_Vezni links a payment (its GKM_VEZNIID), GK_RazduziVezni unlinks it;
    ''' GK_Rucno_Auto links each free payment, oldest first, to the oldest invoice still open. Nothing for other operations.
    ''' </summary>
    Private Function RucnoZatvaranje(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"GK_Rucno_Racuni", "GK_Rucno_Uplate_Slobodne", "GK_Rucno_Uplate_Vezane", "GK_Rucno_Update_Vezni", "GK_RazduziVezni", "GK_Rucno_Auto"}.Contains(op.Name) Then Return Nothing
        Dim tip = If(ulaz.ContainsKey("isKupci") AndAlso Not CBool(ulaz("isKupci")), "153", "152")
        Dim vezni = Function(r As DataRow) If(IsDBNull(r("GKM_VEZNIID")), 0, CInt(r("GKM_VEZNIID")))
        Dim datum = Function(r As DataRow) CDate(If(IsDBNull(r("GKM_DATDOK")), r("GKM_DATNALOG"), r("GKM_DATDOK"))).Date
        Dim tipovi As New Dictionary(Of String, String)
        Knjizenja(firma, tipovi)
        SyncLock _lock
            Dim gk = Kept(firma, "GKStavke", False)
            Dim tipKonta = Function(r As DataRow) If(tipovi.ContainsKey(Convert.ToString(r("GKM_KONTO"))), tipovi(Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r("K_TIPKONTA")))
            Dim linije = If(gk Is Nothing OrElse gk.Tables.Count = 0, New List(Of DataRow), gk.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) tipKonta(r) = tip).OrderBy(Function(r) datum(r)).ThenBy(Function(r) CInt(r("GKM_ID"))).ToList())
            Dim racun = Function(r As DataRow) Iznos(r, If(tip = "153", "GKM_POTRAZUJE", "GKM_DUGUJE"))
            Dim uplata = Function(r As DataRow) Iznos(r, If(tip = "153", "GKM_DUGUJE", "GKM_POTRAZUJE"))
            Dim placeno = Function(id As Integer) linije.Where(Function(x) vezni(x) = id).Sum(Function(x) uplata(x))
            Dim uplate = Function(uslov As Func(Of DataRow, Boolean))
                             Dim u As New DataTable("Uplate")
                             u.Columns.Add("ID", GetType(Integer)) : u.Columns.Add("RACUN") : u.Columns.Add("DATUM", GetType(Date)) : u.Columns.Add("IZNOS", GetType(Decimal)) : u.Columns.Add("OPIS")
                             For Each r In linije.Where(Function(x) uplata(x) <> 0D AndAlso uslov(x))
                                 u.Rows.Add(r("GKM_ID"), r("GKM_DOK"), datum(r), uplata(r), r("GKM_OPIS"))
                             Next
                             Dim ds As New DataSet("Uplate")
                             ds.Tables.Add(u)
                             Return New Dictionary(Of String, Object) From {{"", ds}}
                         End Function
            Select Case op.Name
                Case "GK_Rucno_Racuni"
                    Dim partneri = IzabraniPartneri(ulaz("xNizPartnera"))
                    Dim t As New DataTable("Racuni")
                    For Each k In {"ID", "RACUN", "DATUM", "DPO", "IZNOS", "ZATVORENO", "OTVORENO"}
                        t.Columns.Add(k, If(k = "ID", GetType(Integer), If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If(k = "RACUN", GetType(String), GetType(Decimal)))))
                    Next
                    For Each r In linije.Where(Function(x) racun(x) <> 0D AndAlso partneri(Convert.ToString(x("GKM_PARTNER"))))
                        Dim zatvoreno = placeno(CInt(r("GKM_ID")))
                        If CBool(ulaz("SamoOtvoreniRacuni")) AndAlso racun(r) - zatvoreno = 0D Then Continue For
                        t.Rows.Add(r("GKM_ID"), r("GKM_DOK"), datum(r), If(IsDBNull(r("GKM_DPO")), datum(r), r("GKM_DPO")), racun(r), zatvoreno, racun(r) - zatvoreno)
                    Next
                    Dim ds As New DataSet("Racuni")
                    ds.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
                Case "GK_Rucno_Uplate_Slobodne"
                    Dim partner = Convert.ToString(ulaz("Partner"))
                    Return uplate(Function(x) Convert.ToString(x("GKM_PARTNER")) = partner AndAlso vezni(x) = 0)
                Case "GK_Rucno_Uplate_Vezane"
                    Return uplate(Function(x) vezni(x) = CInt(ulaz("VezniID")) AndAlso vezni(x) <> 0)
                Case "GK_Rucno_Update_Vezni", "GK_RazduziVezni"
                    Dim r = linije.FirstOrDefault(Function(x) CInt(x("GKM_ID")) = CInt(ulaz("GKMID")))
                    If r IsNot Nothing Then r("GKM_VEZNIID") = If(op.Name = "GK_RazduziVezni", CObj(DBNull.Value), CInt(ulaz("VezniID")))
                    Return New Dictionary(Of String, Object)
                Case Else
                    Dim partner = Convert.ToString(ulaz("Partner"))
                    Dim svoje = linije.Where(Function(x) Convert.ToString(x("GKM_PARTNER")) = partner).ToList()
                    For Each u In svoje.Where(Function(x) uplata(x) <> 0D AndAlso vezni(x) = 0)
                        Dim otvoren = svoje.FirstOrDefault(Function(x) racun(x) <> 0D AndAlso racun(x) - placeno(CInt(x("GKM_ID"))) > 0D)
                        If otvoren Is Nothing Then Exit For
                        u("GKM_VEZNIID") = CInt(otvoren("GKM_ID"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
            End Select
        End SyncLock
    End Function

    Private Function NazivPartnera(firma As String, sifra As String) As String
        SyncLock _lock
            Dim ds = Kept(firma, "Partneri", False)
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse Not ds.Tables(0).Columns.Contains("P_SIFRA") Then Return ""
            Dim r = ds.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = sifra)
            Return If(r Is Nothing, "", Convert.ToString(r("P_NAZIV")))
        End SyncLock
    End Function

    ''' <summary>The table a family of scalar saves keeps (Kompenzacije, Cesije), made with its columns on the first save.</summary>
    Private Function TabelaPorodice(firma As String, porodica As String, kolone As String()) As DataTable
        Dim ds = Kept(firma, porodica, True)
        If ds.Tables.Count = 0 Then
            Dim t = ds.Tables.Add(porodica)
            For Each k In kolone
                t.Columns.Add(k, If(k = "ID" OrElse k = "Tip", GetType(Integer), If(k = "Datum", GetType(Date), If(k = "Iznos", GetType(Decimal), GetType(String)))))
            Next
        End If
        Return ds.Tables(0)
    End Function

    Private Shared ReadOnly KoloneKompenzacija As String() = {"ID", "Partner", "Naziv", "Broj", "Datum", "Iznos", "Napomena", "Stavke"}
    Private Shared ReadOnly KoloneCesija As String() = {"ID", "Broj", "Datum", "Cesus", "Cedent", "Cesionar", "Iznos", "Tip", "KontoPot", "KontoObav", "Napomena", "Nalog"}

    ''' <summary>A partner's documents on customer and supplier accounts as the compensation's items (ID the line's GKM_ID).</summary>
    Private Function StavkeKompenzacije(firma As String, partner As String) As DataTable
        Dim t As New DataTable("Stavke")
        For Each k In {"ID", "KONTO", "VRSTA", "DOK", "DATDOK", "DPO", "IZNOS", "ZATVORENO", "OSTALO"}
            t.Columns.Add(k, If(k = "ID", GetType(Integer), If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If({"IZNOS", "ZATVORENO", "OSTALO"}.Contains(k), GetType(Decimal), GetType(String)))))
        Next
        For Each vrstaKonta In {"152", "153"}
            For Each s In DokumentiPartnera(firma, vrstaKonta, Date.MaxValue, False, Function(r) Convert.ToString(r("GKM_PARTNER")) = partner)
                If s.Iznos - s.Zatvoreno <> 0D Then t.Rows.Add(s.ID, s.Konto, If(vrstaKonta = "152", "Potrazivanje", "Obaveza"), s.Dok, s.Datum, s.Dpo, s.Iznos, s.Zatvoreno, s.Iznos - s.Zatvoreno)
            Next
        Next
        Return t
    End Function

    ''' <summary>Adds one line to the kept ledger lines, with its account's and partner's names (as the journal's save sends them).</summary>
    Private Sub DodajStavkuNaloga(firma As String, gk As DataTable, vn As String, nalog As String, datNalog As Date, konto As String, partner As String, dok As String, opis As String, duguje As Decimal, potrazuje As Decimal)
        Dim n = gk.NewRow()
        n("GKM_ID") = gk.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("GKM_ID"))).DefaultIfEmpty(0).Max() + 1
        n("GKM_VN") = vn : n("GKM_NALOG") = nalog : n("GKM_DATNALOG") = datNalog : n("GKM_GODINA") = CShort(datNalog.Year)
        n("GKM_KONTO") = konto : n("GKM_PARTNER") = partner : n("GKM_DOK") = dok : n("GKM_DATDOK") = datNalog : n("GKM_OPIS") = opis
        n("GKM_DUGUJE") = duguje : n("GKM_POTRAZUJE") = potrazuje
        If gk.Columns.Contains("GKM_SALDO") Then n("GKM_SALDO") = duguje - potrazuje
        Dim kontaDs = Kept(firma, "Konta", False)
        Dim k = If(kontaDs Is Nothing OrElse kontaDs.Tables.Count = 0, Nothing, kontaDs.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("K_KONTO")) = konto))
        If k IsNot Nothing Then n("K_OPISKONTA") = k("K_OPISKONTA") : n("K_TIPKONTA") = Convert.ToString(k("K_TIPKONTA"))
        n("PARTNER") = NazivPartnera(firma, partner)
        gk.Rows.Add(n)
    End Sub

    Private Function Zatvaranja(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudRMServisi6" AndAlso op.Name = "GK_AnalizaRizikaPoGrupama" Then Return AnalizaRizikaPoGrupama(firma, ulaz)
        If op.Contract <> "ICloudGK" Then Return Nothing
        Dim rucno = RucnoZatvaranje(op, firma, ulaz) : If rucno IsNot Nothing Then Return rucno
        Dim tekst = Function(k As String) Convert.ToString(ulaz(k)).Trim()
        Select Case op.Name
            ' The due receivables up to a day (DospPotDokForm): a customer's documents (all customers' when none is given),
            ' or those booked to a cost centre (_MultiPartner); chronological closing unless _NeHronoloski. Only the
            ' documents due by the day with something left open.
            Case "DospPotDok", "DospPotDok_MultiPartner", "DospPotDok_NeHronoloski", "DospPotDok_MultiPartner_NeHronoloski"
                Dim poObrJed = op.Name.Contains("MultiPartner")
                Dim sifra = tekst(If(poObrJed, "ObrJed", "Partner"))
                Dim naDan = CDate(ulaz("NaDan")).Date
                Dim t As New DataTable("DospPotDok")
                For Each k In {"KUPAC", "P_NAZIV", "RACUN", "DATUM", "DPO", "OBRJED", "IZNOS", "ZATVORENO", "OSTALO"}
                    t.Columns.Add(k, If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If({"IZNOS", "ZATVORENO", "OSTALO"}.Contains(k), GetType(Decimal), GetType(String))))
                Next
                Dim stavke = DokumentiPartnera(firma, "152", naDan, Not op.Name.EndsWith("NeHronoloski"),
                                               Function(r) sifra = "" OrElse Convert.ToString(r(If(poObrJed, "GKM_OBRJED", "GKM_PARTNER"))) = sifra)
                For Each s In stavke.Where(Function(x) x.Dpo <= naDan AndAlso x.Iznos - x.Zatvoreno <> 0D).OrderBy(Function(x) x.Partner).ThenBy(Function(x) x.Dpo)
                    t.Rows.Add(s.Partner, NazivPartnera(firma, s.Partner), s.Dok, s.Datum, s.Dpo, s.ObrJed, s.Iznos, s.Zatvoreno, s.Iznos - s.Zatvoreno)
                Next
                Dim odgovor As New DataSet("DospPotDok")
                odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMesage", ""}}

            ' The compensations: the list of a year (0: all), a partner's open items (a new one leaves out the items
            ' already in a kept compensation), one compensation (its values, then its items), save and delete. A save
            ' without an amount takes the lesser of the chosen receivables' and payables' open sums.
            Case "Kompenzacije_Grid", "Cesije_Grid"
                Dim kompenzacije = op.Name.StartsWith("Kompenzacije")
                Dim godina = CInt(ulaz("Godina_0AsAll"))
                SyncLock _lock
                    Dim t = TabelaPorodice(firma, If(kompenzacije, "Kompenzacije", "Cesije"), If(kompenzacije, KoloneKompenzacija, KoloneCesija))
                    Dim lista = t.Clone()
                    For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) godina = 0 OrElse CDate(x("Datum")).Year = godina).OrderBy(Function(x) CDate(x("Datum")))
                        lista.ImportRow(r)
                    Next
                    If kompenzacije Then lista.Columns.Remove("Stavke")
                    Dim odgovor As New DataSet(t.TableName)
                    odgovor.Tables.Add(lista)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}}
                End SyncLock
            Case "Kompenzacije_PartnerRacuni"
                Dim t = StavkeKompenzacije(firma, tekst("Partner"))
                If CBool(ulaz("isNew")) Then
                    SyncLock _lock
                        Dim uzete = TabelaPorodice(firma, "Kompenzacije", KoloneKompenzacija).Rows.Cast(Of DataRow)().SelectMany(Function(x) Convert.ToString(x("Stavke")).Split(","c)).ToList()
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) uzete.Contains(CStr(x("ID")))).ToList()
                            t.Rows.Remove(r)
                        Next
                    End SyncLock
                End If
                Dim odgovor As New DataSet("Kompenzacije")
                odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", If(t.Rows.Count = 0, "Partner " & tekst("Partner") & " nema otvorenih stavki.", "")}}
            Case "Kompenzacije_Load", "Cesije_Load", "Cesije_Print"
                Dim kompenzacije = op.Name.StartsWith("Kompenzacije")
                Dim id = CInt(ulaz("ID"))
                Dim odgovor As New DataSet(If(kompenzacije, "Kompenzacije", "Cesije"))
                Dim partner = "", stavke As String() = {}
                SyncLock _lock
                    Dim t = TabelaPorodice(firma, odgovor.DataSetName, If(kompenzacije, KoloneKompenzacija, KoloneCesija))
                    Dim red = t.Clone()
                    For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("ID")) = id)
                        red.ImportRow(r)
                        If kompenzacije Then partner = CStr(r("Partner")) : stavke = Convert.ToString(r("Stavke")).Split(","c)
                    Next
                    odgovor.Tables.Add(red)
                End SyncLock
                If kompenzacije Then
                    Dim sve = StavkeKompenzacije(firma, partner)
                    Dim izabrane = sve.Clone()
                    For Each r In sve.Rows.Cast(Of DataRow)().Where(Function(x) stavke.Contains(CStr(x("ID"))))
                        izabrane.ImportRow(r)
                    Next
                    odgovor.Tables.Add(izabrane)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", If(odgovor.Tables(0).Rows.Count = 0, "Kompenzacija " & id & " ne postoji.", "")}}
                End If
                ' The cession's print (GKCesijeReport, table CesijeDT): the parties as code and name.
                If op.Name = "Cesije_Print" Then
                    Dim t = odgovor.Tables(0)
                    For Each kolona As DataColumn In t.Columns
                        kolona.ColumnName = kolona.ColumnName.ToUpperInvariant()
                    Next
                    For Each k In {"CESUS", "CEDENT", "CESIONAR"}
                        For Each r As DataRow In t.Rows
                            Dim naziv = NazivPartnera(firma, CStr(r(k)))
                            If naziv <> "" Then r(k) = r(k) & " - " & naziv
                        Next
                    Next
                End If
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
            Case "Kompenzacije_Snimi", "Cesije_Snimi"
                Dim kompenzacije = op.Name.StartsWith("Kompenzacije")
                Dim iznos = CDec(ulaz("Iznos"))
                If kompenzacije AndAlso iznos = 0D Then
                    Dim izabrane = tekst("Niz1").Split(","c)
                    Dim stavke = StavkeKompenzacije(firma, tekst("Partner")).Rows.Cast(Of DataRow)().Where(Function(x) izabrane.Contains(CStr(x("ID")))).ToList()
                    Dim zbir = Function(vrsta As String) stavke.Where(Function(x) CStr(x("VRSTA")) = vrsta).Sum(Function(x) CDec(x("OSTALO")))
                    iznos = Math.Min(zbir("Potrazivanje"), zbir("Obaveza"))
                End If
                SyncLock _lock
                    Dim t = TabelaPorodice(firma, If(kompenzacije, "Kompenzacije", "Cesije"), If(kompenzacije, KoloneKompenzacija, KoloneCesija))
                    Dim id = CInt(ulaz("ID"))
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Not CBool(ulaz("IsNew")) AndAlso CInt(x("ID")) = id)
                    If red Is Nothing Then
                        red = t.NewRow()
                        red("ID") = t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("ID"))).DefaultIfEmpty(0).Max() + 1
                        t.Rows.Add(red)
                    End If
                    For Each k In If(kompenzacije, {"Partner", "Broj", "Napomena"}, {"Broj", "Cesus", "Cedent", "Cesionar", "KontoPot", "KontoObav", "Napomena"})
                        red(k) = tekst(k)
                    Next
                    red("Datum") = CDate(ulaz("Datum")).Date : red("Iznos") = iznos
                    If kompenzacije Then red("Naziv") = NazivPartnera(firma, tekst("Partner")) : red("Stavke") = tekst("Niz1") Else red("Tip") = CInt(ulaz("Tip"))
                    Return New Dictionary(Of String, Object) From {{"", CInt(red("ID"))}}
                End SyncLock
            Case "Kompenzacije_Brisi", "Cesije_Brisi"
                SyncLock _lock
                    Dim t = TabelaPorodice(firma, If(op.Name.StartsWith("Kompenzacije"), "Kompenzacije", "Cesije"), If(op.Name.StartsWith("Kompenzacije"), KoloneKompenzacija, KoloneCesija))
                    For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("ID")) = CInt(ulaz("ID"))).ToList()
                        t.Rows.Remove(r)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", Nothing}}

            ' A cession's posting as an order (VN, number, date as sent): with both accounts the receivable from the
            ' cesus pays the debt to the cesionar (debit KontoObav cesionar, credit KontoPot cesus); with the payables'
            ' account only the debt to the cedent passes to the cesionar; with the receivables' account only the claim on
            ' the cedent passes to the cesus.
            Case "Cesije_Knjizi"
                SyncLock _lock
                    Dim c = TabelaPorodice(firma, "Cesije", KoloneCesija).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("ID")) = CInt(ulaz("ID")))
                    If c Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "Cesija ne postoji."}}
                    If Convert.ToString(c("Nalog")) <> "" Then Return New Dictionary(Of String, Object) From {{"", "Cesija je vec proknjizena na nalog " & CStr(c("Nalog")) & "."}}
                    Dim kontoPot = CStr(c("KontoPot")), kontoObav = CStr(c("KontoObav"))
                    If kontoPot = "" AndAlso kontoObav = "" Then Return New Dictionary(Of String, Object) From {{"", "Cesija nema konta."}}
                    Dim gk = Kept(firma, "GKStavke", True).Tables(0)
                    Dim datNalog = CDate(ulaz("DatNalog")).Date, iznos = CDec(c("Iznos"))
                    Dim opis = If(tekst("Opis") <> "", tekst("Opis"), "Cesija " & CStr(c("Broj")))
                    Dim dug = If(kontoObav <> "", {kontoObav, CStr(c(If(kontoPot <> "", "Cesionar", "Cedent")))}, {kontoPot, CStr(c("Cesus"))})
                    Dim pot = If(kontoPot <> "", {kontoPot, CStr(c(If(kontoObav <> "", "Cesus", "Cedent")))}, {kontoObav, CStr(c("Cesionar"))})
                    DodajStavkuNaloga(firma, gk, tekst("VN"), tekst("Nalog"), datNalog, dug(0), dug(1), CStr(c("Broj")), opis, iznos, 0D)
                    DodajStavkuNaloga(firma, gk, tekst("VN"), tekst("Nalog"), datNalog, pot(0), pot(1), CStr(c("Broj")), opis, 0D, iznos)
                    c("Nalog") = tekst("VN") & "-" & tekst("Nalog")
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                End SyncLock

            ' The compensation order: each partner (of the kind P_TIP sent, "SVI" all) who is owed and owes by the order's
            ' day has the lesser of its customer and supplier balances closed: debit its supplier account, credit its
            ' customer account, as one order (VN, number, date as sent).
            Case "GK_KompenzacijskiNalog"
                Dim datNalog = CDate(ulaz("DatNalog")).Date
                Dim vrsta = tekst("TipPartnera")
                Dim tipovi As New Dictionary(Of String, String)
                Dim stavke = Knjizenja(firma, tipovi).Where(Function(r) Convert.ToString(r("GKM_PARTNER")) <> "" AndAlso CDate(r("GKM_DATNALOG")).Date <= datNalog).ToList()
                Dim tipKonta = Function(r As DataRow) If(tipovi.ContainsKey(Convert.ToString(r("GKM_KONTO"))), tipovi(Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r("K_TIPKONTA")))
                Dim vrstaPartnera = Function(sifra As String) As String
                                        SyncLock _lock
                                            Dim ds = Kept(firma, "Partneri", False)
                                            Dim p = If(ds Is Nothing OrElse ds.Tables.Count = 0, Nothing, ds.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = sifra))
                                            Return If(p Is Nothing OrElse Not p.Table.Columns.Contains("P_TIP"), "", Convert.ToString(p("P_TIP")))
                                        End SyncLock
                                    End Function
                Dim linije As New List(Of Object())
                For Each g In stavke.GroupBy(Function(r) Convert.ToString(r("GKM_PARTNER"))).OrderBy(Function(x) x.Key)
                    If vrsta <> "SVI" AndAlso vrstaPartnera(g.Key) <> vrsta Then Continue For
                    ' Each account's balance: what the partner owes on customer accounts, what is owed to it on supplier accounts.
                    Dim salda = Function(tip As String) g.Where(Function(r) tipKonta(r) = tip).GroupBy(Function(r) Convert.ToString(r("GKM_KONTO"))).
                                                            Select(Function(k) Tuple.Create(k.Key, If(tip = "152", 1D, -1D) * k.Sum(Function(r) Iznos(r, "GKM_DUGUJE") - Iznos(r, "GKM_POTRAZUJE")))).Where(Function(x) x.Item2 > 0D).ToList()
                    Dim kupac = salda("152"), dobavljac = salda("153")
                    Dim ostatak = Math.Min(kupac.Sum(Function(x) x.Item2), dobavljac.Sum(Function(x) x.Item2))
                    If ostatak <= 0D Then Continue For
                    For Each par In {Tuple.Create(dobavljac, True), Tuple.Create(kupac, False)}
                        Dim preostalo = ostatak
                        For Each k In par.Item1
                            Dim iznos = Math.Min(preostalo, k.Item2)
                            If iznos <= 0D Then Exit For
                            linije.Add({k.Item1, g.Key, If(par.Item2, iznos, 0D), If(par.Item2, 0D, iznos)})
                            preostalo -= iznos
                        Next
                    Next
                Next
                If linije.Count = 0 Then Return New Dictionary(Of String, Object) From {{"", "Nema partnera za kompenzaciju."}}
                SyncLock _lock
                    Dim gk = Kept(firma, "GKStavke", True).Tables(0)
                    For Each l In linije
                        DodajStavkuNaloga(firma, gk, tekst("VN"), tekst("NALOG"), datNalog, CStr(l(0)), CStr(l(1)), "KOMP-" & tekst("NALOG"), "Kompenzacija", CDec(l(2)), CDec(l(3)))
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}

            ' The partners of the closing screens' lists (GK_Rucno_Partneri, sTip 1 customers, 2 suppliers): the kept
            ' partners with lines on accounts of the kind, with their city's name (G_GRADIME).
            Case "GK_Rucno_Partneri"
                Dim tip = If(tekst("sTip") = "2", "153", "152")
                Dim tipovi As New Dictionary(Of String, String)
                Dim sifre = Knjizenja(firma, tipovi).Where(Function(r) If(tipovi.ContainsKey(Convert.ToString(r("GKM_KONTO"))), tipovi(Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r("K_TIPKONTA"))) = tip).
                            Select(Function(r) Convert.ToString(r("GKM_PARTNER"))).Where(Function(x) x <> "").Distinct().ToList()
                Dim odgovor As New DataSet("Partneri")
                SyncLock _lock
                    Dim partneri = Kept(firma, "Partneri", False), gradovi = Kept(firma, "Gradovi", False)
                    Dim t = If(partneri Is Nothing OrElse partneri.Tables.Count = 0, New DataTable("Partneri"), partneri.Tables(0).Clone())
                    If Not t.Columns.Contains("P_SIFRA") Then t.Columns.Add("P_SIFRA") : t.Columns.Add("P_NAZIV")
                    If Not t.Columns.Contains("G_GRADIME") Then t.Columns.Add("G_GRADIME")
                    For Each sifra In sifre.OrderBy(Function(x) x)
                        Dim p = If(partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = sifra))
                        Dim n = t.NewRow()
                        If p IsNot Nothing Then n.ItemArray = p.ItemArray.Concat(Enumerable.Repeat(Of Object)(DBNull.Value, t.Columns.Count - p.ItemArray.Length)).ToArray()
                        n("P_SIFRA") = sifra
                        Dim grad = If(p Is Nothing OrElse Not p.Table.Columns.Contains("P_GRADID") OrElse gradovi Is Nothing OrElse gradovi.Tables.Count = 0, Nothing,
                                      gradovi.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("GRAD_ID")) = Convert.ToString(p("P_GRADID"))))
                        n("G_GRADIME") = If(grad Is Nothing OrElse Not grad.Table.Columns.Contains("G_GRADIME"), "", Convert.ToString(grad("G_GRADIME")))
                        t.Rows.Add(n)
                    Next
                    odgovor.Tables.Add(t)
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", odgovor}}

            ' The yearly forms' data (GKGodisnjiObrasciForm): one row a firm, each save replaces it; before the first save
            ' a blank row of the columns the screen reads and writes.
            Case "GK_GodisnjiObrasci_Load", "GK_GodisnjiObrasci_Snimi"
                SyncLock _lock
                    Dim ds = Kept(firma, "GodisnjiObrasci", True)
                    If op.Name.EndsWith("Snimi") Then
                        ds.Clear() : ds.Tables.Clear()
                        ds.Tables.Add(CType(ulaz("xDS"), DataSet).Tables(0).Copy())
                        Return New Dictionary(Of String, Object) From {{"", True}}
                    End If
                    If ds.Tables.Count = 0 Then
                        Dim t = ds.Tables.Add("GodisnjiObrasci")
                        For Each k In {"DATUMREGISTRACIJE", "VECINSKIVLASNIK", "POSTOKAPITALA", "DJELATNOST", "KANTONALNIURED", "PERIODOD", "PERIODDO", "POSLJED", "BANKA2", "BANKARACUN2",
                                       "BANKA3", "BANKARACUN3", "RACUNOVODJA", "RACUNOVODJAADRESA", "RACUNOVODJADOZVOLA", "RACUNOVODJATELEFON", "RACUNOVODJAJMBG", "PUTDOEXCELA"}
                            t.Columns.Add("POM_" & k, If(k = "POSTOKAPITALA", GetType(Decimal), If(k.StartsWith("PERIOD"), GetType(Date), GetType(String))))
                        Next
                        t.Rows.Add(t.NewRow())
                    End If
                    Return New Dictionary(Of String, Object) From {{"", ds.Copy()}}
                End SyncLock

            ' The yearly forms' export (GKGodisnjiObrasciForm's Export): the three-digit accounts' (SINTETIKA; tables 0, 1)
            ' and four-digit accounts' (ANALITIKA; TekGod4, PretGod4) debit and credit of the period (D, P) and of the year
            ' before the period's (DP, PP), from the kept ledger lines.
            Case "GK_GodisnjiObrasci_ExcelPriprema"
                Dim odgovor As New DataSet("Obrasci")
                Dim od = CDate(ulaz("DatumOd")).Date, doDat = CDate(ulaz("DatumDo")).Date
                For Each ime In {"Sintetika", "Sintetika1", "TekGod4", "PretGod4"}
                    Dim ranije = ime.EndsWith("1") OrElse ime.StartsWith("Pret"), cifara = If(ime.EndsWith("4"), 4, 3)
                    Dim t = odgovor.Tables.Add(ime)
                    t.Columns.Add(If(cifara = 3, "SINTETIKA", "ANALITIKA")) : t.Columns.Add(If(ranije, "DP", "D"), GetType(Decimal)) : t.Columns.Add(If(ranije, "PP", "P"), GetType(Decimal))
                    Dim stavke = If(ranije, StavkePerioda(firma, New Date(od.Year - 1, 1, 1), New Date(od.Year - 1, 12, 31)), StavkePerioda(firma, od, doDat))
                    For Each g In stavke.Where(Function(r) Convert.ToString(r("GKM_KONTO")).Length >= cifara).GroupBy(Function(r) Left(Convert.ToString(r("GKM_KONTO")), cifara)).OrderBy(Function(x) x.Key)
                        t.Rows.Add(g.Key, g.Sum(Function(r) Iznos(r, "GKM_DUGUJE")), g.Sum(Function(r) Iznos(r, "GKM_POTRAZUJE")))
                    Next
                Next
                Return New Dictionary(Of String, Object) From {{"", odgovor}}

            ' The crafts' check of the posted lines (ObrtiPregled): the kept ledger lines, and a line's description changed
            ' (the leading digit the books take the line's kind from).
            Case "Obrt_PopulateGrid"
                Dim odgovor As New DataSet("Obrt")
                SyncLock _lock
                    Dim gk = Kept(firma, "GKStavke", False)
                    odgovor.Tables.Add(If(gk Is Nothing OrElse gk.Tables.Count = 0, New DataTable("GKStavke"), gk.Tables(0).Copy()))
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
            Case "Obrt_Update"
                SyncLock _lock
                    Dim gk = Kept(firma, "GKStavke", True)
                    Dim red = If(gk.Tables.Count = 0, Nothing, gk.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("GKM_ID")) = CInt(ulaz("ID"))))
                    If red Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "Stavka " & CInt(ulaz("ID")) & " ne postoji."}}
                    red("GKM_OPIS") = tekst("Opis")
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                End SyncLock
        End Select
        Return Nothing
    End Function

End Class
