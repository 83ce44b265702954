' Stand-in cloud server: the goods inquiries worked out from the goods documents kept in Roba.vb (family "Robno",
' tblRMZag / tblRMSta): the articles' card (Report_KarticeRM: each line of the chosen articles and warehouses in the
' period, with its document) and the stock list (Report_LagerLista: each article's quantity in, less out, in the
' warehouse up to the day, with its value at the chosen price).
Partial Public Class Store

    ''' <summary>The answer of a goods inquiry, or Nothing for any other operation.</summary>
    Private Function RobniUpiti(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudRM" OrElse Not {"Report_KarticeRM", "Report_LagerLista"}.Contains(op.Name) Then Return Nothing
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
            Dim t As New DataTable("RobnoTablica")
            If op.Name = "Report_KarticeRM" Then
                ' The articles are named by their till PLU, the warehouses by id.
                Dim plu = Convert.ToString(ulaz("NizSifriPlu")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim sifre = artikli.Where(Function(a) plu.Contains(Convert.ToString(a("ART_POS_PLUKASE")))).Select(Function(a) Convert.ToString(a("ART_SIFRA"))).ToList()
                Dim sklad = Convert.ToString(ulaz("NizSkladista")).Split(","c).Select(Function(x) x.Trim()).ToList()
                Dim od = CDate(ulaz("OdDat")).Date, doDat = CDate(ulaz("DoDat")).Date
                For Each k In {"RMS_SIFRA", "ART_NAZIV", "SKL_NAZIV", "VDNaziv", "RMZ_DOK", "RMZ_VN", "RMZ_NALOG"}
                    t.Columns.Add(k)
                Next
                t.Columns.Add("RBR", GetType(Integer)) : t.Columns.Add("RMZ_SKLADISTE", GetType(Integer)) : t.Columns.Add("RMZ_DATDOK", GetType(Date))
                Dim iznosi = {"RMS_ULAZ", "RMS_IZLAZ", "RMS_NC", "RMS_MARZA", "RMS_VPC", "RMS_MPC", "RMS_POREZ", "RMS_POPUSTPOS", "RMS_POPUSTV", "RMS_ULAZNV", "RMS_ULAZMARZAV", "RMS_ULAZVPV", "RMS_ULAZPOREZV", "RMS_ULAZMPV", "RMS_IZLAZNV", "RMS_IZLAZMARZAV", "RMS_IZLAZVPV", "RMS_IZLAZPOREZV", "RMS_IZLAZMPV"}
                For Each k In iznosi
                    t.Columns.Add(k, GetType(Decimal))
                Next
                For Each s In stavke.Where(Function(x) sifre.Contains(Convert.ToString(x("RMS_SIFRA"))) AndAlso sklad.Contains(Convert.ToString(zag(x)("RMZ_SKLADISTE"))) AndAlso datum(x) >= od AndAlso datum(x) <= doDat).OrderBy(Function(x) datum(x)).ThenBy(Function(x) CInt(x("RMS_ID")))
                    Dim z = zag(s)
                    Dim r = t.NewRow()
                    r("RBR") = t.Rows.Count + 1 : r("RMS_SIFRA") = s("RMS_SIFRA") : r("ART_NAZIV") = polje(artikal(s("RMS_SIFRA")), "ART_NAZIV")
                    r("RMZ_SKLADISTE") = z("RMZ_SKLADISTE") : r("SKL_NAZIV") = polje(skladista.FirstOrDefault(Function(x) Convert.ToString(x("SKL_ID")) = Convert.ToString(z("RMZ_SKLADISTE"))), "SKL_NAZIV")
                    r("VDNaziv") = polje(z, "RMZ_VD") : r("RMZ_DOK") = polje(z, "RMZ_DOK") : r("RMZ_DATDOK") = polje(z, "RMZ_DATDOK") : r("RMZ_VN") = polje(z, "RMZ_VN") : r("RMZ_NALOG") = polje(z, "RMZ_NALOG")
                    For Each k In iznosi
                        r(k) = broj(s, k)
                    Next
                    t.Rows.Add(r)
                Next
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
                Dim poArtiklu = stavke.Where(Function(x) Convert.ToString(zag(x)("RMZ_SKLADISTE")) = sklad AndAlso datum(x) <= naDan).GroupBy(Function(x) Convert.ToString(x("RMS_SIFRA")))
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
            Dim odgovor As New DataSet("RMIzvjestaji1")
            odgovor.Tables.Add(t)
            Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
        End SyncLock
    End Function

    Private Shared Function Redovi(ds As DataSet) As List(Of DataRow)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New List(Of DataRow)
        Return ds.Tables(0).Rows.Cast(Of DataRow)().ToList()
    End Function

End Class
