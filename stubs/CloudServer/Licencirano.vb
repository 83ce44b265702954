Imports System.IO

' Stand-in cloud server: the answers of jobs that the program opens only under a licence option (the licence itself is
' always refused here; a test grants its option).
' The goods statistics (STATPrivate: StatistikaRMForm, CloudRM RM_Statistika): each line of the kept goods documents
' (Roba.vb) of the invoices (kinds 2x), or of the pro-formas (3x) when asked, posted, unposted or all, of the warehouses of
' the kind sent (-1 all), with its warehouse's, partner's, article's and group's names, quantity out, price and values.
' The company's backup (ZENDELOR: BackUpForm, CloudDocumentManager BackUpDataBaseCheck, BackUpDataBaseXML): the check
' has nothing against it; the backup is the company's families (its own, else the seeded ones) as one XML document
' kept in the document manager (folder BackUp, "<company name>_<yyyyMMdd>.xml", listed as an uploaded document is).
' The calculations' customs prints (KalkulacijeForm's UCD prints, GL_PRO; CloudRMServisi2): the header's lines by their
' articles' customs tariff (ART_CARINSKATARIFA, its name and unit from the kept CarinskeTarife): the import specification
' (UCD_PrintUlazSpedicija, table DTSpedicija: RBR, TARIFA, NAZIV, JM, KOL in, VRIJEDNOST in at the invoice price RMS_FC;
' no weight or origin is kept, TEZINA and ZP stay empty), the material record (Report_UCD_EvidencijaMaterijala: CT, CTNAZIV,
' JM, ULAZ) and the discharge list (Report_UCD_RazduzniList: CT, CTNAZIV, JM and IZLAZ, what went out of the same
' articles in the same warehouse in the kept documents dated from the header's date on).
' The volunteers' ledger order's PelriTec variants (VolonteriForm, SolreRel VOL_FinNalog_PelriTec, _Prijenos): the first
' is the order VOL_FinNalog makes (Stalna.vb); the transfer moves each worker's obligations of the header (the accounts
' VZ_OB_* credited there) onto the transit account sent (PrelazniKonto) in an unposted order of its kind.
' The price list of active prices only (CjenovnikSamoAktivni: classCjenovnik, CloudRefreshStream
' Refresh_SkladCijene_Stream_Aktivni): the kept prices (SkladCijene_Stream) whose SKC_AKTIVNO is set; the price list's
' option 3 adds the inactive ones of the warehouse sent as Tip (Refresh_SkladCijene_Stream_Neaktivni).
' The stock by expiry (RMRokUpitna, FEFO only under CyteRen; CloudRMServisi4 Rok_Report, table RobnoTablica): each line of
' the kept goods documents with an expiry (RMS_ROK), of the partner (Kupac) and article sent (all when empty), FEFO up to
' the day sent (RokFefo, yyyy-MM-dd; all when empty), the K method up to RokkMetod: what is left of it (in less out), with
' the document's partner's and recipient's names and the article's catalogue number, name and unit.
Partial Public Class Store

    ''' <summary>The answer of these jobs, or Nothing for any other operation.</summary>
    Private Function Licencirano(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "RM_Statistika" : Return New Dictionary(Of String, Object) From {{"", Statistika(firma, CInt(ulaz("Knjizeno_0Ne_1Da_2Svi")), CBool(ulaz("isPredracuni")), CInt(ulaz("VS_Minus1Sva")))}, {"sMessage", ""}}
            Case "BackUpDataBaseCheck" : Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "BackUpDataBaseXML" : Return New Dictionary(Of String, Object) From {{"", BackUp(firma, Convert.ToString(ulaz("FirmaNaziv")))}}
            Case "VOL_FinNalog_PelriTec" : Return VolonterskiNalog(firma, ulaz)
            Case "VOL_FinNalog_PelriTec_Prijenos" : Return PrijenosVolontera(firma, ulaz)
            Case "UCD_PrintUlazSpedicija" : Return New Dictionary(Of String, Object) From {{"", PoCarinskimTarifama(firma, CInt(ulaz("ZagID")), op.Name)}}
            Case "Refresh_SkladCijene_Stream_Aktivni", "Refresh_SkladCijene_Stream_Neaktivni" : Return Procitano(op, ulaz, Cijene(firma, op.Name.EndsWith("_Neaktivni"), ulaz("Tip")))
            Case "Rok_Report" : Return New Dictionary(Of String, Object) From {{"", Rokovi(firma, Convert.ToString(ulaz("Kupac")), Convert.ToString(ulaz("Sifra")), If(CInt(ulaz("Metod")) = 0, Convert.ToString(ulaz("RokFefo")), CDate(ulaz("RokkMetod")).ToString("yyyy-MM-dd")))}, {"sMessage", ""}}
            Case "Report_UCD_EvidencijaMaterijala", "Report_UCD_RazduzniList" : Return New Dictionary(Of String, Object) From {{"", PoCarinskimTarifama(firma, CInt(ulaz("ID")), op.Name)}, {"sMessage", ""}}
        End Select
        Return Nothing
    End Function

    Private Function Rokovi(firma As String, partner As String, sifra As String, doRoka As String) As DataSet
        Dim t As New DataTable("RobnoTablica")
        For Each k In {"PARTNER", "PRIMALAC", "SIFRA", "KATBR", "NAZIV", "JM", "DOK", "DATDOK", "KOL", "ROK"}
            t.Columns.Add(k, If(k = "DATDOK" OrElse k = "ROK", GetType(Date), If(k = "KOL", GetType(Decimal), GetType(String))))
        Next
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim broj = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Convert.ToString(r(k)) <> "", Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture), 0D)
            For Each r As DataRow In RobnaTabela(robno, "tblRMSta").Rows
                Dim z As DataRow = Nothing
                If Tekst(r, "RMS_ROK") = "" OrElse Not zaglavlja.TryGetValue(Tekst(r, "RMZ_ID"), z) Then Continue For
                Dim rok = CDate(r("RMS_ROK")).Date
                If (partner <> "" AndAlso Tekst(z, "RMZ_PARTNER") <> partner) OrElse (sifra <> "" AndAlso Tekst(r, "RMS_SIFRA") <> sifra) OrElse (doRoka <> "" AndAlso rok > CDate(doRoka)) Then Continue For
                Dim a = Red(firma, "Artikli", "ART_SIFRA", r("RMS_SIFRA"))
                t.Rows.Add(NazivPartnera(firma, Tekst(z, "RMZ_PARTNER")), NazivPartnera(firma, Tekst(z, "RMZ_PRIMALAC")), Tekst(r, "RMS_SIFRA"), Tekst(a, "ART_KATBR"), Tekst(a, "ART_NAZIV"), Tekst(a, "ART_JM"),
                           Tekst(z, "RMZ_DOK"), If(Tekst(z, "RMZ_DATDOK") = "", CObj(DBNull.Value), CDate(z("RMZ_DATDOK"))), broj(r, "RMS_ULAZ") - broj(r, "RMS_IZLAZ"), rok)
            Next
        End SyncLock
        Dim ds As New DataSet("Izvjestaji1") : ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>The kept prices: the active ones, or the inactive ones of the warehouse.</summary>
    Private Function Cijene(firma As String, neaktivne As Boolean, skladiste As Object) As DataSet
        SyncLock _lock
            Dim kopija = Kept(firma, "SkladCijene_Stream", False).Copy()
            Dim aktivna = Function(r As DataRow) {"true", "1"}.Contains(Convert.ToString(r("SKC_AKTIVNO")).ToLower())
            For Each r In kopija.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) If(neaktivne, aktivna(x) OrElse Convert.ToString(x("SKC_SKLADISTE")) <> Convert.ToString(skladiste), Not aktivna(x))).ToList()
                r.Delete()
            Next
            kopija.AcceptChanges()
            Return kopija
        End SyncLock
    End Function

    Private Function Statistika(firma As String, knjizeno As Integer, predracuni As Boolean, vrstaSkladista As Integer) As DataSet
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim poSifri = Function(porodica As String, kolona As String) Redovi(Kept(firma, porodica, False)).GroupBy(Function(r) Convert.ToString(r(kolona))).ToDictionary(Function(g) g.Key, Function(g) g.First())
            Dim skladista = poSifri("Sklad", "SKL_ID"), partneri = poSifri("Partneri", "P_SIFRA"), artikli = poSifri("Artikli", "ART_SIFRA"), grupe = poSifri("GrupeArtikala", "AGP_ID")
            Dim nadji = Function(d As Dictionary(Of String, DataRow), k As String) If(d.ContainsKey(k), d(k), Nothing)
            Dim broj = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Convert.ToString(r(k)) <> "", Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture), 0D)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim t As New DataTable("Statistika")
            For Each k In {"SKL_ID", "SKL_NAZIV", "RMZ_VD", "RMZ_DOK", "RMZ_DATDOK", "P_SIFRA", "P_NAZIV", "ART_SIFRA", "ART_NAZIV", "AGP_NAZIV", "KOLICINA", "VPC", "VPV", "MPV", "KNJIZENO"}
                t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If({"KOLICINA", "VPC", "VPV", "MPV"}.Contains(k), GetType(Decimal), If(k = "KNJIZENO", GetType(Boolean), GetType(String)))))
            Next
            For Each s As DataRow In RobnaTabela(robno, "tblRMSta").Rows
                Dim z As DataRow = Nothing
                If Not zaglavlja.TryGetValue(Convert.ToString(s("RMZ_ID")), z) OrElse Tekst(z, "RMZ_VD") = "" Then Continue For
                If CInt(z("RMZ_VD")) \ 10 <> If(predracuni, 3, 2) Then Continue For
                Dim jeKnjizeno = Tekst(z, "RMZ_KNJIZENO") <> "" AndAlso (Tekst(z, "RMZ_KNJIZENO") = "1" OrElse String.Equals(Tekst(z, "RMZ_KNJIZENO"), "true", StringComparison.OrdinalIgnoreCase))
                If knjizeno <> 2 AndAlso jeKnjizeno <> (knjizeno = 1) Then Continue For
                Dim skladiste = nadji(skladista, Tekst(z, "RMZ_SKLADISTE"))
                If vrstaSkladista <> -1 AndAlso Tekst(skladiste, "SKL_VRSTA_SKLADISTA") <> CStr(vrstaSkladista) Then Continue For
                Dim artikal = nadji(artikli, Tekst(s, "RMS_SIFRA"))
                t.Rows.Add(Tekst(z, "RMZ_SKLADISTE"), Tekst(skladiste, "SKL_NAZIV"), Tekst(z, "RMZ_VD"), Tekst(z, "RMZ_DOK"), If(Tekst(z, "RMZ_DATDOK") = "", CObj(DBNull.Value), CDate(z("RMZ_DATDOK"))),
                           Tekst(z, "RMZ_PARTNER"), Tekst(nadji(partneri, Tekst(z, "RMZ_PARTNER")), "P_NAZIV"), Tekst(s, "RMS_SIFRA"), Tekst(artikal, "ART_NAZIV"), Tekst(nadji(grupe, Tekst(artikal, "ART_GRUPA")), "AGP_NAZIV"),
                           broj(s, "RMS_IZLAZ"), broj(s, "RMS_VPC"), broj(s, "RMS_IZLAZVPV"), broj(s, "RMS_IZLAZMPV"), jeKnjizeno)
            Next
            Dim ds As New DataSet("Statistika")
            ds.Tables.Add(t)
            Return ds
        End SyncLock
    End Function

    ''' <summary>Keeps the company's families as the day's backup document; "" when done.</summary>
    Private Function BackUp(firma As String, naziv As String) As String
        SyncLock _lock
            ' The families as the company reads them: its own, else what every company is seeded with.
            Dim imena = {"", firma}.Where(Function(x) _podaci.ContainsKey(x)).SelectMany(Function(x) _podaci(x).Keys).Distinct(StringComparer.OrdinalIgnoreCase).Where(Function(x) x <> "Dokumenti").OrderBy(Function(x) x)
            Dim sadrzaj As New Text.StringBuilder("<BackUp>")
            For Each p In imena
                Using w As New StringWriter()
                    Kept(firma, p, False).WriteXml(w, XmlWriteMode.WriteSchema)
                    sadrzaj.Append("<").Append(System.Xml.XmlConvert.EncodeLocalName(p)).Append(">").Append(Security.SecurityElement.Escape(w.ToString())).Append("</").Append(System.Xml.XmlConvert.EncodeLocalName(p)).Append(">")
                End Using
            Next
            Dim bajtovi = Text.Encoding.UTF8.GetBytes(sadrzaj.Append("</BackUp>").ToString())
            Dim ime = naziv & "_" & Date.Today.ToString("yyyyMMdd")
            _dokumenti(firma & "|BackUp/" & ime & ".xml") = bajtovi
            ' Listed as the document manager lists an upload (Alati.vb).
            Dim dokumenti = Kept(firma, "Dokumenti", True)
            If dokumenti.Tables.Count = 0 Then
                Dim n = dokumenti.Tables.Add("tblDokumenti")
                n.Columns.Add("ID", GetType(Integer)) : n.Columns.Add("Folder") : n.Columns.Add("Naziv") : n.Columns.Add("Ekstenzija") : n.Columns.Add("Opis") : n.Columns.Add("Velicina", GetType(Decimal))
            End If
            Dim t = dokumenti.Tables(0)
            For Each r In t.Select("Folder = 'BackUp' AND Naziv = '" & ime.Replace("'", "''") & "'")
                t.Rows.Remove(r)
            Next
            t.Rows.Add(NajveciId(dokumenti) + 1, "BackUp", ime, ".xml", "BackUp", bajtovi.Length)
            Return ""
        End SyncLock
    End Function

    Private Function PoCarinskimTarifama(firma As String, zagId As Integer, operacija As String) As DataSet
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
            Dim stavke = RobnaTabela(robno, "tblRMSta").Rows.Cast(Of DataRow)().Where(Function(x) zaglavlja.ContainsKey(Convert.ToString(x("RMZ_ID")))).ToList()
            Dim zag As DataRow = Nothing
            zaglavlja.TryGetValue(CStr(zagId), zag)
            Dim artikli = Redovi(Kept(firma, "Artikli", False)), tarife = Redovi(Kept(firma, "CarinskeTarife", False))
            Dim tarifa = Function(sifra As String) Tekst(artikli.FirstOrDefault(Function(a) Convert.ToString(a("ART_SIFRA")) = sifra), "ART_CARINSKATARIFA")
            Dim ct = Function(sifra As String) tarife.FirstOrDefault(Function(x) Convert.ToString(x("CT_ID")) = sifra)
            Dim broj = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Convert.ToString(r(k)) <> "", Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture), 0D)
            Dim svoje = stavke.Where(Function(x) Convert.ToString(x("RMZ_ID")) = CStr(zagId)).ToList()
            ' What went out of the header's articles in its warehouse from its date on (the discharge list).
            Dim izlaz = Function(sifre As List(Of String)) stavke.Where(Function(x) sifre.Contains(Convert.ToString(x("RMS_SIFRA"))) AndAlso zag IsNot Nothing AndAlso
                                                                    Tekst(zaglavlja(Convert.ToString(x("RMZ_ID"))), "RMZ_SKLADISTE") = Tekst(zag, "RMZ_SKLADISTE") AndAlso
                                                                    Tekst(zaglavlja(Convert.ToString(x("RMZ_ID"))), "RMZ_DATDOK") <> "" AndAlso CDate(zaglavlja(Convert.ToString(x("RMZ_ID")))("RMZ_DATDOK")) >= CDate(zag("RMZ_DATDOK"))).Sum(Function(x) broj(x, "RMS_IZLAZ"))
            Dim spec = operacija = "UCD_PrintUlazSpedicija"
            Dim t As New DataTable(If(spec, "DTSpedicija", If(operacija.EndsWith("Materijala"), "EvidencijaMaterijala", "RazduzniList")))
            For Each k In If(spec, {"RBR", "TARIFA", "NAZIV", "JM", "KOL", "VRIJEDNOST", "TEZINA", "ZP"}, If(operacija.EndsWith("Materijala"), {"CT", "CTNAZIV", "JM", "ULAZ"}, {"CT", "CTNAZIV", "JM", "IZLAZ"}))
                t.Columns.Add(k, If(k = "RBR", GetType(Integer), If({"KOL", "VRIJEDNOST", "TEZINA", "ZP", "ULAZ", "IZLAZ"}.Contains(k), GetType(Decimal), GetType(String))))
            Next
            For Each g In svoje.GroupBy(Function(x) tarifa(Convert.ToString(x("RMS_SIFRA")))).OrderBy(Function(x) x.Key)
                Dim c = ct(g.Key)
                Dim ulazKol = g.Sum(Function(x) broj(x, "RMS_ULAZ"))
                If spec Then
                    t.Rows.Add(t.Rows.Count + 1, g.Key, Tekst(c, "CT_NAZIV"), Tekst(c, "CT_JM"), ulazKol, g.Sum(Function(x) broj(x, "RMS_ULAZ") * broj(x, "RMS_FC")), DBNull.Value, DBNull.Value)
                ElseIf t.Columns.Contains("IZLAZ") Then
                    t.Rows.Add(g.Key, Tekst(c, "CT_NAZIV"), Tekst(c, "CT_JM"), izlaz(g.Select(Function(x) Convert.ToString(x("RMS_SIFRA"))).Distinct().ToList()))
                Else
                    t.Rows.Add(g.Key, Tekst(c, "CT_NAZIV"), Tekst(c, "CT_JM"), ulazKol)
                End If
            Next
            Dim ds As New DataSet(If(spec, "DS_UCD", "UCD"))
            ds.Tables.Add(t)
            Return ds
        End SyncLock
    End Function

    Private Function PrijenosVolontera(firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim zagId = Convert.ToString(ulaz("ZagID"))
            Dim zag = SSRedovi(firma, "VOLZag").FirstOrDefault(Function(x) Convert.ToString(x("VZ_ID")) = zagId)
            Dim stavke = SSRedovi(firma, "VOLSta").Where(Function(x) Convert.ToString(x("VZ_ID")) = zagId).ToList()
            If zag Is Nothing OrElse stavke.Count = 0 Then Return New Dictionary(Of String, Object) From {{"sMessage", "ERROR: no items of the volunteers' calculation " & zagId}}
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            Dim vn = Convert.ToString(ulaz("VN")), datum = CDate(ulaz("Datnalog")).Date, prelazni = Convert.ToString(ulaz("PrelazniKonto"))
            Dim nalog = (gk.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("GKM_VN")) = vn AndAlso Not IsDBNull(x("GKM_DATNALOG")) AndAlso CDate(x("GKM_DATNALOG")).Year = datum.Year).Select(Function(x) CInt(Val(x("GKM_NALOG")))).DefaultIfEmpty(0).Max() + 1).ToString("000000")
            Dim id = gk.Rows.Cast(Of DataRow)().Select(Function(x) SSIznos(x, "GKM_ID")).DefaultIfEmpty(0D).Max()
            For Each st In stavke
                For Each vrsta In {({"VS_PIO_IZNOS", "PIO"}), ({"VS_NEZ_IZNOS", "NEZ"}), ({"VS_TO_IZNOS", "TO"}), ({"VS_PR_IZNOS", "PR"})}
                    Dim iznos = SSIznos(st, vrsta(0))
                    If iznos = 0 Then Continue For
                    Dim obaveza = Convert.ToString(zag("VZ_OB_" & vrsta(1)))
                    For Each strana In {Tuple.Create(obaveza, prelazni, iznos, 0D), Tuple.Create(prelazni, obaveza, 0D, iznos)}
                        id += 1
                        VolonterskaStavka(gk, id, vn, nalog, datum, strana, st("VS_RADNIKID"), zag, zagId)
                    Next
                Next
            Next
            Return New Dictionary(Of String, Object) From {{"sMessage", ""}}
        End SyncLock
    End Function

End Class
