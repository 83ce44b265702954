' Stand-in cloud server: the hotel's, real estate's, contracts' and travel orders' prints and lists, worked out from what
' the program kept.
' The travel orders' prints (CloudAlati PutniTeretni_Print, PutniIno_Print): the kept order (families PutniTeretni,
' PutniIno) whose number (first column) is the ID sent, in the report's table (dtPutniVozila; dtPutniIno, which the
' report binds to nothing). A contract's print (CloudRMServisi4 Tender_Report): the kept contract (TenderiZag) and its
' items (TenderiSta), one row an item in table DTTender with the article's name (ArtikalNaziv) and the values at the agreed
' prices (VPV, MPV). A contract's items from a sheet (CloudSifrarnici2 tbrNeRealSta_ImportExcel_Novi): each row a new item
' of the contract ZagID, the article's name and unit from the kept articles; an unknown code refuses the sheet.
' The hotel: the journal's print (CloudHotel Zurnal_Print: the journal's lines of the property, day and source, as the
' journal's list gives them), a stay's vouchers (FrontDesk_VauchersPrint: the parts of its service's package marked as a
' voucher, COM_VAUCHER), the stays to post to (Boravci_Browse: checked in, not out), a stay's guest (FrontDesk_GetPartnerMain:
' the guest, else the company), the groups (FrontDesk_PopulateGrupe: the property's events, "<*>" 0 first), a room type
' and category's service and price (FrontDesk_GetTipKatCijena: its first active rate in the warehouse and its price there),
' the resources' rates and a rate's package (Resources_PopulateGV, Resources_PopulateGVStruktura: as Rates_PopulateGrid and
' the Complexi list, Hotel.vb) and the overbooking (Resources_PopulatePG_Po_Sobama_OverBooking, _Po_TipKat_OverBooking:
' each room of the type and category a day of the period counted 1, each stay covering the day -1 on its room, or also
' without a room for the types and categories; the sums show the free rooms and the overbooked).
' The real estate: a lease contract's copy (CloudReal Ugovori_Copy: the contract and its premises under new ids); the
' fiscal devices' next contract number (CloudAlati Fiskalizacija_NextUgovor: one more than the largest whole number kept);
' a template's mail-merge rows (CloudAlati UT_Print: one row a record named, by the template's kind: 1 partners by their
' till PLU, 2 contracts for work, 3/4 contracts with customers/suppliers, 5 and 6 goods headers; each with its partner's
' P_ columns).

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Hotel2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim v = Function(k As String) If(ulaz.ContainsKey(k), ulaz(k), Nothing)
        Dim s = Function(x As Object) Convert.ToString(x)
        Dim odgovor As New DataSet(op.Name)
        Dim izlaz As New Dictionary(Of String, Object)
        For Each p In op.Params.Where(Function(x) x.IsByRef)
            izlaz(p.Name) = If(p.Type Is GetType(String), CObj(""), v(p.Name))
        Next
        SyncLock _lock
            Dim svi = Function(porodica As String) As List(Of DataRow)
                          Dim ds = Kept(firma, porodica, False)
                          Return If(ds Is Nothing OrElse ds.Tables.Count = 0, New List(Of DataRow), ds.Tables(0).Rows.Cast(Of DataRow)().ToList())
                      End Function
            Dim naziv = Function(porodica As String, kolona As String, vrijednost As Object, polje As String) Tekst(Red(firma, porodica, kolona, vrijednost), polje)
            ' A stay's days: its stay, else its reservation.
            Dim dan = Function(r As DataRow, bor As String, rez As String) If(IsDBNull(r(bor)), If(IsDBNull(r(rez)), Date.MinValue, CDate(r(rez))), CDate(r(bor))).Date
            Select Case op.Name
                Case "PutniTeretni_Print", "PutniIno_Print"
                    If op.Contract <> "ICloudAlati" Then Return Nothing
                    Dim ds = Kept(firma, op.Name.Substring(0, op.Name.Length - 6), False)
                    If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                        Dim t = ds.Tables(0).Clone()
                        t.TableName = If(op.Name = "PutniTeretni_Print", "dtPutniVozila", "dtPutniIno")
                        For Each r In ds.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) s(x(0)) = s(v("ID")))
                            t.ImportRow(r)
                        Next
                        odgovor.Tables.Add(t)
                    End If
                Case "Tender_Report"
                    Dim t = odgovor.Tables.Add("DTTender")
                    For Each k In {"UG_BROJUGOVORA", "UG_ANEXUGOVORA", "UG_NASLOV", "UG_NAPOMENA", "UGS_SIFRA", "ArtikalNaziv"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("UG_DATUMUGOVORA", GetType(Date)) : t.Columns.Add("UG_ZAVRSETKA", GetType(Date))
                    For Each k In {"UGS_TRAZENAKOLICINA", "UGS_UGOVORENAVPC", "UGS_UGOVORENAMPC", "VPV", "MPV"}
                        t.Columns.Add(k, GetType(Decimal))
                    Next
                    Dim z = Red(firma, "TenderiZag", "UG_ID", v("Tender"))
                    Dim broj = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                    For Each st In svi("TenderiSta").Where(Function(x) z IsNot Nothing AndAlso s(x("UG_ID")) = s(z("UG_ID")))
                        Dim n = t.NewRow()
                        For Each k In {"UG_BROJUGOVORA", "UG_ANEXUGOVORA", "UG_NASLOV", "UG_NAPOMENA", "UG_DATUMUGOVORA", "UG_ZAVRSETKA"}
                            n(k) = z(k)
                        Next
                        n("UGS_SIFRA") = st("UGS_SIFRA") : n("ArtikalNaziv") = naziv("Artikli", "ART_SIFRA", st("UGS_SIFRA"), "ART_NAZIV")
                        n("UGS_TRAZENAKOLICINA") = broj(st, "UGS_TRAZENAKOLICINA") : n("UGS_UGOVORENAVPC") = broj(st, "UGS_UGOVORENAVPC") : n("UGS_UGOVORENAMPC") = broj(st, "UGS_UGOVORENAMPC")
                        n("VPV") = CDec(n("UGS_TRAZENAKOLICINA")) * CDec(n("UGS_UGOVORENAVPC")) : n("MPV") = CDec(n("UGS_TRAZENAKOLICINA")) * CDec(n("UGS_UGOVORENAMPC"))
                        t.Rows.Add(n)
                    Next
                Case "tbrNeRealSta_ImportExcel_Novi"
                    Dim ds = Kept(firma, "TenderiSta", True)
                    Dim redovi = CType(v("DS"), DataSet).Tables(0).Rows.Cast(Of DataRow)().ToList()
                    Dim nema = redovi.Select(Function(r) s(r("UGS_SIFRA"))).Where(Function(x) Red(firma, "Artikli", "ART_SIFRA", x) Is Nothing).Distinct().ToList()
                    If nema.Count > 0 Then Return New Dictionary(Of String, Object) From {{"", "Nema artikla: " & String.Join(", ", nema)}}
                    Dim t = ds.Tables(0)
                    For Each r In redovi
                        Dim n = t.NewRow()
                        For Each c As DataColumn In r.Table.Columns
                            If t.Columns.Contains(c.ColumnName) AndAlso Not IsDBNull(r(c)) Then n(c.ColumnName) = r(c)
                        Next
                        n("UGS_ID") = NajveciId(ds) + 1 : n("UG_ID") = v("ZagID")
                        n("ART_NAZIV") = naziv("Artikli", "ART_SIFRA", r("UGS_SIFRA"), "ART_NAZIV") : n("ART_JM") = naziv("Artikli", "ART_SIFRA", r("UGS_SIFRA"), "ART_JM")
                        t.Rows.Add(n)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "Zurnal_Print"
                    ' The journal list's lines of the day (Hotel.vb), in the columns a journal prints.
                    Dim upit As New Dictionary(Of String, Object) From {{"ObjekatID", v("ObjekatID")}, {"POSS_ID", 0}, {"VrstaID", v("SourceID")}, {"Datum", v("Datum")}, {"DoDatum", v("Datum")}}
                    Dim linije = CType(HotelObracun(firma, New Operacija With {.Contract = op.Contract, .Name = "Zurnal_PopulateGrid"}, upit)(""), DataSet).Tables(0)
                    Dim kolone = {"Soba", "POSS_OSOBAIME", "Naziv", "Z_KOL", "Z_DUGUJE", "Z_POTRAZUJE", "NP_NAZIV"}.Where(Function(k) linije.Columns.Contains(k)).ToArray()
                    odgovor.Tables.Add(linije.DefaultView.ToTable("Zurnal", False, kolone))
                Case "FrontDesk_VauchersPrint"
                    Dim p = Red(firma, "Posjete", "POSS_ID", v("PossID"))
                    Dim t = odgovor.Tables.Add("Vaucheri")
                    For Each k In {"POSS_ID", "GOST", "SOBA", "SIFRA", "NAZIV"}
                        t.Columns.Add(k)
                    Next
                    t.Columns.Add("DOLAZAK", GetType(Date)) : t.Columns.Add("ODLAZAK", GetType(Date)) : t.Columns.Add("KOL", GetType(Decimal))
                    For Each c In svi("Complexi").Where(Function(x) p IsNot Nothing AndAlso s(x("COM_ARTIKAL1")) = s(p("POSS_ARTIKAL")) AndAlso s(x("COM_OBJEKATID")) = s(p("POSS_OBJEKATID")) AndAlso True.Equals(x("COM_VAUCHER")))
                        t.Rows.Add(p("POSS_ID"), p("POSS_OSOBAIME"), naziv("Sobe", "ID", p("POSS_SOB_ID"), "Broj"), c("COM_ARTIKAL2"), naziv("Artikli", "ART_SIFRA", c("COM_ARTIKAL2"), "ART_NAZIV"),
                                   dan(p, "POSS_ODBOR", "POSS_ODREZ"), dan(p, "POSS_DOBOR", "POSS_DOREZ"), c("COM_KOL"))
                    Next
                Case "Boravci_Browse"
                    Dim ds = Kept(firma, "Posjete", False)
                    Dim t = If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataTable("Posjete"), ds.Tables(0).Clone())
                    For Each p In svi("Posjete").Where(Function(x) True.Equals(x("POSS_CHECKIN")) AndAlso Not True.Equals(x("POSS_CHECKOUT")))
                        t.ImportRow(p)
                    Next
                    odgovor.Tables.Add(t)
                Case "FrontDesk_GetPartnerMain"
                    Dim p = Red(firma, "Posjete", "POSS_ID", v("PossID"))
                    izlaz("") = If(p Is Nothing, "", If(s(p("POSS_OSOBAID")) <> "", s(p("POSS_OSOBAID")), s(p("POSS_FIRMAID"))))
                    Return izlaz
                Case "FrontDesk_PopulateGrupe"
                    Dim t = odgovor.Tables.Add("Grupe")
                    t.Columns.Add("VM", GetType(Integer)) : t.Columns.Add("DM")
                    t.Rows.Add(0, "<*>")
                    For Each g In svi("Events").Where(Function(x) s(x("POG_OBJEKATID")) = s(v("ObjekatID")) AndAlso Not False.Equals(x("POG_AKTIVNO")))
                        t.Rows.Add(g("POG_ID"), g("POG_NAZIV"))
                    Next
                Case "FrontDesk_GetTipKatCijena"
                    Dim rate = svi("Rates").FirstOrDefault(Function(x) s(x("RAT_TIP")) = s(v("Tip")) AndAlso s(x("RAT_KAT")) = s(v("Kat")) AndAlso s(x("RAT_SKLADISTE")) = s(v("Sklad")) AndAlso Not False.Equals(x("RAT_AKTIVNO")))
                    Dim cijena = If(rate Is Nothing, Nothing, svi("SkladCijene_Stream").FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(v("Sklad")) AndAlso s(x("SKC_SIFRA")) = s(rate("RAT_SIFRA"))))
                    izlaz("") = "" : izlaz("Sifra") = If(rate Is Nothing, "", s(rate("RAT_SIFRA")))
                    izlaz("MPC") = If(cijena Is Nothing OrElse IsDBNull(cijena("SKC_CIJENASA")), 0D, CDec(cijena("SKC_CIJENASA")))
                    Return izlaz
                Case "Resources_PopulateGV", "Resources_PopulateGVStruktura"
                    ' A room type and category's rates in the warehouse, or a rate's package parts (Hotel.vb).
                    Dim upit = If(op.Name = "Resources_PopulateGV", New Dictionary(Of String, Object) From {{"Tip", v("Tip")}, {"Kat", v("Kat")}, {"Sklad", v("Skladiste")}},
                                                                     New Dictionary(Of String, Object) From {{"Artikal", v("Artikal1")}, {"Objekat", v("ObjekatID")}})
                    odgovor = CType(HotelObracun(firma, New Operacija With {.Contract = op.Contract, .Name = If(op.Name = "Resources_PopulateGV", "Rates_PopulateGrid", "Complexi_PopulateGridArtikal2")}, upit)(""), DataSet)
                Case "Resources_PopulatePG_Po_Sobama_OverBooking", "Resources_PopulatePG_Po_TipKat_OverBooking"
                    Dim t = odgovor.Tables.Add("Resursi")
                    For Each k In {"Broj", "Tip", "Kategorija", "MjesecOpisno", "DanOpisno"}
                        t.Columns.Add(k)
                    Next
                    For Each k In {"ID", "Godina", "DanBroj", "HC", "MT", "Brojac"}
                        t.Columns.Add(k, GetType(Integer))
                    Next
                    t.Columns.Add("Datum", GetType(Date))
                    Dim tip = s(v("MyTip")), kat = s(v("MyKat"))
                    Dim odgovara = Function(tp As Object, kt As Object) ({"", "%"}.Contains(tip) OrElse s(tp) = tip) AndAlso ({"", "%"}.Contains(kat) OrElse s(kt) = kat)
                    ' The property (the types and categories' call sends it as Skladiste).
                    Dim objekat = s(If(v("ObjekatID"), v("Skladiste")))
                    Dim sobe = svi("Sobe").Where(Function(x) s(x("ObjekatID")) = objekat AndAlso odgovara(x("Tip"), x("Kat"))).OrderBy(Function(x) s(x("Broj"))).ToList()
                    Dim status = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Not IsDBNull(r(k)), CInt(r(k)), 0)
                    Dim poSobama = op.Name.Contains("Po_Sobama")
                    Dim boravci = svi("Posjete").Where(Function(x) s(x("POSS_OBJEKATID")) = objekat AndAlso odgovara(x("POSS_SOB_TIP"), x("POSS_SOB_KAT")) AndAlso
                                                           (Not poSobama OrElse sobe.Any(Function(r) s(r("ID")) = s(x("POSS_SOB_ID"))))).ToList()
                    Dim d = CDate(v("OdDat")).Date
                    While d <= CDate(v("DoDat")).Date
                        Dim dd = d
                        Dim dodaj = Sub(id As Object, broj As Object, tp As Object, kt As Object, hc As Integer, mt As Integer, brojac As Integer) t.Rows.Add(broj, tp, kt, dd.ToString("MMMM"), dd.ToString("ddd"), id, dd.Year, dd.Day, hc, mt, brojac, dd)
                        For Each r In sobe
                            dodaj(r("ID"), r("Broj"), r("Tip"), r("Kat"), status(r, "HCStatus"), status(r, "MTStatus"), 1)
                        Next
                        For Each p In boravci.Where(Function(x) dan(x, "POSS_ODBOR", "POSS_ODREZ") <= dd AndAlso dan(x, "POSS_DOBOR", "POSS_DOREZ") > dd)
                            dodaj(If(IsDBNull(p("POSS_SOB_ID")), 0, p("POSS_SOB_ID")), naziv("Sobe", "ID", p("POSS_SOB_ID"), "Broj"), p("POSS_SOB_TIP"), p("POSS_SOB_KAT"), 0, 0, -1)
                        Next
                        d = d.AddDays(1)
                    End While
                Case "Ugovori_Copy"
                    If op.Contract <> "ICloudReal" Then Return Nothing
                    Dim u = Red(firma, "Ugovori", "UG_ID", v("UgovorID"))
                    If u Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "Nema ugovora " & s(v("UgovorID"))}}
                    ' A copy of a row under the next id of its family, its parent's id set (the premises' contract).
                    Dim kopiraj = Function(r As DataRow, kljuc As String, otac As String, otacId As Object) As DataRow
                                      Dim n = r.Table.NewRow()
                                      n.ItemArray = r.ItemArray
                                      n(kljuc) = r.Table.Rows.Cast(Of DataRow)().Max(Function(x) CInt(x(kljuc))) + 1
                                      If otac IsNot Nothing Then n(otac) = otacId
                                      r.Table.Rows.Add(n)
                                      Return n
                                  End Function
                    Dim kopija = kopiraj(u, "UG_ID", Nothing, Nothing)
                    Dim prostori = Kept(firma, "Ugovori_Poslovni", False)
                    If prostori IsNot Nothing AndAlso prostori.Tables.Count > 0 AndAlso prostori.Tables(0).Columns.Contains("UPP_UG_ID") Then
                        For Each r In prostori.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) s(x("UPP_UG_ID")) = s(u("UG_ID"))).ToList()
                            kopiraj(r, "UPP_ID", "UPP_UG_ID", kopija("UG_ID"))
                        Next
                    End If
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "Fiskalizacija_NextUgovor"
                    Dim broj = 0
                    Dim najveci = svi("FiskalniRegistar").Select(Function(x) If(Integer.TryParse(s(x("UGOVOR")), broj), broj, 0)).DefaultIfEmpty(0).Max()
                    izlaz("") = CStr(najveci + 1)
                    Return izlaz
                Case "UT_Print"
                    If op.Contract <> "ICloudAlati" Then Return Nothing
                    ' The family and key of the records a template's kind prints, and their partner's column.
                    Dim izvor = New Dictionary(Of Integer, String()) From {{1, {"Partneri", "P_PLUKASE", ""}}, {2, {"UgovoriOD", "UG_ID", "UG_PARTNER"}}, {3, {"TenderiZag", "UG_ID", "UG_ZAKUPACID"}},
                                                                        {4, {"TenderiZag", "UG_ID", "UG_ZAKUPACID"}}, {5, {"Robno", "RMZ_ID", "RMZ_PARTNER"}}, {6, {"Robno", "RMZ_ID", "RMZ_PARTNER"}}}
                    Dim t As New DataTable("DT")
                    odgovor.Tables.Add(t)
                    If Not izvor.ContainsKey(CInt(v("Tip"))) Then Exit Select
                    Dim par = izvor(CInt(v("Tip")))
                    Dim ds = Kept(firma, par(0), False)
                    Dim zapisi = If(ds Is Nothing, Nothing, If(par(0) = "Robno", RobnaTabela(ds, "tblRMZag"), If(ds.Tables.Count > 0, ds.Tables(0), Nothing)))
                    If zapisi Is Nothing OrElse Not zapisi.Columns.Contains(par(1)) Then Exit Select
                    Dim partneri = Kept(firma, "Partneri", False)
                    For Each izv In {zapisi, If(par(2) = "" OrElse partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0))}.Where(Function(x) x IsNot Nothing)
                        For Each c As DataColumn In izv.Columns
                            If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                        Next
                    Next
                    For Each id In s(v("Zags")).Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "")
                        Dim idd = id
                        For Each r In zapisi.Rows.Cast(Of DataRow)().Where(Function(x) s(x(par(1))) = idd)
                            Dim n = t.NewRow()
                            Dim p = If(par(2) = "" OrElse Not zapisi.Columns.Contains(par(2)), Nothing, Red(firma, "Partneri", "P_SIFRA", r(par(2))))
                            For Each izv In {p, r}.Where(Function(x) x IsNot Nothing)
                                For Each c As DataColumn In izv.Table.Columns
                                    n(c.ColumnName) = izv(c)
                                Next
                            Next
                            t.Rows.Add(n)
                        Next
                    Next
                Case Else
                    Return Nothing
            End Select
        End SyncLock
        izlaz("") = Napravi(op.ReturnType, "Result", odgovor, VrstaOperacije.Citanje, Nothing)
        Return izlaz
    End Function

End Class
