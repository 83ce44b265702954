' Stand-in cloud server: the deletes of the goods documents that Roba.vb keeps (a header goes with its lines, a
' transfer with its receiving side), a new document made from an order (FaktServis_SnimanjeNoveFakture), a copied
' document's lines, a customer order made by its wizard, the supplier orders' line wizard's articles and the lines it
' saves, the print data of an invoice's delivery note and of an
' order's warehouse order and the exchange-rate list's import. The ids come as the program sends them: one id or a
' comma-separated list (xNiz, ZagIDs, nizID, ZagID, Niz, stavkaID).
Partial Public Class Store

    Private Shared ReadOnly RobnaBrisanja As String() = {"DeleteZag", "DeleteZagFakt", "DeleteZagFaktVise", "DeleteZagPredRn", "DeleteZagPri", "DeleteSta", "DeleteStaPri"}

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Dokument(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        ' The central bank's list is out of the stand-in's reach: the import adds no rate, and the rates kept (Snimi_KursnaLista)
        ' are what the program's refresh after the import reads.
        If op.Name = "Import_KursnaLista" Then Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
        ' A document from an order's header and lines (tables tblRMZag, tblRMSta): lines made from an order (izNarudzbeJe)
        ' go out of the warehouse, the order's quantity and amounts (RMS_ULAZ...) become the document's (RMS_IZLAZ...).
        If op.Name = "FaktServis_SnimanjeNoveFakture" AndAlso op.Contract = "ICloudRM" Then
            Dim xDS = CType(ulaz("xDS"), DataSet)
            Dim premjesti = If(True.Equals(ulaz("izNarudzbeJe")), {"", "VPV", "MPV"}.Select(Function(k) {"RMS_ULAZ" & k, "RMS_IZLAZ" & k}).ToArray(), New String()() {})
            Return New Dictionary(Of String, Object) From {{"", NoviDokument(firma, xDS.Tables("tblRMZag").Rows(0), xDS.Tables("tblRMSta").Rows.Cast(Of DataRow)(), premjesti)}, {"sMsg", ""}}
        End If
        ' The customer orders' wizard (NarudzbeKupacaWizardKreiranje): an order from its header (table Zaglavlje) and the codes
        ' and quantities entered (Stavke: RMS_SIFRA, RMS_IZLAZ); an order keeps its quantity in RMS_ULAZ, as its own screen saves it.
        If op.Name = "NarudzbeKupacaWizardKreiranje" Then
            Dim ds = CType(ulaz("xDS"), DataSet)
            ' A new order's status is the first (1), as the order screen's new header starts.
            Dim zag = ds.Tables("Zaglavlje")
            If Not zag.Columns.Contains("RMZ_POS_STATUS") Then zag.Columns.Add("RMZ_POS_STATUS", GetType(Short)) : zag.Rows(0)("RMZ_POS_STATUS") = 1S
            NoviDokument(firma, ds.Tables("Zaglavlje").Rows(0), ds.Tables("Stavke").Rows.Cast(Of DataRow)(), {({"RMS_IZLAZ", "RMS_ULAZ"})})
            Return New Dictionary(Of String, Object) From {{"", ""}}
        End If
        ' A copy (or storno) of an invoice's lines (SnimiStaPrekoCopy): the lines of the old header under the new one, their
        ' quantities and amounts (RMS_ULAZ..., RMS_IZLAZ...) times Koeficijent (1 a copy, -1 a storno).
        If op.Name = "SnimiStaPrekoCopy" Then
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", True)
                Dim stavke = RobnaTabela(ds, "tblRMSta")
                For Each r In stavke.Select("RMZ_ID = " & CInt(ulaz("oldID")))
                    Dim n = stavke.NewRow()
                    n.ItemArray = r.ItemArray
                    n(0) = NajveciId(ds) + 1 : n("RMZ_ID") = CInt(ulaz("NewZagID"))
                    For Each c In stavke.Columns.Cast(Of DataColumn)().Where(Function(x) (x.ColumnName.StartsWith("RMS_ULAZ") OrElse x.ColumnName.StartsWith("RMS_IZLAZ")) AndAlso x.DataType Is GetType(Decimal) AndAlso Not IsDBNull(r(x)))
                        n(c) = CDec(r(c)) * CDec(ulaz("Koeficijent"))
                    Next
                    stavke.Rows.Add(n)
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", ""}}
        End If
        ' A customer order's warehouse order (PrintNalogSkladistuIzNarudzbe): the order's print data (PrintNarudzba) and each
        ' article's stock in the order's warehouse (STANJE: the kept lines in less out; orders and pro-formas move none).
        If op.Name = "PrintNalogSkladistuIzNarudzbe" Then
            Dim ispis = CType(Obradi(New Operacija With {.Name = "PrintNarudzba", .Contract = op.Contract}, New Dictionary(Of String, Object) From {{"FirmaID", firma}, {"FazID", ulaz("RMZID")}})(""), DataSet)
            Dim t = ispis.Tables("Faktura")
            t.Columns.Add("STANJE", GetType(Decimal))
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", True)
                Dim zaglavlja = RobnaTabela(ds, "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(z) Not {1, 3}.Contains(CInt(If(IsDBNull(z("RMZ_VD")), 0, z("RMZ_VD"))) \ 10)).ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
                Dim broj = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                For Each red As DataRow In t.Rows
                    red("STANJE") = RobnaTabela(ds, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) zaglavlja.ContainsKey(Convert.ToString(x("RMZ_ID"))) AndAlso Convert.ToString(x("RMS_SIFRA")) = Convert.ToString(red("ARTIKAL_SIFRA")) AndAlso
                                                                                            Convert.ToString(zaglavlja(Convert.ToString(x("RMZ_ID")))("RMZ_SKLADISTE")) = Convert.ToString(red("KONTO"))).Sum(Function(x) broj(x, "RMS_ULAZ") - broj(x, "RMS_IZLAZ"))
                Next
            End SyncLock
            ' Each line's location (the price list's description, Braravik's sort): Lokacije.
            Lokacije(firma, t)
            Poredaj(t, ulaz("xSort"), Function(k) If(k = "SKC_OPIS", "LOKACIJA", IspisnaKolona(k)), "RBR")
            Return New Dictionary(Of String, Object) From {{"", ispis}}
        End If
        ' A goods invoice's print data (PrintFaktura, the delivery note's and warehouse order's): as a service invoice's (IspisFakture),
        ' with what the delivery note reads besides: the line's purchase price and location, the header's way of delivery
        ' and whether it is free, the article's country of origin and (for a line without one) its catalogue number. The
        ' production invoice's print (PrintFaktura_UCD, under LomPoslova) is the same with the article's form (ARTIKAL_FORM,
        ' not kept here: empty).
        If (op.Name = "PrintFaktura" OrElse op.Name = "PrintFaktura_UCD") AndAlso op.Contract = "ICloudRM" Then
            Dim ispis = IspisFakture(firma, CInt(ulaz("FazID")))
            Dim t = ispis.Tables("Faktura")
            For Each k In {"NC", "RMZ_ISPORUKA_NACIN", "RMZ_ISPORUKA_BESPLATNA"}
                t.Columns.Add(k, GetType(Decimal))
            Next
            t.Columns.Add("LOKACIJA") : t.Columns.Add("ART_ZEMLJAPORIJEKLA")
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", True)
                Dim z = RobnaTabela(ds, "tblRMZag").Select("RMZ_ID = " & CInt(ulaz("FazID"))).FirstOrDefault()
                Dim stavke = RobnaTabela(ds, "tblRMSta").Select("RMZ_ID = " & CInt(ulaz("FazID")))
                Dim artikli = Redovi(Kept(firma, "Artikli", False))
                Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, Convert.ToDecimal(r(k)))
                For i = 0 To t.Rows.Count - 1
                    Dim a = artikli.FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(stavke(i)("RMS_SIFRA")))
                    t.Rows(i)("NC") = broj(stavke(i), "RMS_NC")
                    t.Rows(i)("RMZ_ISPORUKA_NACIN") = broj(z, "RMZ_ISPORUKA_NACIN") : t.Rows(i)("RMZ_ISPORUKA_BESPLATNA") = broj(z, "RMZ_ISPORUKA_BESPLATNA")
                    t.Rows(i)("ART_ZEMLJAPORIJEKLA") = If(a IsNot Nothing AndAlso a.Table.Columns.Contains("ART_ZEMLJAPORIJEKLA"), a("ART_ZEMLJAPORIJEKLA"), DBNull.Value)
                    ' The article's catalogue number as the article keeps it (the line keeps none).
                    If Convert.ToString(t.Rows(i)("ARTIKAL_KAT")) = "" AndAlso a IsNot Nothing AndAlso a.Table.Columns.Contains("ART_KATBR") Then t.Rows(i)("ARTIKAL_KAT") = Convert.ToString(a("ART_KATBR"))
                Next
            End SyncLock
            Lokacije(firma, t)
            If op.Name = "PrintFaktura_UCD" Then t.Columns.Add(New DataColumn("ARTIKAL_FORM") With {.DefaultValue = ""})
            ' In the sort sent encrypted (IspisListe.vb); the price list's description (Braravik's sort) is the location.
            Poredaj(t, ulaz("xSortirano"), Function(k) If(k = "SKC_OPIS", "LOKACIJA", IspisnaKolona(k)), "RBR")
            Return New Dictionary(Of String, Object) From {{"", ispis}}
        End If
        ' The supplier orders' line wizard (NarudzbeDobavljaca_WizardStavkiByte): the articles of the warehouse's price list
        ' whose producer, importer, group, brand or mark is among those checked (quoted/comma lists), with their purchase
        ' price, nothing ordered yet (RMS_IZLAZ 0), their stock in the warehouse (table Stanja: the kept lines in less out;
        ' orders and pro-formas move none) and the price list's purchase price as the last purchase's (ZadnjaNabavka).
        If op.Name = "NarudzbeDobavljaca_WizardStavkiByte" Then
            Dim lista = Function(k As String) Convert.ToString(ulaz(k)).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
            Dim skladiste = Convert.ToString(ulaz("Skladiste"))
            Dim uslovi = {Tuple.Create("ART_PROIZVID", lista("xNizProizvodjaca")), Tuple.Create("ART_UVOZNIK", lista("xNizUvoznika")), Tuple.Create("ART_GRUPA", lista("xNizGrupa")),
                          Tuple.Create("ART_MARKA", lista("xNizMarke")), Tuple.Create("ART_BREND", lista("xNizBrend"))}
            Dim izlaz As New DataSet("Stavke")
            Dim t = izlaz.Tables.Add("Artikli")
            For Each k In {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_KATBR", "ART_GRUPA", "ART_MARKA", "ART_BREND", "ART_ZAMJENSKI"}
                t.Columns.Add(k)
            Next
            For Each k In {"SKC_NC", "SKC_FC", "SKC_FV", "SKC_CIJENABEZ", "RMS_IZLAZ", "PRODAJA", "RASPOLOZIVO"}
                t.Columns.Add(k, GetType(Decimal))
            Next
            Dim stanja = izlaz.Tables.Add("Stanja")
            stanja.Columns.Add("RMS_SIFRA") : stanja.Columns.Add("RMZ_SKLADISTE")
            For Each k In {"STANJE", "RASPOLOZIVO", "PRODAJA"}
                stanja.Columns.Add(k, GetType(Decimal))
            Next
            ' The last purchase's prices the saved lines take (RMS_NC, RMS_FC): the price list's purchase price.
            Dim nabavka = izlaz.Tables.Add("ZadnjaNabavka")
            nabavka.Columns.Add("RMS_SIFRA") : nabavka.Columns.Add("RMS_NC", GetType(Decimal)) : nabavka.Columns.Add("RMS_FC", GetType(Decimal))
            SyncLock _lock
                Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False)).Where(Function(c) Convert.ToString(c("SKC_SKLADISTE")) = skladiste).ToDictionary(Function(c) Convert.ToString(c("SKC_SIFRA")))
                Dim ds = Kept(firma, "Robno", True)
                Dim zaglavlja = RobnaTabela(ds, "tblRMZag").Rows.Cast(Of DataRow)().Where(Function(z) Not {1, 3}.Contains(CInt(If(IsDBNull(z("RMZ_VD")), 0, z("RMZ_VD"))) \ 10) AndAlso Convert.ToString(z("RMZ_SKLADISTE")) = skladiste).ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
                Dim broj = Function(r As DataRow, k As String) If(Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, Convert.ToDecimal(r(k)))
                For Each a In Redovi(Kept(firma, "Artikli", False))
                    Dim sifra = Convert.ToString(a("ART_SIFRA"))
                    If Not cijene.ContainsKey(sifra) OrElse Not uslovi.Any(Function(u) a.Table.Columns.Contains(u.Item1) AndAlso u.Item2.Contains(Convert.ToString(a(u.Item1)))) Then Continue For
                    Dim stanje = RobnaTabela(ds, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) zaglavlja.ContainsKey(Convert.ToString(x("RMZ_ID"))) AndAlso Convert.ToString(x("RMS_SIFRA")) = sifra).Sum(Function(x) broj(x, "RMS_ULAZ") - broj(x, "RMS_IZLAZ"))
                    Dim nc = broj(cijene(sifra), "SKC_NC")
                    Dim tekst = Function(k As String) If(a.Table.Columns.Contains(k) AndAlso Not IsDBNull(a(k)), Convert.ToString(a(k)), "")
                    t.Rows.Add(sifra, tekst("ART_NAZIV"), tekst("ART_JM"), tekst("ART_KATBR"), tekst("ART_GRUPA"), tekst("ART_MARKA"), tekst("ART_BREND"), tekst("ART_ZAMJENSKI"), nc, nc, 0D, broj(cijene(sifra), "SKC_CIJENABEZ"), 0D, 0D, stanje)
                    stanja.Rows.Add(sifra, skladiste, stanje, stanje, 0D)
                    nabavka.Rows.Add(sifra, nc, nc)
                Next
            End SyncLock
            Dim ms As New IO.MemoryStream()
            izlaz.WriteXml(ms, XmlWriteMode.WriteSchema)
            Return New Dictionary(Of String, Object) From {{"", ms.ToArray()}, {"isZip", False}}
        End If
        ' A header's lines replaced by those sent (SnimiStaDT_SaBrisanjem: table DT, header ZagID): the kept lines of the header
        ' go, each sent row is kept under a new id with the columns the kept lines have.
        If op.Name = "SnimiStaDT_SaBrisanjem" Then
            Dim dt = CType(ulaz("DT"), DataTable)
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", True)
                Dim stavke = RobnaTabela(ds, "tblRMSta")
                For Each r In stavke.Select("RMZ_ID = " & CInt(ulaz("ZagID")))
                    stavke.Rows.Remove(r)
                Next
                For Each r As DataRow In dt.Rows
                    Dim n = stavke.NewRow()
                    For Each c In dt.Columns.Cast(Of DataColumn)().Where(Function(x) stavke.Columns.Contains(x.ColumnName) AndAlso Not IsDBNull(r(x)))
                        n(c.ColumnName) = r(c)
                    Next
                    n(0) = NajveciId(ds) + 1 : n("RMZ_ID") = CInt(ulaz("ZagID"))
                    stavke.Rows.Add(n)
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", ""}}
        End If
        If op.Contract <> "ICloudRM" OrElse Not RobnaBrisanja.Contains(op.Name) Then Return Nothing
        Dim niz = ulaz.Where(Function(p) {"xNiz", "ZagIDs", "nizID", "ZagID", "zagID", "Niz", "stavkaID"}.Contains(p.Key)).Select(Function(p) Convert.ToString(p.Value)).FirstOrDefault()
        Dim ids = If(niz, "").Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(ds, "tblRMZag"), stavke = RobnaTabela(ds, "tblRMSta")
            Dim jeStavka = op.Name.StartsWith("DeleteSta")
            Dim t = If(jeStavka, stavke, zaglavlja)
            ' A transfer's receiving side names the deleted one (RMZ_OTAC_ID, RMS_OTACID).
            Dim otac = If(jeStavka, "RMS_OTACID", "RMZ_OTAC_ID")
            Dim brisani = t.Rows.Cast(Of DataRow)().Where(Function(r) ids.Contains(Convert.ToString(r(0))) OrElse
                                                              (op.Name.EndsWith("Pri") AndAlso t.Columns.Contains(otac) AndAlso ids.Contains(Convert.ToString(r(otac))))).ToList()
            Dim zagIds = brisani.Select(Function(r) Convert.ToString(r(0))).ToList()
            For Each r In brisani
                t.Rows.Remove(r)
            Next
            If Not jeStavka Then
                For Each r In stavke.Rows.Cast(Of DataRow)().Where(Function(x) zagIds.Contains(Convert.ToString(x("RMZ_ID")))).ToList()
                    stavke.Rows.Remove(r)
                Next
            End If
        End SyncLock
        If op.ReturnType Is GetType(String) Then Return New Dictionary(Of String, Object) From {{"", ""}}
        If op.ReturnType Is Nothing Then Return New Dictionary(Of String, Object)
        Return Odgovor(op, New Dictionary(Of String, Object))
    End Function

    ''' <summary>
    ''' A new document from a header row and its line rows: its kind (RMZ_VD) as sent, the next number of that kind in the
    ''' warehouse and year (six digits, as DajMiNoviBrojFakture), new ids; each pair of premjesti moves a line's value from
    ''' its first column to its second. Gives the new header's id.
    ''' </summary>
    Private Function NoviDokument(firma As String, z As DataRow, redovi As IEnumerable(Of DataRow), premjesti As String()()) As Integer
        Dim novi As Integer
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(ds, "tblRMZag"), stavke = RobnaTabela(ds, "tblRMSta")
            Dim red = zaglavlja.NewRow()
            For Each c As DataColumn In z.Table.Columns
                If zaglavlja.Columns.Contains(c.ColumnName) Then red(c.ColumnName) = z(c)
            Next
            novi = NajveciId(ds) + 1
            red(0) = novi
            Dim isti = zaglavlja.Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(r("RMZ_SKLADISTE")) = Convert.ToString(red("RMZ_SKLADISTE")) AndAlso Convert.ToString(r("RMZ_VD")) = Convert.ToString(red("RMZ_VD")) AndAlso
                                                                    Not IsDBNull(r("RMZ_DATDOK")) AndAlso Not IsDBNull(red("RMZ_DATDOK")) AndAlso CDate(r("RMZ_DATDOK")).Year = CDate(red("RMZ_DATDOK")).Year)
            red("RMZ_DOK") = (isti.Select(Function(r) CInt(Val(Convert.ToString(r("RMZ_DOK"))))).DefaultIfEmpty(0).Max() + 1).ToString("000000")
            zaglavlja.Rows.Add(red)
            For Each s As DataRow In redovi
                Dim n = stavke.NewRow()
                For Each c As DataColumn In s.Table.Columns
                    If stavke.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = s(c)
                Next
                n(0) = NajveciId(ds) + 1 : n("RMZ_ID") = novi
                For Each k In premjesti
                    n(k(1)) = n(k(0)) : n(k(0)) = 0D
                Next
                stavke.Rows.Add(n)
            Next
        End SyncLock
        Return novi
    End Function

    ''' <summary>Each print row's location (LOKACIJA): the description (SKC_OPIS) of its article (ARTIKAL_SIFRA) in the price list of its warehouse (KONTO).</summary>
    Private Sub Lokacije(firma As String, t As DataTable)
        If Not t.Columns.Contains("LOKACIJA") Then t.Columns.Add("LOKACIJA")
        SyncLock _lock
            Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
            For Each r As DataRow In t.Rows
                Dim c = cijene.FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = Convert.ToString(r("KONTO")) AndAlso Convert.ToString(x("SKC_SIFRA")) = Convert.ToString(r("ARTIKAL_SIFRA")))
                r("LOKACIJA") = If(c IsNot Nothing AndAlso c.Table.Columns.Contains("SKC_OPIS") AndAlso Not IsDBNull(c("SKC_OPIS")), c("SKC_OPIS"), "")
            Next
        End SyncLock
    End Sub

End Class
