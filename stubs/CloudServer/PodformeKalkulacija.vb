' Stand-in cloud server: the answers of the calculations' sub-dialogs, worked out from the kept rows. The mobile readers'
' lines (Kalkulacije_MobilniCitaci, DTStavke: PARTNER, BARKOD, KOL): each barcode's article (the kept barcodes, family
' BarKode) becomes a line of the calculation ZagID with that quantity in (RMS_ULAZ) and the barcode as entered; the
' barcodes no article has are the answer's text. A partner's short info (PartnerKratkiInfo): the debit and credit of its
' kept ledger lines (GKStavke) on customer accounts (kDug, kPot; K_TIPKONTA 152) and on supplier accounts (dDug, dPot; 153).
' The receipt's distribution to other warehouses (KalkulacijaRasporedPRI): its lines (Kalkulacija_RasporedNenarucenihGrid:
' the kept lines of ZagID with their article's name; no customer orders are kept against them, so all is free), the stock
' of the articles of the PLUs sent per kept warehouse (ArtikalInfoPoDokumentu: lines in less lines out of the headers of
' that warehouse), and the transfers (Kalkulacija_RasporedNenarucenihKolicina: per receiving warehouse of ZaPrenosnice one
' transfer out of KalkSklad, kind 50 + the warehouse's kind as the transfers' screen has them, its receiving side kept as
' Roba.vb keeps a transfer's, the lines' quantities out there and in here). The years of a goods documents' screen
' (CloudRM PopulateCBOGodina, its kind VD): the years of the kept headers of that kind, which its year view lists.
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme5(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        Select Case op.Name
            Case "PopulateCBOGodina"
                If op.Contract <> "ICloudRM" Then Return Nothing
                Dim t As New DataTable("Godine")
                t.Columns.Add("DD", GetType(String)) : t.Columns.Add("Naziv", GetType(String))
                SyncLock _lock
                    For Each g In RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(z) s(z("RMZ_VD")) = s(ulaz("VD")) AndAlso Not IsDBNull(z("RMZ_DATDOK"))).
                                  Select(Function(z) CDate(z("RMZ_DATDOK")).Year).Distinct().OrderByDescending(Function(x) x)
                        t.Rows.Add(CStr(g), CStr(g))
                    Next
                End SyncLock
                Dim ds As New DataSet("Godine") : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "Kalkulacije_MobilniCitaci"
                Dim nema As New List(Of String)
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim sta = RobnaTabela(ds, "tblRMSta")
                    Dim kodovi = Redovi(Kept(firma, "BarKode", False))
                    For Each r As DataRow In CType(ulaz("DTStavke"), DataTable).Rows
                        Dim bk = kodovi.FirstOrDefault(Function(x) s(x("ART_BARKOD")) = s(r("BARKOD")))
                        If bk Is Nothing Then nema.Add(s(r("BARKOD"))) : Continue For
                        Dim n = sta.NewRow()
                        n("RMS_ID") = NajveciId(ds) + 1 : n("RMZ_ID") = CInt(ulaz("ZagID")) : n("RMS_SIFRA") = bk("ART_SIFRA") : n("RMS_ULAZ") = CDec(r("KOL"))
                        If sta.Columns.Contains("RMS_UNESENIBARKOD") Then n("RMS_UNESENIBARKOD") = s(r("BARKOD"))
                        sta.Rows.Add(n)
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", If(nema.Count = 0, "", "Ne postoje barkodovi:|" & String.Join("|", nema))}, {"odgovor", 0}})
            Case "PartnerKratkiInfo"
                Dim tipovi As New Dictionary(Of String, String)
                Dim zbir = Function(tip As String, kolona As String) Knjizenja(firma, tipovi).Where(Function(r) s(r("GKM_PARTNER")) = s(ulaz("Partner")) AndAlso
                                                                               If(tipovi.ContainsKey(s(r("GKM_KONTO"))), tipovi(s(r("GKM_KONTO"))), "") = tip).Sum(Function(r) Iznos(r, kolona))
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"Opis", ""}, {"kDug", zbir("152", "GKM_DUGUJE")}, {"kPot", zbir("152", "GKM_POTRAZUJE")},
                                                               {"dDug", zbir("153", "GKM_DUGUJE")}, {"dPot", zbir("153", "GKM_POTRAZUJE")}})
            Case "Kalkulacija_RasporedNenarucenihGrid"
                Dim ds As New DataSet(op.Name)
                SyncLock _lock
                    Dim sta = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta")
                    Dim t = sta.Clone()
                    If Not t.Columns.Contains("ART_NAZIV") Then t.Columns.Add("ART_NAZIV")
                    Dim artikli = Redovi(Kept(firma, "Artikli", False))
                    For Each r In sta.Select("RMZ_ID = " & CInt(ulaz("ZagID")))
                        t.ImportRow(r)
                        t.Rows(t.Rows.Count - 1)("ART_NAZIV") = artikli.Where(Function(a) s(a("ART_SIFRA")) = s(r("RMS_SIFRA"))).Select(Function(a) a("ART_NAZIV")).FirstOrDefault()
                    Next
                    ds.Tables.Add(t)
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "ArtikalInfoPoDokumentu"
                Dim t As New DataTable("ArtikalInfo")
                For Each k In {"SKLADISTE", "SKLADISTENAZIV", "ART_SIFRA", "ART_NAZIV", "ART_NAZIV2", "ART_KATBR", "ART_JM", "ART_VRSTA", "ART_ZAMJENSKI", "ART_GRUPA", "ART_PROIZVID",
                               "STANJE", "DNEVNIULAZ", "DNEVNIIZLAZ", "IZLAZ", "PRODAJA", "REZERVACIJA", "RASPOLOZIVO", "NC", "VPC", "VPCNeto", "POPUSTPOS", "MPC", "MPCNeto"}
                    t.Columns.Add(k, If(k = "SKLADISTE", GetType(Integer), If(Array.IndexOf({"STANJE", "DNEVNIULAZ", "DNEVNIIZLAZ", "IZLAZ", "PRODAJA", "REZERVACIJA", "RASPOLOZIVO", "NC", "VPC", "VPCNeto", "POPUSTPOS", "MPC", "MPCNeto"}, k) >= 0, GetType(Decimal), GetType(String))))
                Next
                Dim plu = s(ulaz("PLUovi")).Split(","c).Select(Function(x) x.Trim()).ToList()
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim zag = RobnaTabela(ds, "tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(r) s(r("RMZ_ID")), Function(r) s(r("RMZ_SKLADISTE")))
                    Dim broj = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Not IsDBNull(r(k)), CDec(r(k)), 0D)
                    Dim stavke = RobnaTabela(ds, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(r) zag.ContainsKey(s(r("RMZ_ID")))).ToList()
                    For Each a In Redovi(Kept(firma, "Artikli", False)).Where(Function(x) x.Table.Columns.Contains("ART_POS_PLUKASE") AndAlso plu.Contains(s(x("ART_POS_PLUKASE"))))
                        For Each sk In Redovi(Kept(firma, "Sklad", False))
                            Dim svoje = stavke.Where(Function(r) s(r("RMS_SIFRA")) = s(a("ART_SIFRA")) AndAlso zag(s(r("RMZ_ID"))) = s(sk("SKL_ID"))).ToList()
                            If svoje.Count = 0 Then Continue For
                            Dim n = t.NewRow()
                            For Each c As DataColumn In t.Columns
                                If a.Table.Columns.Contains(c.ColumnName) Then n(c) = a(c.ColumnName)
                                If c.DataType Is GetType(Decimal) Then n(c) = 0D
                            Next
                            n("SKLADISTE") = sk("SKL_ID") : n("SKLADISTENAZIV") = sk("SKL_NAZIV")
                            n("STANJE") = svoje.Sum(Function(r) broj(r, "RMS_ULAZ") - broj(r, "RMS_IZLAZ")) : n("RASPOLOZIVO") = n("STANJE")
                            t.Rows.Add(n)
                        Next
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
            Case "Kalkulacija_RasporedNenarucenihKolicina"
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim zag = RobnaTabela(ds, "tblRMZag"), sta = RobnaTabela(ds, "tblRMSta")
                    Dim izvor = CInt(ulaz("KalkSklad"))
                    For Each grupa In CType(ulaz("DS"), DataSet).Tables(0).Rows.Cast(Of DataRow)().GroupBy(Function(r) CInt(r("SKLADISTE")))
                        Dim ids = {NajveciId(ds) + 1, NajveciId(ds) + 2}
                        For Each strana In {0, 1}
                            Dim z = zag.NewRow()
                            z("RMZ_ID") = ids(strana) : z("RMZ_VD") = 50 + VrstaSkladista(firma, izvor) : z("RMZ_DATDOK") = Date.Today
                            z("RMZ_SKLADISTE") = If(strana = 0, izvor, grupa.Key) : z("RMZ_ISPORUKA_BROJ") = If(strana = 0, grupa.Key, izvor) : z("RMZ_OTAC_ID") = ids(1 - strana)
                            z("RMZ_DOK") = CStr(zag.Rows.Cast(Of DataRow)().Count(Function(r) s(r("RMZ_SKLADISTE")) = s(z("RMZ_SKLADISTE")) AndAlso s(r("RMZ_VD")) = s(z("RMZ_VD"))) + 1)
                            If zag.Columns.Contains("RMZ_NAPOMENA") Then z("RMZ_NAPOMENA") = s(ulaz("KalkDok"))
                            zag.Rows.Add(z)
                        Next
                        For Each r In grupa
                            For Each strana In {0, 1}
                                Dim n = sta.NewRow()
                                n("RMS_ID") = NajveciId(ds) + 1 : n("RMZ_ID") = ids(strana) : n("RMS_SIFRA") = r("SIFRA") : n(If(strana = 0, "RMS_IZLAZ", "RMS_ULAZ")) = r("KOLICINA")
                                sta.Rows.Add(n)
                            Next
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
        End Select
        Return Nothing
    End Function

End Class
