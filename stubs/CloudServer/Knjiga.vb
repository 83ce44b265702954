' Stand-in cloud server: the general ledger's inquiries, computed from the ledger lines the program posted (family
' GKStavke) and the account plan it saved (family Konta, K_TIPKONTA: 152 customers, 153 suppliers, 154 other
' partners): the account and partner cards and the trial balances (of accounts, of customers or suppliers).
Partial Public Class Store

    ''' <summary>A copy of the kept ledger lines, and each saved account's type.</summary>
    Private Function Knjizenja(firma As String, tipovi As Dictionary(Of String, String)) As List(Of DataRow)
        SyncLock _lock
            Dim konta = Kept(firma, "Konta", False)
            If konta IsNot Nothing AndAlso konta.Tables.Count > 0 AndAlso konta.Tables(0).Columns.Contains("K_TIPKONTA") Then
                For Each r As DataRow In konta.Tables(0).Rows
                    tipovi(Convert.ToString(r("K_KONTO"))) = Convert.ToString(r("K_TIPKONTA"))
                Next
            End If
            Dim ds = Kept(firma, "GKStavke", False)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New List(Of DataRow)
            Return ds.Tables(0).Copy().Rows.Cast(Of DataRow)().ToList()
        End SyncLock
    End Function

    Private Shared Function Iznos(r As DataRow, kolona As String) As Decimal
        Return If(IsDBNull(r(kolona)), 0D, CDec(r(kolona)))
    End Function

    ''' <summary>
    ''' A card (table BrzaKartica) for the period: "KarticeKonta" by account; "SaldoKontiKupaca", "SaldoKontiDobavljaca",
    ''' "SaldoKontiOstali" by partner of the accounts of that type, "KupDob" by partner who is both customer and supplier
    ''' (each with its accounts as the second group); KontaPartneriIzvjestajByte by account, then partner (Obrnuto: the
    ''' other way round). The lists of
    ''' accounts (nizKontaPLU, an account and those under it), partners and cost centres (comma-separated) narrow it;
    ''' lines before the period are one opening row per group unless SamoTekuciPeriod; the Promet operation gives one
    ''' row per group.
    ''' </summary>
    Private Function Kartice(firma As String, op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim naziv = If(op.Name = "KontaPartneriIzvjestajByte", "KontaPartner", Convert.ToString(ulaz("nazivIzvjestaja")))
        Dim od = CDate(ulaz("OdDatuma")).Date, doDat = CDate(ulaz("DoDatuma")).Date
        Dim lista = Function(k As String) Convert.ToString(ulaz(k)).Split(","c, ";"c).Select(Function(s) s.Trim().Trim("'"c)).Where(Function(s) s <> "").ToList()
        Dim konta = lista("nizKontaPLU"), partneri = lista("nizPartnera"), obrJed = lista("nizKonta_ObrJed_SIFRA")
        Dim tipovi As New Dictionary(Of String, String)
        Dim stavke = Knjizenja(firma, tipovi)
        Dim tip = Function(r As DataRow) If(tipovi.ContainsKey(Convert.ToString(r("GKM_KONTO"))), tipovi(Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r("K_TIPKONTA")))
        Dim vrste As String() = Nothing
        Select Case naziv
            Case "SaldoKontiKupaca" : vrste = {"152"}
            Case "SaldoKontiDobavljaca" : vrste = {"153"}
            Case "SaldoKontiOstali" : vrste = {"154"}
            Case "KupDob", "KontaPartner" : vrste = {"152", "153", "154"}
        End Select
        If vrste IsNot Nothing Then stavke = stavke.Where(Function(r) vrste.Contains(tip(r)) AndAlso Convert.ToString(r("GKM_PARTNER")) <> "").ToList()
        If naziv = "KupDob" Then
            Dim oba = stavke.GroupBy(Function(r) Convert.ToString(r("GKM_PARTNER"))).Where(Function(g) g.Any(Function(r) tip(r) = "152") AndAlso g.Any(Function(r) tip(r) = "153")).Select(Function(g) g.Key).ToList()
            stavke = stavke.Where(Function(r) oba.Contains(Convert.ToString(r("GKM_PARTNER")))).ToList()
        End If
        stavke = stavke.Where(Function(r) (konta.Count = 0 OrElse konta.Any(Function(k) Convert.ToString(r("GKM_KONTO")).StartsWith(k))) AndAlso
                                          (partneri.Count = 0 OrElse partneri.Contains(Convert.ToString(r("GKM_PARTNER")))) AndAlso
                                          (obrJed.Count = 0 OrElse obrJed.Contains(Convert.ToString(r("GKM_OBRJED")))) AndAlso
                                          CDate(r("GKM_DATNALOG")).Date <= doDat AndAlso (Not CBool(ulaz("SamoTekuciPeriod")) OrElse CDate(r("GKM_DATNALOG")).Date >= od)).ToList()
        Dim t = NovaKartica()
        Dim kontoGrupa = Function(r As DataRow) Convert.ToString(r("GKM_KONTO")) & " - " & Convert.ToString(r("K_OPISKONTA"))
        Dim partnerGrupa = Function(r As DataRow) Convert.ToString(r("GKM_PARTNER")) & " - " & Convert.ToString(r("PARTNER"))
        Dim promet = op.Name = "KarticeIzvjestajBrziPrometByte"
        For Each r In stavke.OrderBy(Function(x) CDate(x("GKM_DATNALOG")))
            Dim sifra = Convert.ToString(r(If(vrste Is Nothing OrElse naziv = "KontaPartner", "GKM_KONTO", "GKM_PARTNER")))
            Dim grupa = If(vrste Is Nothing OrElse naziv = "KontaPartner", kontoGrupa(r), partnerGrupa(r))
            Dim grupa2 = If(vrste Is Nothing, "", If(naziv = "KontaPartner", partnerGrupa(r), kontoGrupa(r)))
            ' The partner-account table's Obrnuto (sent as IsPromet): by partner, then account.
            If naziv = "KontaPartner" AndAlso CBool(ulaz("IsPromet")) Then sifra = Convert.ToString(r("GKM_PARTNER")) : grupa = partnerGrupa(r) : grupa2 = kontoGrupa(r)
            Dodaj(t, r, sifra, grupa, grupa2, od, promet)
        Next
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", odgovor, VrstaOperacije.Citanje, Nothing)}}
    End Function

    Private Shared Function NovaKartica() As DataTable
        Dim t As New DataTable("BrzaKartica")
        For Each k In {"ID", "RBR", "SIFRA", "GRUPA", "GRUPA2", "VN", "NALOG", "DATNALOG", "DOK", "DATDOK", "DPO", "OPIS", "OBRJED", "DUG", "POT", "SAL"}
            t.Columns.Add(k, If({"ID", "RBR"}.Contains(k), GetType(Integer), If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If({"DUG", "POT", "SAL"}.Contains(k), GetType(Decimal), GetType(String)))))
        Next
        Return t
    End Function

    ''' <summary>Adds a line to a card: before the period to its group's opening row (ID 0), for a turnover to its group's one row, else as itself.</summary>
    Private Shared Sub Dodaj(t As DataTable, r As DataRow, sifra As String, grupa As String, grupa2 As String, od As Date, promet As Boolean)
        Dim dug = Iznos(r, "GKM_DUGUJE"), pot = Iznos(r, "GKM_POTRAZUJE")
        Dim pocetno = CDate(r("GKM_DATNALOG")).Date < od
        Dim zbirni = If(promet OrElse pocetno, t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CStr(x("GRUPA")) = grupa AndAlso CStr(x("GRUPA2")) = grupa2 AndAlso (promet OrElse CInt(x("ID")) = 0)), Nothing)
        If zbirni IsNot Nothing Then
            zbirni("DUG") = CDec(zbirni("DUG")) + dug : zbirni("POT") = CDec(zbirni("POT")) + pot : zbirni("SAL") = CDec(zbirni("DUG")) - CDec(zbirni("POT"))
        ElseIf pocetno Then
            t.Rows.Add(0, 0, sifra, grupa, grupa2, "", "", od, "", od, DBNull.Value, "Pocetno stanje", "", dug, pot, dug - pot)
        Else
            t.Rows.Add(r("GKM_ID"), 0, sifra, grupa, grupa2, r("GKM_VN"), r("GKM_NALOG"), r("GKM_DATNALOG"), r("GKM_DOK"), r("GKM_DATDOK"), r("GKM_DPO"), r("GKM_OPIS"), r("GKM_OBRJED"), dug, pot, dug - pot)
        End If
    End Sub

    ''' <summary>
    ''' The card by cost centre (GKKarticeIzvjestajObrJed, table BrzaKartica): the lines booked to a cost centre, grouped
    ''' by it, then by account ("ObrJed") or by partner of the accounts of the kind ("Kupci", "Dobavljaci", "Ostali");
    ''' Niz1 narrows the accounts (and those under them) or the partners, Niz2 the cost centres; lines before the period
    ''' are one opening row per group unless bSamoTekuci.
    ''' </summary>
    Private Function KarticaObrJed(firma As String, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim naziv = Convert.ToString(ulaz("NazivIzvjestaja"))
        Dim od = CDate(ulaz("odDatuma")).Date, doDat = CDate(ulaz("doDatuma")).Date
        Dim lista = Function(k As String) Convert.ToString(ulaz(k)).Split(","c, ";"c).Select(Function(s) s.Trim().Trim("'"c)).Where(Function(s) s <> "").ToList()
        Dim niz1 = lista("Niz1"), obrJed = lista("Niz2")
        Dim tip = If(naziv = "Kupci", "152", If(naziv = "Dobavljaci", "153", If(naziv = "Ostali", "154", Nothing)))
        Dim tipovi As New Dictionary(Of String, String)
        Dim t = NovaKartica()
        For Each r In Knjizenja(firma, tipovi).OrderBy(Function(x) CDate(x("GKM_DATNALOG")))
            Dim konto = Convert.ToString(r("GKM_KONTO")), partner = Convert.ToString(r("GKM_PARTNER")), oj = Convert.ToString(r("GKM_OBRJED"))
            Dim datum = CDate(r("GKM_DATNALOG")).Date
            If oj = "" OrElse (obrJed.Count > 0 AndAlso Not obrJed.Contains(oj)) OrElse datum > doDat OrElse (CBool(ulaz("bSamoTekuci")) AndAlso datum < od) Then Continue For
            If tip IsNot Nothing AndAlso (If(tipovi.ContainsKey(konto), tipovi(konto), Convert.ToString(r("K_TIPKONTA"))) <> tip OrElse partner = "") Then Continue For
            If niz1.Count > 0 AndAlso Not niz1.Any(Function(k) If(tip Is Nothing, konto.StartsWith(k), partner = k)) Then Continue For
            Dodaj(t, r, If(tip Is Nothing, konto, partner), oj & " - " & Convert.ToString(r("ObrJedNaziv")), If(tip Is Nothing, konto & " - " & Convert.ToString(r("K_OPISKONTA")), partner & " - " & Convert.ToString(r("PARTNER"))), od, False)
        Next
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' The trial balance (table BrutoBilans) up to the period's end: per account (KLASA, DVA, TRI: its first one, two,
    ''' three digits) or, given a partner account type, per partner of the accounts of that type (KLASA: the account);
    ''' D1/P1/S1 before the period, D2/P2/S2 in it, D3/P3/S3 both.
    ''' </summary>
    Private Function Bilans(firma As String, od As Date, doDat As Date, tipPartnera As String, ByRef sirina As Integer, Optional vrsteNaloga As String = "") As DataSet
        Dim t As New DataTable("BrutoBilans")
        For Each k In {"KLASA", "DVA", "TRI", "KONTO", "NAZIV"}
            t.Columns.Add(k)
        Next
        For Each k In {"D1", "P1", "S1", "D2", "P2", "S2", "D3", "P3", "S3"}
            t.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
        Next
        Dim tipovi As New Dictionary(Of String, String)
        ' The order types ("'10','20'", GKPrometNaloga): only their lines.
        Dim vn = vrsteNaloga.Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
        For Each r In Knjizenja(firma, tipovi).Where(Function(x) CDate(x("GKM_DATNALOG")).Date <= doDat.Date AndAlso (vn.Count = 0 OrElse vn.Contains(Convert.ToString(x("GKM_VN")))))
            Dim konto = Convert.ToString(r("GKM_KONTO"))
            Dim tip = If(tipovi.ContainsKey(konto), tipovi(konto), Convert.ToString(r("K_TIPKONTA")))
            If tipPartnera IsNot Nothing AndAlso (tip <> tipPartnera OrElse Convert.ToString(r("GKM_PARTNER")) = "") Then Continue For
            Dim sifra = If(tipPartnera Is Nothing, konto, Convert.ToString(r("GKM_PARTNER")))
            Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CStr(x("KONTO")) = sifra)
            If red Is Nothing Then
                red = t.NewRow()
                red("KLASA") = If(tipPartnera Is Nothing, konto.Substring(0, 1), konto) : red("DVA") = If(tipPartnera Is Nothing, Left(konto, 2), konto) : red("TRI") = If(tipPartnera Is Nothing, Left(konto, 3), konto)
                red("KONTO") = sifra : red("NAZIV") = r(If(tipPartnera Is Nothing, "K_OPISKONTA", "PARTNER"))
                t.Rows.Add(red)
                sirina = Math.Max(sirina, konto.Length)
            End If
            Dim u = If(CDate(r("GKM_DATNALOG")).Date < od.Date, "1", "2")
            red("D" & u) = CDec(red("D" & u)) + Iznos(r, "GKM_DUGUJE") : red("P" & u) = CDec(red("P" & u)) + Iznos(r, "GKM_POTRAZUJE")
        Next
        For Each red As DataRow In t.Rows
            red("D3") = CDec(red("D1")) + CDec(red("D2")) : red("P3") = CDec(red("P1")) + CDec(red("P2"))
            For Each u In {"1", "2", "3"}
                red("S" & u) = CDec(red("D" & u)) - CDec(red("P" & u))
            Next
        Next
        Dim odgovor As New DataSet("RMIzvjestaji")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' The cash book of one cash account for the period (Report_BlagajnickiIzvjestajPeriod): its lines (receipts are the
    ''' debit, payments the credit) of the cost centre ("%": all), the balance before the period, and the account.
    ''' </summary>
    Private Function Blagajna(firma As String, konto As String, od As Date, doDat As Date, obrJed As String) As DataSet
        Dim stavke As New DataTable("BlagIzvjestajDT"), prije As New DataTable("Prethodno"), racun As New DataTable("Konto")
        stavke.Columns.Add("RBR", GetType(Integer)) : stavke.Columns.Add("DATUM", GetType(Date)) : stavke.Columns.Add("NALOG") : stavke.Columns.Add("OPIS")
        stavke.Columns.Add("PRIMITAK", GetType(Decimal)) : stavke.Columns.Add("IZDATAK", GetType(Decimal))
        prije.Columns.Add("DUG", GetType(Decimal)) : prije.Columns.Add("POT", GetType(Decimal))
        racun.Columns.Add("K_KONTO") : racun.Columns.Add("K_OPISKONTA")
        Dim dug = 0D, pot = 0D
        For Each r In Knjizenja(firma, New Dictionary(Of String, String)).Where(Function(x) Convert.ToString(x("GKM_KONTO")) = konto AndAlso (obrJed = "%" OrElse obrJed = "" OrElse Convert.ToString(x("GKM_OBRJED")) = obrJed)).OrderBy(Function(x) CDate(x("GKM_DATNALOG")))
            Dim datum = CDate(r("GKM_DATNALOG")).Date
            If datum > doDat.Date Then Continue For
            If racun.Rows.Count = 0 Then racun.Rows.Add(konto, r("K_OPISKONTA"))
            If datum < od.Date Then
                dug += Iznos(r, "GKM_DUGUJE") : pot += Iznos(r, "GKM_POTRAZUJE")
            Else
                stavke.Rows.Add(stavke.Rows.Count + 1, datum, r("GKM_VN") & "-" & r("GKM_NALOG"), r("GKM_OPIS"), Iznos(r, "GKM_DUGUJE"), Iznos(r, "GKM_POTRAZUJE"))
            End If
        Next
        prije.Rows.Add(dug, pot)
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(stavke) : odgovor.Tables.Add(prije) : odgovor.Tables.Add(racun)
        Return odgovor
    End Function

    ''' <summary>The opening state of a year (GK_SS_PocStanje_Byte): each account's and partner's balance of the earlier years' lines (and cost centre's: GK_SS_PocStanje_Byte_ObrJed).</summary>
    Private Function PocetnoStanje(firma As String, godina As Integer, poObrJed As Boolean) As DataSet
        Dim t As New DataTable("PocetnoStanje")
        If poObrJed Then t.Columns.Add("OBRJED")
        t.Columns.Add("KONTO") : t.Columns.Add("NAZIV") : t.Columns.Add("PARTNER") : t.Columns.Add("DUGUJE", GetType(Decimal)) : t.Columns.Add("POTRAZUJE", GetType(Decimal))
        For Each g In Knjizenja(firma, New Dictionary(Of String, String)).Where(Function(x) CDate(x("GKM_DATNALOG")).Year < godina).GroupBy(Function(x) If(poObrJed, Convert.ToString(x("GKM_OBRJED")) & "|", "") & Convert.ToString(x("GKM_KONTO")) & "|" & Convert.ToString(x("GKM_PARTNER"))).OrderBy(Function(x) x.Key)
            Dim saldo = g.Sum(Function(x) Iznos(x, "GKM_DUGUJE") - Iznos(x, "GKM_POTRAZUJE"))
            Dim red = New Object() {g.First()("GKM_KONTO"), g.First()("K_OPISKONTA"), g.First()("GKM_PARTNER"), Math.Max(saldo, 0D), Math.Max(-saldo, 0D)}
            If saldo <> 0D Then t.Rows.Add(If(poObrJed, {g.First()("GKM_OBRJED")}.Concat(red).ToArray(), red))
        Next
        Dim odgovor As New DataSet("Nalozi")
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' The interest inquiry of one partner up to a day (Kamate_PopulateGRID): its invoices (table 0: debit lines of customer
    ''' or other partner accounts, credit lines of supplier accounts, IsKupac 1, 2 or 0; due on the DPO, else the document's
    ''' date) and its payments (table 1: the other side), each with its whole amount as the open SALDO.
    ''' </summary>
    Private Function Kamate(firma As String, partner As String, naDan As Date, isKupac As Integer) As DataSet
        Dim racuni As New DataTable("Racuni"), uplate As New DataTable("Uplate")
        racuni.Columns.Add("ID", GetType(Integer)) : racuni.Columns.Add("PARTNER")
        For Each t In {racuni, uplate}
            If t Is uplate Then t.Columns.Add("PARTNER")
            t.Columns.Add("DOK") : t.Columns.Add("DATDOK", GetType(Date)) : t.Columns.Add("DPO", GetType(Date))
        Next
        racuni.Columns.Add("RAC", GetType(Decimal))
        For Each t In {racuni, uplate}
            t.Columns.Add("PLA", GetType(Decimal)) : t.Columns.Add("OPIS") : t.Columns.Add("SALDO", GetType(Decimal))
        Next
        For Each k In {"DANI", "KAMATA", "VRSTA", "DANITOTAL", "KAMATAPOSTO"}
            racuni.Columns.Add(k, If(k = "VRSTA", GetType(Integer), GetType(Decimal)))
        Next
        racuni.Columns.Add("VRSTANAZIV")
        Dim tip = If(isKupac = 0, "153", If(isKupac = 2, "154", "152"))
        Dim tipovi As New Dictionary(Of String, String)
        For Each r In Knjizenja(firma, tipovi).Where(Function(x) Convert.ToString(x("GKM_PARTNER")) = partner).OrderBy(Function(x) CDate(x("GKM_DATDOK")))
            Dim konto = Convert.ToString(r("GKM_KONTO"))
            If If(tipovi.ContainsKey(konto), tipovi(konto), Convert.ToString(r("K_TIPKONTA"))) <> tip OrElse CDate(r("GKM_DATDOK")).Date > naDan.Date Then Continue For
            Dim rac = Iznos(r, If(isKupac = 0, "GKM_POTRAZUJE", "GKM_DUGUJE")), pla = Iznos(r, If(isKupac = 0, "GKM_DUGUJE", "GKM_POTRAZUJE"))
            If rac <> 0D Then racuni.Rows.Add(r("GKM_ID"), partner, r("GKM_DOK"), r("GKM_DATDOK"), If(IsDBNull(r("GKM_DPO")), r("GKM_DATDOK"), r("GKM_DPO")), rac, 0D, r("GKM_OPIS"), rac, 0D, 0D, 0, 0D, 0D, "")
            If pla <> 0D Then uplate.Rows.Add(partner, r("GKM_DOK"), r("GKM_DATDOK"), r("GKM_DATDOK"), pla, r("GKM_OPIS"), pla)
        Next
        Dim odgovor As New DataSet("DS")
        odgovor.Tables.Add(racuni) : odgovor.Tables.Add(uplate)
        Return odgovor
    End Function

End Class
