' Stand-in cloud server: the goods inquiries worked out from the goods documents kept in Roba.vb (family "Robno",
' tblRMZag / tblRMSta): the articles' card (Report_KarticeRM: each line of the chosen articles and warehouses in the
' period, with its document; Report_KarticaRM, ...Simple: one article's in one warehouse from the day on), the stock
' list (Report_LagerLista: each article's quantity in, less out, in the warehouse up to the day, with its value at the
' chosen price), the documents' turnover (Report_PrometFakturaByte, ..._PoDanima, Report_PrometKalkulacijaByte: each
' invoice, pro-forma or calculation of the warehouses in the period with its lines' sums) and the articles' sales
' (Report_PrometArtikala: each article's invoiced quantity and values in the warehouse in the period, by till).
Partial Public Class Store

    ''' <summary>The answer of a goods inquiry, or Nothing for any other operation.</summary>
    Private Function RobniUpiti(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"Report_KarticeRM", "Report_KarticaRM", "Report_KarticaRMSimple", "Report_LagerLista", "Report_PrometFakturaByte", "Report_PrometFakturaByte_PoDanima", "Report_PrometKalkulacijaByte", "Report_PrometArtikala"}.Contains(op.Name) Then Return Nothing
        SyncLock _lock
            Dim artikli = Redovi(Kept(firma, "Artikli", False))
            Dim grupe = Redovi(Kept(firma, "GrupeArtikala", False))
            Dim skladista = Redovi(Kept(firma, "Sklad", False))
            Dim polje = Function(r As DataRow, k As String) If(r IsNot Nothing AndAlso r.Table.Columns.Contains(k), r(k), DBNull.Value)
            Dim broj = Function(r As DataRow, k As String) If(IsDBNull(polje(r, k)), 0D, Convert.ToDecimal(polje(r, k)))
            Dim artikal = Function(sifra As Object) artikli.FirstOrDefault(Function(a) Convert.ToString(a("ART_SIFRA")) = Convert.ToString(sifra))
            ' Each kept line with its header.
            Dim robno = Kept(firma, "Robno", False)
            Dim zaglavlja = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMZag"), robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID"))), New Dictionary(Of String, DataRow))
            Dim stavke = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMSta"), robno.Tables("tblRMSta").Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.ContainsKey(Convert.ToString(s("RMZ_ID")))), Enumerable.Empty(Of DataRow)())
            Dim zag = Function(s As DataRow) zaglavlja(Convert.ToString(s("RMZ_ID")))
            Dim datum = Function(s As DataRow) If(IsDBNull(polje(zag(s), "RMZ_DATDOK")), Date.MinValue, CDate(zag(s)("RMZ_DATDOK")).Date)
            ' A pro-forma's lines (kinds 3x) move no stock: the cards and the stock list leave them out (the simple card takes them when asked).
            Dim predracun = Function(s As DataRow) Not IsDBNull(polje(zag(s), "RMZ_VD")) AndAlso CInt(zag(s)("RMZ_VD")) \ 10 = 3
            Dim t As New DataTable("RobnoTablica")
            If op.Name.StartsWith("Report_Kartic") Then
                ' The articles are named by their till PLU, the warehouses by id (one article's card: its code, its warehouse, from the day on).
                Dim vrijednost = Function(k As String) If(ulaz.ContainsKey(k), ulaz(k), Nothing)
                Dim plu = Convert.ToString(vrijednost("NizSifriPlu")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim sifre = artikli.Where(Function(a) plu.Contains(Convert.ToString(a("ART_POS_PLUKASE")))).Select(Function(a) Convert.ToString(a("ART_SIFRA"))).ToList()
                Dim sklad = Convert.ToString(vrijednost("NizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim od = Date.MinValue, doDat = Date.MaxValue
                If op.Name <> "Report_KarticeRM" Then
                    sifre = New List(Of String) From {Convert.ToString(ulaz("Sifra"))} : sklad = New List(Of String) From {Convert.ToString(ulaz("Skladiste"))} : od = CDate(ulaz("Datum")).Date
                Else
                    od = CDate(ulaz("OdDat")).Date : doDat = CDate(ulaz("DoDat")).Date
                End If
                For Each k In {"RMS_SIFRA", "ART_NAZIV", "SKL_NAZIV", "VDNaziv", "RMZ_DOK", "RMZ_VN", "RMZ_NALOG"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RBR", GetType(Integer)) : t.Columns.Add("RMZ_SKLADISTE", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                Dim iznosi = {"RMS_ULAZ", "RMS_IZLAZ", "RMS_NC", "RMS_MARZA", "RMS_VPC", "RMS_MPC", "RMS_POREZ", "RMS_POPUSTPOS", "RMS_POPUSTV", "RMS_ULAZNV", "RMS_ULAZMARZAV", "RMS_ULAZVPV", "RMS_ULAZPOREZV", "RMS_ULAZMPV", "RMS_IZLAZNV", "RMS_IZLAZMARZAV", "RMS_IZLAZVPV", "RMS_IZLAZPOREZV", "RMS_IZLAZMPV"}
                For Each k In iznosi
                    t.Columns.Add(k, GetType(Decimal))
                Next
                ' The simple card: its price kind (0 purchase, 1 selling, 2 retail; 3 to 5 the same with the pro-formas).
                Dim cijena = If(op.Name = "Report_KarticaRMSimple", CInt(ulaz("VrstaCijene")), 0)
                For Each s In stavke.Where(Function(x) sifre.Contains(Convert.ToString(x("RMS_SIFRA"))) AndAlso sklad.Contains(Convert.ToString(zag(x)("RMZ_SKLADISTE"))) AndAlso datum(x) >= od AndAlso datum(x) <= doDat AndAlso (cijena >= 3 OrElse Not predracun(x))).OrderBy(Function(x) datum(x)).ThenBy(Function(x) CInt(x("RMS_ID")))
                    Dim z = zag(s)
                    Dim r = t.NewRow()
                    r("RBR") = t.Rows.Count + 1 : r("RMS_SIFRA") = s("RMS_SIFRA") : r("ART_NAZIV") = polje(artikal(s("RMS_SIFRA")), "ART_NAZIV")
                    r("RMZ_SKLADISTE") = z("RMZ_SKLADISTE") : r("SKL_NAZIV") = polje(skladista.FirstOrDefault(Function(x) Convert.ToString(x("SKL_ID")) = Convert.ToString(z("RMZ_SKLADISTE"))), "SKL_NAZIV")
                    r("VDNaziv") = polje(z, "RMZ_VD") : r("RMZ_DOK") = polje(z, "RMZ_DOK") : r("RMZ_DATDOK") = polje(z, "RMZ_DATDOK") : r("RMZ_VN") = polje(z, "RMZ_VN") : r("RMZ_NALOG") = polje(z, "RMZ_NALOG")
                    For Each k In iznosi
                        r(k) = broj(s, k)
                    Next
                    ' The simple card's columns: the line's change of stock (RMS_ULAZNV) and of value (RMS_IZLAZNV), its value in
                    ' (RMS_ULAZMPV) and out (RMS_IZLAZMPV) and its price, at the price kind.
                    If op.Name = "Report_KarticaRMSimple" Then
                        Dim vrsta = {"NV", "VPV", "MPV"}(cijena Mod 3)
                        r("RMS_MPC") = broj(s, {"RMS_NC", "RMS_VPC", "RMS_MPC"}(cijena Mod 3))
                        r("RMS_ULAZMPV") = broj(s, "RMS_ULAZ" & vrsta) : r("RMS_IZLAZMPV") = broj(s, "RMS_IZLAZ" & vrsta)
                        r("RMS_ULAZNV") = broj(s, "RMS_ULAZ") - broj(s, "RMS_IZLAZ") : r("RMS_IZLAZNV") = CDec(r("RMS_ULAZMPV")) - CDec(r("RMS_IZLAZMPV"))
                    End If
                    t.Rows.Add(r)
                Next
            ElseIf op.Name = "Report_PrometArtikala" Then
                ' The invoices' lines (kinds 2x; only the tills' receipts when SamoKasa is not negative) of the warehouse in the period.
                Dim sklad = Convert.ToString(ulaz("Skladiste")), od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date
                Dim samoKasa = CInt(ulaz("SamoKasa")) >= 0
                For Each k In {"RMS_SIFRA", "ART_NAZIV", "ART_JM", "AGP_NAZIV", "RMZ_POS_KASA"}
                    t.Columns.Add(k)
                Next
                For Each k In {"RMS_IZLAZ", "RMS_VPC", "RMS_MPC", "RMS_POPUSTV", "RMS_IZLAZMPV"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                Dim prodaja = stavke.Where(Function(x) Convert.ToString(zag(x)("RMZ_SKLADISTE")) = sklad AndAlso Not IsDBNull(polje(zag(x), "RMZ_VD")) AndAlso CInt(zag(x)("RMZ_VD")) \ 10 = 2 AndAlso
                                              datum(x) >= od AndAlso datum(x) <= doDat AndAlso (Not samoKasa OrElse Not IsDBNull(polje(zag(x), "RMZ_POS_KASA"))))
                For Each g In prodaja.GroupBy(Function(x) Convert.ToString(x("RMS_SIFRA")) & "|" & Convert.ToString(polje(zag(x), "RMZ_POS_KASA"))).OrderBy(Function(x) x.Key)
                    Dim a = artikal(g.First()("RMS_SIFRA"))
                    Dim grupa = grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = Convert.ToString(polje(a, "ART_GRUPA")))
                    Dim kolicina = g.Sum(Function(x) broj(x, "RMS_IZLAZ"))
                    Dim vpv = g.Sum(Function(x) broj(x, "RMS_IZLAZVPV")), mpv = g.Sum(Function(x) broj(x, "RMS_IZLAZMPV"))
                    t.Rows.Add(g.First()("RMS_SIFRA"), polje(a, "ART_NAZIV"), polje(a, "ART_JM"), polje(grupa, "AGP_NAZIV"), polje(zag(g.First()), "RMZ_POS_KASA"),
                               kolicina, If(kolicina = 0, 0D, Math.Round(vpv / kolicina, 4)), If(kolicina = 0, 0D, Math.Round(mpv / kolicina, 4)), g.Sum(Function(x) broj(x, "RMS_POPUSTV")), mpv)
                Next
            ElseIf op.Name.StartsWith("Report_Promet") Then
                ' The documents' kind: invoices 2x, pro-formas 3x, calculations 6x (x: the warehouse's kind).
                Dim vrsta = If(op.Name = "Report_PrometKalkulacijaByte", 6, If(CBool(ulaz("isFakture")), 2, 3))
                Dim sklad = Convert.ToString(ulaz("NizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim partneri = Convert.ToString(ulaz("NizPartnera_PLU")).Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
                Dim od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date
                Dim obrJed = Redovi(Kept(firma, "ObrJed", False))
                Dim partner = Redovi(Kept(firma, "Partneri", False))
                For Each k In {"DOK", "PARTNER", "NALOG", "BF", "RMZ_PRIMALACOPIS"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RBR", GetType(Integer)) : t.Columns.Add("DATDOK", GetType(Date)) : t.Columns.Add("OJ_PLUKASE", GetType(Integer)) : t.Columns.Add("RMZ_VN", GetType(Integer))
                For Each k In {"NV", "MV", "MARZAPOS", "VPV", "POPUSTV", "POREZV", "MPV"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                Dim strana = If(vrsta = 6, "RMS_ULAZ", "RMS_IZLAZ")
                For Each z In zaglavlja.Values.Where(Function(x) Not IsDBNull(polje(x, "RMZ_VD")) AndAlso CInt(x("RMZ_VD")) \ 10 = vrsta AndAlso sklad.Contains(Convert.ToString(x("RMZ_SKLADISTE"))) AndAlso
                                                       Not IsDBNull(polje(x, "RMZ_DATDOK")) AndAlso CDate(x("RMZ_DATDOK")).Date >= od AndAlso CDate(x("RMZ_DATDOK")).Date <= doDat AndAlso
                                                       (partneri.Count = 0 OrElse partneri.Contains(Convert.ToString(x("RMZ_PARTNER"))))).OrderBy(Function(x) CDate(x("RMZ_DATDOK"))).ThenBy(Function(x) CInt(x("RMZ_ID")))
                    Dim s = stavke.Where(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(z("RMZ_ID"))).ToList()
                    Dim zbir = Function(k As String) s.Sum(Function(x) broj(x, k))
                    Dim oj = obrJed.FirstOrDefault(Function(x) Convert.ToString(x("OJ_ID")) = Convert.ToString(polje(z, "RMZ_OBRJED")))
                    Dim r = t.NewRow()
                    r("RBR") = t.Rows.Count + 1 : r("DOK") = z("RMZ_DOK") : r("DATDOK") = z("RMZ_DATDOK") : r("BF") = polje(z, "RMZ_BF") : r("RMZ_PRIMALACOPIS") = polje(z, "RMZ_PRIMALACOPIS")
                    r("PARTNER") = If(polje(partner.FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(z("RMZ_PARTNER"))), "P_NAZIV"), polje(z, "RMZ_PARTNER"))
                    Dim n As Integer
                    Dim cijeli = Function(v As Object) If(Integer.TryParse(Convert.ToString(v), n), CObj(n), DBNull.Value)
                    r("RMZ_VN") = cijeli(polje(z, "RMZ_VN")) : r("OJ_PLUKASE") = cijeli(If(IsDBNull(polje(oj, "OJ_PLUKASE")), polje(z, "RMZ_OBRJED"), oj("OJ_PLUKASE")))
                    r("NALOG") = If(IsDBNull(r("RMZ_VN")), DBNull.Value, CObj(r("RMZ_VN") & "-" & Convert.ToString(z("RMZ_NALOG"))))
                    r("NV") = zbir(strana & "NV") : r("MV") = zbir(strana & "MARZAV") : r("VPV") = zbir(strana & "VPV") : r("POREZV") = zbir(strana & "POREZV") : r("MPV") = zbir(strana & "MPV")
                    r("POPUSTV") = zbir("RMS_POPUSTV") : r("MARZAPOS") = If(CDec(r("NV")) = 0, 0D, Math.Round(CDec(r("MV")) / CDec(r("NV")) * 100, 2))
                    t.Rows.Add(r)
                Next
                t.TableName = "PrometFakturaDT"
                ' The payments' recapitulation (by the same cost centre and posting kind): the payments are not kept here.
                Dim placanja As New DataTable("NacinPlacanja")
                placanja.Columns.Add("NACINPLACANJA") : placanja.Columns.Add("UPLATA", GetType(Decimal)) : placanja.Columns.Add("OJ_PLUKASE", GetType(Integer)) : placanja.Columns.Add("RMZ_VN", GetType(Integer))
                Dim paket As New DataSet("Promet")
                paket.Tables.Add(t) : paket.Tables.Add(placanja)
                Dim ms As New IO.MemoryStream()
                paket.WriteXml(ms, XmlWriteMode.WriteSchema)
                Return Odgovor(op, New Dictionary(Of String, Object) From {{op.Name & "Result", ms.ToArray()}, {"IsZip", False}, {"sMessage", ""}})
            Else
                ' One warehouse; the articles of the chosen groups (by group id; by manufacturer: all), up to the day.
                Dim sklad = Convert.ToString(ulaz("Sklad")), naDan = CDate(ulaz("NaDan")).Date
                Dim niz = Convert.ToString(ulaz("NizGrupa")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim vrstaCijene = CInt(ulaz("VrstaCijene")), vrstaStanja = CInt(ulaz("SamoSaStanjem"))
                Dim vrijednost = If(vrstaCijene = 0, "NV", If(vrstaCijene = 1, "VPV", "MPV"))
                For Each k In {"RMS_SIFRA", "ART_NAZIV", "ART_KATBR", "ART_ZAMJENSKI", "ART_VRSTA", "AGP_NAZIV", "AGP_KATEGORIJA"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RMS_ULAZ", GetType(Decimal)) : t.Columns.Add("RMS_NC", GetType(Decimal)) : t.Columns.Add("RMS_ULAZNV", GetType(Decimal))
                Dim poArtiklu = stavke.Where(Function(x) Convert.ToString(zag(x)("RMZ_SKLADISTE")) = sklad AndAlso datum(x) <= naDan AndAlso Not predracun(x)).GroupBy(Function(x) Convert.ToString(x("RMS_SIFRA")))
                For Each g In poArtiklu
                    Dim a = artikal(g.Key)
                    Dim grupa = grupe.FirstOrDefault(Function(x) Convert.ToString(x("AGP_ID")) = Convert.ToString(polje(a, "ART_GRUPA")))
                    If CInt(ulaz("Grupa_Proizvodjac")) <> 1 AndAlso Not niz.Contains(Convert.ToString(polje(a, "ART_GRUPA"))) Then Continue For
                    Dim stanje = g.Sum(Function(x) broj(x, "RMS_ULAZ") - broj(x, "RMS_IZLAZ"))
                    Dim iznos = g.Sum(Function(x) broj(x, "RMS_ULAZ" & vrijednost) - broj(x, "RMS_IZLAZ" & vrijednost))
                    If (vrstaStanja = 1 AndAlso stanje <= 0) OrElse (vrstaStanja = 2 AndAlso stanje >= 0) Then Continue For
                    t.Rows.Add(g.Key, polje(a, "ART_NAZIV"), polje(a, "ART_KATBR"), polje(a, "ART_ZAMJENSKI"), polje(a, "ART_VRSTA"), polje(grupa, "AGP_NAZIV"), polje(grupa, "AGP_KATEGORIJA"),
                               stanje, If(stanje = 0, 0D, Math.Round(iznos / stanje, 4)), iznos)
                Next
                t.DefaultView.Sort = If(CBool(ulaz("SortPoNazivu")), "ART_NAZIV", "RMS_SIFRA")
                t = t.DefaultView.ToTable()
                t.TableName = "RobnoTablica"
            End If
            Dim izvjestaj As New DataSet("RMIzvjestaji1")
            izvjestaj.Tables.Add(t)
            Return New Dictionary(Of String, Object) From {{"", izvjestaj}, {"sMessage", ""}}
        End SyncLock
    End Function

    Private Shared Function Redovi(ds As DataSet) As List(Of DataRow)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New List(Of DataRow)
        Return ds.Tables(0).Rows.Cast(Of DataRow)().ToList()
    End Function

End Class
