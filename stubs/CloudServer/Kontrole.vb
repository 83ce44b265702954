' Stand-in cloud server: the tools page's controls (ALKontole), computed from the kept goods documents (family Robno, as
' Roba.vb keeps them), the ledger's lines (GKStavke) and the price list (SkladCijene_Stream). The posted documents are the
' headers the posting marked (RMZ_KNJIZENO, RMZ_VN, RMZ_NALOG, RMZ_DATNALOG; Knjizenje.vb).
' - UprosjecenjeNC_PopulateNalozi (_Top): the posted goods orders; without SviNalozi only those with a line of margin
'   (RMS_MARZA) zero or below (the screen's own help text). UprosjecenjeNC_PopulateGrid: the order's lines (all with
'   SviNalozi, else those of margin zero or below) with the price list's NC (cinc), the warehouse's average entry NC (ulnc)
'   and every warehouse's (gnc); the book's average (knnc) is kept nowhere: 0.
' - ProvjereKnjizenja_RM_GK (_GK2: a year, _GK3: a month of it): per posted goods order and buyer's account, the order's
'   ledger balance on the account (GK) against the order's documents' gross (RM) and the difference; VRSTA the kind.
'   KontrolaGKRM_GK: the order's ledger lines; KontrolaGKRM_RM: the order's documents with their values in and out.
' - ProvjereKnjizenja: an HTML page of the ledger's orders whose debit and credit differ.
' - FakturePredracuni_PopulateFakture / _PopulatePredracuni: the invoices (kinds 21-23) and the pro-formas (31-33); -100
'   gives all, another id the invoice of that id / the pro-formas made out to it (RMZ_OTAC_ID).
' - FaktureNP_PopulateNalozi / _PopulateGrid: the posted invoices' orders and an order's invoices with their gross (Racun)
'   and the payments kept for them (Uplate: FaktureNP_SnimiNP's RMZ_UPLATA, family FaktureNPUplate); without the "all"
'   flags only the invoices (and their orders) whose payments differ from the bill.
' - Mape_Pregled_Partnera (the CRM map's partners): the kept partners that have coordinates (P_LATITUDE, P_LONGITUDE).
' - The loyalty cards' points (CloudKlubPotrosaca): SnimiBodove keeps the rows sent (rowKontakt, family Bodovi, each with
'   a new MAL_ID and its time), PregledBodovaJedneKartice gives a card's rows (with an empty PRODAVNICA the program fills),
'   StanjeBodova a contact's sum of points, PregledBodova a contact's rows. SnimiKontakt keeps a club member (rowKontakt) in
'   the family DajKontakte reads (Kontakte): a new one under the next KontaktID (noviID), another replaces its row.
Partial Public Class Store

    Private Shared ReadOnly KontroleOperacije As String() = {"UprosjecenjeNC_PopulateNalozi", "UprosjecenjeNC_PopulateNalozi_Top", "UprosjecenjeNC_PopulateGrid",
        "ProvjereKnjizenja_RM_GK", "ProvjereKnjizenja_RM_GK2", "ProvjereKnjizenja_RM_GK3", "KontrolaGKRM_GK", "KontrolaGKRM_RM", "ProvjereKnjizenja",
        "FakturePredracuni_PopulateFakture", "FakturePredracuni_PopulatePredracuni", "FaktureNP_PopulateNalozi", "FaktureNP_PopulateGrid", "FaktureNP_SnimiNP", "Mape_Pregled_Partnera", "SnimiBodove", "PregledBodovaJedneKartice", "StanjeBodova", "PregledBodova", "SnimiKontakt"}

    ''' <summary>The answer of a control of the tools page, or Nothing for any other operation.</summary>
    Private Function Kontrole(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not KontroleOperacije.Contains(op.Name) Then Return Nothing
        Dim v = Function(k As String) As Object
                    Dim x As Object = Nothing
                    ulaz.TryGetValue(k, x)
                    Return x
                End Function
        Dim broj = Function(r As DataRow, k As String) As Decimal
                       If r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) Then Return 0D
                       Return CDec(r(k))
                   End Function
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().ToList()
            Dim stavke = RobnaTabela(robno, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) Not IsDBNull(s("RMZ_ID"))).ToList()
            Dim linije = Function(z As DataRow) stavke.Where(Function(s) CInt(s("RMZ_ID")) = CInt(z("RMZ_ID"))).ToList()
            Dim proknjizena = ProknjizenaZaglavlja(firma)
            Dim naloga = Function(vn As Object, nalog As Object, dat As Object) proknjizena.Where(Function(z) Tekst(z, "RMZ_VN") = Convert.ToString(vn) AndAlso Tekst(z, "RMZ_NALOG") = Convert.ToString(nalog) AndAlso
                                                                                                  (dat Is Nothing OrElse CDate(z("RMZ_DATNALOG")).Date = CDate(dat).Date)).ToList()
            Dim gkDs = Kept(firma, "GKStavke", False)
            Dim gk = If(gkDs Is Nothing OrElse gkDs.Tables.Count = 0, New List(Of DataRow), gkDs.Tables(0).Rows.Cast(Of DataRow)().ToList())
            Dim gkNaloga = Function(vn As Object, nalog As Object, dat As Date) gk.Where(Function(r) Tekst(r, "GKM_VN") = Convert.ToString(vn) AndAlso Tekst(r, "GKM_NALOG") = Convert.ToString(nalog) AndAlso
                                                                                            CDate(r("GKM_DATNALOG")).Year = dat.Year).ToList()
            Dim set1 = Function(t As DataTable) As DataSet
                           Dim ds As New DataSet("DS")
                           ds.Tables.Add(t)
                           Return ds
                       End Function
            Dim firmaRed = Red(firma, "MojaFirma", Nothing, Nothing)
            Select Case op.Name
                Case "UprosjecenjeNC_PopulateNalozi", "UprosjecenjeNC_PopulateNalozi_Top"
                    Dim t As New DataTable("Nalozi")
                    t.Columns.Add("RMZ_VN") : t.Columns.Add("RMZ_NALOG") : t.Columns.Add("RMZ_DATNALOG", GetType(Date))
                    For Each g In proknjizena.GroupBy(Function(z) Tekst(z, "RMZ_VN") & "|" & Tekst(z, "RMZ_NALOG") & "|" & CDate(z("RMZ_DATNALOG")).ToString("s"))
                        If CBool(v("SviNalozi")) OrElse g.Any(Function(z) linije(z).Any(Function(s) broj(s, "RMS_MARZA") <= 0D)) Then
                            t.Rows.Add(Tekst(g.First(), "RMZ_VN"), Tekst(g.First(), "RMZ_NALOG"), CDate(g.First()("RMZ_DATNALOG")))
                        End If
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}, {"sMessage", ""}}
                Case "UprosjecenjeNC_PopulateGrid"
                    Dim t As New DataTable("Stavke")
                    For Each k In {"RMZ_SKLADISTE", "VDNAZIV", "RMZ_DOK", "RMS_SIFRA", "ART_NAZIV"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMS_ID", GetType(Integer))
                    For Each k In {"RMS_ULAZ", "RMS_IZLAZ", "RMS_NC", "RMS_MARZA", "RMS_VPC", "RMS_POPUSTPOS", "NOVA_NC", "ulnc", "cinc", "knnc", "gnc"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    ' An article's average NC of the entry lines (of one warehouse, or of all when skladiste is Nothing).
                    Dim prosjek = Function(sifra As String, skladiste As String) As Decimal
                                      Dim ulazi = stavke.Where(Function(s) Tekst(s, "RMS_SIFRA") = sifra AndAlso broj(s, "RMS_ULAZ") > 0D AndAlso
                                                                   (skladiste Is Nothing OrElse Tekst(zaglavlja.FirstOrDefault(Function(z) CInt(z("RMZ_ID")) = CInt(s("RMZ_ID"))), "RMZ_SKLADISTE") = skladiste)).ToList()
                                      Dim kolicina = ulazi.Sum(Function(s) broj(s, "RMS_ULAZ"))
                                      Return If(kolicina = 0D, 0D, ulazi.Sum(Function(s) broj(s, "RMS_ULAZ") * broj(s, "RMS_NC")) / kolicina)
                                  End Function
                    Dim cijene = Kept(firma, "SkladCijene_Stream", False)
                    For Each z In naloga(v("VN"), v("Nalog"), v("DatNalog"))
                        For Each s In linije(z).Where(Function(x) CBool(v("SviNalozi")) OrElse broj(x, "RMS_MARZA") <= 0D)
                            Dim sklad = Tekst(z, "RMZ_SKLADISTE"), sifra = Tekst(s, "RMS_SIFRA")
                            Dim cijena = If(cijene Is Nothing OrElse cijene.Tables.Count = 0, Nothing, cijene.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(c) Tekst(c, "SKC_SKLADISTE") = sklad AndAlso Tekst(c, "SKC_SIFRA") = sifra))
                            t.Rows.Add(sklad, Tekst(z, "RMZ_VD"), Tekst(z, "RMZ_DOK"), sifra, Tekst(Red(firma, "Artikli", "ART_SIFRA", sifra), "ART_NAZIV"), z("RMZ_DATDOK"), s("RMS_ID"),
                                       broj(s, "RMS_ULAZ"), broj(s, "RMS_IZLAZ"), broj(s, "RMS_NC"), broj(s, "RMS_MARZA"), broj(s, "RMS_VPC"), broj(s, "RMS_POPUSTPOS"), 0D,
                                       prosjek(sifra, sklad), If(cijena Is Nothing OrElse Tekst(cijena, "SKC_NC") = "", 0D, CDec(Val(Tekst(cijena, "SKC_NC")))), 0D, prosjek(sifra, Nothing))
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}, {"sMessage", ""}}
                Case "ProvjereKnjizenja_RM_GK", "ProvjereKnjizenja_RM_GK2", "ProvjereKnjizenja_RM_GK3"
                    Dim t As New DataTable("Kontrola")
                    t.Columns.Add("VN") : t.Columns.Add("NALOG") : t.Columns.Add("DATNALOG", GetType(Date)) : t.Columns.Add("KONTO")
                    t.Columns.Add("GK", GetType(Decimal)) : t.Columns.Add("RM", GetType(Decimal)) : t.Columns.Add("RAZLIKA", GetType(Decimal)) : t.Columns.Add("VRSTA")
                    Dim godina = CInt(v("Godina"))
                    Dim uPeriodu = proknjizena.Where(Function(z) CDate(z("RMZ_DATNALOG")).Year = godina AndAlso (op.Name <> "ProvjereKnjizenja_RM_GK3" OrElse CDate(z("RMZ_DATNALOG")).Month = CInt(v("Mjesec"))))
                    Dim kontoKupca = Function(z As DataRow) If(Tekst(z, "RMZ_KONTOPAR") <> "", Tekst(z, "RMZ_KONTOPAR"), Tekst(firmaRed, "KontoKupacBHPravno"))
                    For Each g In uPeriodu.GroupBy(Function(z) Tekst(z, "RMZ_VN") & "|" & Tekst(z, "RMZ_NALOG") & "|" & CDate(z("RMZ_DATNALOG")).ToString("s") & "|" & kontoKupca(z) & "|" & Tekst(z, "RMZ_VD"))
                        Dim z0 = g.First()
                        Dim konto = kontoKupca(z0)
                        Dim uGK = gkNaloga(z0("RMZ_VN"), z0("RMZ_NALOG"), CDate(z0("RMZ_DATNALOG"))).Where(Function(r) Tekst(r, "GKM_KONTO") = konto).Sum(Function(r) broj(r, "GKM_DUGUJE") - broj(r, "GKM_POTRAZUJE"))
                        Dim uRM = g.Sum(Function(z) linije(z).Sum(Function(s) broj(s, "RMS_IZLAZVPV") + broj(s, "RMS_IZLAZPOREZV")))
                        t.Rows.Add(Tekst(z0, "RMZ_VN"), Tekst(z0, "RMZ_NALOG"), CDate(z0("RMZ_DATNALOG")), konto, uGK, uRM, uGK - uRM, Tekst(z0, "RMZ_VD"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}, {"sMessage", ""}}
                Case "KontrolaGKRM_GK"
                    Dim t = If(gkDs Is Nothing OrElse gkDs.Tables.Count = 0, New DataTable("GK"), gkDs.Tables(0).Clone())
                    For Each r In gkNaloga(v("VN"), v("NALOG"), CDate(v("DatNalog")))
                        t.ImportRow(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}}
                Case "KontrolaGKRM_RM"
                    Dim t As New DataTable("RM")
                    For Each k In {"RMZ_VN", "RMZ_NALOG", "RMZ_DOK", "RMZ_VD", "RMZ_SKLADISTE", "RMZ_PARTNER", "RMZ_KNJIZENO"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("RMZ_DATNALOG", GetType(Date)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                    For Each k In {"ULAZNV", "IZLAZNV", "ULAZMPV", "IZLAZMPV"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    For Each z In naloga(v("VN"), v("NALOG"), v("DatNalog"))
                        Dim l = linije(z)
                        t.Rows.Add(Tekst(z, "RMZ_VN"), Tekst(z, "RMZ_NALOG"), Tekst(z, "RMZ_DOK"), Tekst(z, "RMZ_VD"), Tekst(z, "RMZ_SKLADISTE"), Tekst(z, "RMZ_PARTNER"), Tekst(z, "RMZ_KNJIZENO"),
                                   z("RMZ_DATNALOG"), z("RMZ_DATDOK"), l.Sum(Function(s) broj(s, "RMS_ULAZNV")), l.Sum(Function(s) broj(s, "RMS_IZLAZNV")),
                                   l.Sum(Function(s) broj(s, "RMS_ULAZMPV")), l.Sum(Function(s) broj(s, "RMS_IZLAZMPV")))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}}
                Case "ProvjereKnjizenja"
                    Dim html As New Text.StringBuilder("<html><body><table><tr><th>VN</th><th>NALOG</th><th>DUGUJE</th><th>POTRAZUJE</th><th>RAZLIKA</th></tr>")
                    For Each g In gk.GroupBy(Function(r) Tekst(r, "GKM_VN") & "|" & Tekst(r, "GKM_NALOG") & "|" & Tekst(r, "GKM_GODINA"))
                        Dim d = g.Sum(Function(r) broj(r, "GKM_DUGUJE")), p = g.Sum(Function(r) broj(r, "GKM_POTRAZUJE"))
                        If d <> p Then html.AppendFormat(Globalization.CultureInfo.InvariantCulture, "<tr><td>{0}</td><td>{1}</td><td>{2:0.00}</td><td>{3:0.00}</td><td>{4:0.00}</td></tr>", Tekst(g.First(), "GKM_VN"), Tekst(g.First(), "GKM_NALOG"), d, p, d - p)
                    Next
                    html.Append("</table></body></html>")
                    Return New Dictionary(Of String, Object) From {{"", html.ToString()}, {"sMessage", ""}}
                Case "SnimiKontakt"
                    Dim kontakti = Kept(firma, "Kontakte", True)
                    If kontakti.Tables.Count = 0 Then kontakti.Tables.Add("Kontakti").Columns.Add("KontaktID")
                    Dim t = kontakti.Tables(0)
                    Dim novi = 0
                    For Each r As DataRow In CType(v("rowKontakt"), DataTable).Rows
                        Dim stari = If(CBool(v("isNew")), Nothing, t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Tekst(x, "KontaktID") = Tekst(r, "KontaktID")))
                        novi = If(stari Is Nothing, t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(Val(Tekst(x, "KontaktID")))).DefaultIfEmpty(0).Max() + 1, CInt(Val(Tekst(stari, "KontaktID"))))
                        Dim n = If(stari, t.NewRow())
                        For Each c As DataColumn In t.Columns
                            If r.Table.Columns.Contains(c.ColumnName) Then n(c) = r(c.ColumnName)
                        Next
                        n("KontaktID") = novi
                        If stari Is Nothing Then t.Rows.Add(n)
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"noviID", novi}, {"sOdgovor", ""}})
                Case "SnimiBodove", "PregledBodovaJedneKartice", "StanjeBodova", "PregledBodova"
                    Dim bodovi = Kept(firma, "Bodovi", True)
                    If bodovi.Tables.Count = 0 Then
                        Dim b = bodovi.Tables.Add("Bodovi")
                        b.Columns.Add("MAL_ID", GetType(Integer)) : b.Columns.Add("MAL_RMZ_ID", GetType(Integer)) : b.Columns.Add("MAL_KARTICA") : b.Columns.Add("MAL_POTROSACID", GetType(Integer))
                        b.Columns.Add("MAL_DATUM_VRIJEME", GetType(Date)) : b.Columns.Add("MAL_BROJBODOVA", GetType(Decimal)) : b.Columns.Add("MAL_PRODAVNICA", GetType(Short))
                        b.Columns.Add("MAL_NAPOMENA") : b.Columns.Add("MAL_VRSTATRANSAKCIJE", GetType(Short))
                    End If
                    Dim t = bodovi.Tables(0)
                    If op.Name = "SnimiBodove" Then
                        For Each r As DataRow In CType(v("rowKontakt"), DataTable).Rows
                            Dim n = t.NewRow()
                            For Each c As DataColumn In t.Columns
                                If r.Table.Columns.Contains(c.ColumnName) Then n(c) = r(c.ColumnName)
                            Next
                            n("MAL_ID") = t.Rows.Count + 1 : n("MAL_DATUM_VRIJEME") = Date.Now
                            t.Rows.Add(n)
                        Next
                        Return Odgovor(op, New Dictionary(Of String, Object) From {{"sOdgovor", ""}})
                    End If
                    If op.Name = "StanjeBodova" Then Return New Dictionary(Of String, Object) From {{"", t.Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "MAL_POTROSACID") = Convert.ToString(v("KontaktID"))).Sum(Function(r) broj(r, "MAL_BROJBODOVA"))}}
                    Dim kartica = t.Clone()
                    kartica.Columns.Add("PRODAVNICA")
                    For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) If(op.Name = "PregledBodova", Tekst(x, "MAL_POTROSACID") = Convert.ToString(v("KontaktID")), Tekst(x, "MAL_KARTICA") = Convert.ToString(v("BrojKartice"))))
                        kartica.ImportRow(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(kartica)}}
                Case "Mape_Pregled_Partnera"
                    Dim t As New DataTable("Partneri")
                    t.Columns.Add("Sifra") : t.Columns.Add("PartnerNaziv") : t.Columns.Add("PLat", GetType(Double)) : t.Columns.Add("PLon", GetType(Double)) : t.Columns.Add("Adresa") : t.Columns.Add("Centrala") : t.Columns.Add("Tel")
                    Dim partneri = Kept(firma, "Partneri", False)
                    If partneri IsNot Nothing AndAlso partneri.Tables.Count > 0 Then
                        For Each p In partneri.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "P_LATITUDE") <> "" AndAlso Tekst(r, "P_LONGITUDE") <> "")
                            t.Rows.Add(Tekst(p, "P_SIFRA"), Tekst(p, "P_NAZIV"), CDbl(p("P_LATITUDE")), CDbl(p("P_LONGITUDE")), Tekst(p, "P_ULICA"), Tekst(p, "P_CENTRALAKUPCA"), Tekst(p, "P_TEL"))
                        Next
                    End If
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}}
                Case "FaktureNP_SnimiNP"
                    Dim uplate = Kept(firma, "FaktureNPUplate", True)
                    If uplate.Tables.Count = 0 Then uplate.Tables.Add("Uplate").Columns.Add("ZagID", GetType(Integer)) : uplate.Tables(0).Columns.Add("RMZ_UPLATA", GetType(Decimal))
                    For Each r In uplate.Tables(0).Select("ZagID = " & CInt(v("ZagID")))
                        uplate.Tables(0).Rows.Remove(r)
                    Next
                    For Each r As DataRow In CType(v("DSNP"), DataSet).Tables(0).Rows
                        uplate.Tables(0).Rows.Add(CInt(v("ZagID")), broj(r, "RMZ_UPLATA"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}, {"sMessage", ""}}
                Case "FaktureNP_PopulateNalozi", "FaktureNP_PopulateGrid"
                    Dim uplate = Kept(firma, "FaktureNPUplate", False)
                    Dim racun = Function(z As DataRow) linije(z).Sum(Function(s) broj(s, "RMS_IZLAZVPV") + broj(s, "RMS_IZLAZPOREZV"))
                    Dim placeno = Function(z As DataRow) If(uplate Is Nothing OrElse uplate.Tables.Count = 0, 0D, uplate.Tables(0).Select("ZagID = " & CInt(z("RMZ_ID"))).Sum(Function(r) broj(r, "RMZ_UPLATA")))
                    Dim fakture = proknjizena.Where(Function(z) {"21", "22", "23"}.Contains(Tekst(z, "RMZ_VD"))).ToList()
                    Dim t As New DataTable("NP")
                    If op.Name = "FaktureNP_PopulateNalozi" Then
                        t.Columns.Add("RMZ_VN") : t.Columns.Add("RMZ_NALOG") : t.Columns.Add("RMZ_DATNALOG", GetType(Date))
                        For Each g In fakture.GroupBy(Function(z) Tekst(z, "RMZ_VN") & "|" & Tekst(z, "RMZ_NALOG") & "|" & CDate(z("RMZ_DATNALOG")).ToString("s"))
                            If CBool(v("SviNalozi")) OrElse g.Any(Function(z) racun(z) <> placeno(z)) Then t.Rows.Add(Tekst(g.First(), "RMZ_VN"), Tekst(g.First(), "RMZ_NALOG"), CDate(g.First()("RMZ_DATNALOG")))
                        Next
                    Else
                        t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_SKLADISTE") : t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMZ_PARTNER")
                        t.Columns.Add("Racun", GetType(Decimal)) : t.Columns.Add("Uplate", GetType(Decimal))
                        For Each z In naloga(v("VN"), v("Nalog"), v("DatNalog")).Where(Function(x) fakture.Contains(x) AndAlso (CBool(v("SviNalozi")) OrElse racun(x) <> placeno(x)))
                            t.Rows.Add(z("RMZ_ID"), Tekst(z, "RMZ_SKLADISTE"), Tekst(z, "RMZ_DOK"), z("RMZ_DATDOK"), Tekst(z, "RMZ_PARTNER"), racun(z), placeno(z))
                        Next
                    End If
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}, {"sMessage", ""}}
                Case Else
                    Dim fakture = op.Name.EndsWith("Fakture")
                    Dim id = CInt(v("FazID"))
                    Dim vrste = If(fakture, {"21", "22", "23"}, {"31", "32", "33"})
                    Dim t As New DataTable("Dokumenti")
                    t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMZ_PARTNER") : t.Columns.Add("RMZ_SKLADISTE") : t.Columns.Add("RMZ_OTAC_ID", GetType(Integer))
                    For Each z In zaglavlja.Where(Function(x) vrste.Contains(Tekst(x, "RMZ_VD")) AndAlso (id = -100 OrElse If(fakture, CInt(x("RMZ_ID")) = id, broj(x, "RMZ_OTAC_ID") = id)))
                        t.Rows.Add(z("RMZ_ID"), Tekst(z, "RMZ_DOK"), z("RMZ_DATDOK"), Tekst(z, "RMZ_PARTNER"), Tekst(z, "RMZ_SKLADISTE"), broj(z, "RMZ_OTAC_ID"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", set1(t)}}
            End Select
        End SyncLock
        Return Nothing
    End Function

End Class
