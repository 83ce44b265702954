' Stand-in cloud server: more of the ledger's checks, actions and prints, worked out from the kept ledger lines (family
' GKStavke, GKM_ columns), the fixed-asset journal's lines (SSStavke, SSM_ columns, SSDnevnik.vb), the goods headers
' (Robno) and the account plan (Konta, K_TIPKONTA: 151 cash, 153 suppliers):
' - an order's date (CloudGK ProvjeraDatumaNaloga / _Stalna: True when the order's lines of that kind, number and year are
'   dated otherwise than the date sent; PromjeniDatumNaloga / _Stalna: they all take that date), as the program's own
'   offline branch (classGKSingle, classSSSingle) does on its cache;
' - a supplier's document already posted (DaLiJeVecKnjizenDokument: the message names the orders holding a supplier
'   account's line of that document number, partner and document year; empty when none);
' - the business years (GKGodineZbogZakljucavanja: the years of the kept ledger lines and those the years' screen saved,
'   with their lock, GODINA, ZAKLJUCANA, USERID, DATUM_VRIJEME as classMojaFirma reads them; CloudSifrarnici2
'   MojaFirma_SnimiGodine keeps the years sent, the lock's time when it changed);
' - the fixed-asset journal's years (PopulateCBOGodinaSS: each year and month "M-YYYY" of its posted lines, as
'   SSDnevniForm's year box reads DD) and its take-back (PopulateGridPovratNaloga_Stalna: the posted orders of the year;
'   PovratNaloga_Stalna: the order's lines unposted again, its ledger lines removed);
' - the service invoices' take-back (CloudAlati FU_PovratNalogaGrid: the orders of the year the kept invoices, kind 21,
'   were posted on; FU_VratiNalog: the order's invoices unposted, the ledger lines made of them removed);
' - a cash order's report (Report_BlagajnickiIzvjestaj, GKBlagIzvjestaj): its lines on the cash account as receipts
'   (debit) and payments (credit), or with the contra accounts (Protu) its other lines the other way round; the cash
'   account's balance before the order's date; the account;
' - a journal line's sides swapped (GKM_ZamjeniStrane: as the journal's grid shows it after the call) and the VAT books'
'   D-PDV mark of the chosen lines (GKKUFKIFPromjenaDPDV: GKM_DPDV, which the books read as D_PDV).
Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Knjiga2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(k As String) Convert.ToString(ulaz(k))
        If op.Contract = "ICloudSifrarnici2" AndAlso op.Name = "MojaFirma_SnimiGodine" Then Return SnimiGodine(firma, CType(ulaz("xDS"), DataSet))
        If op.Contract = "ICloudAlati" AndAlso (op.Name = "FU_PovratNalogaGrid" OrElse op.Name = "FU_VratiNalog") Then Return PovratFaktura(op, firma, ulaz)
        If op.Contract <> "ICloudGK" Then Return Nothing
        Select Case op.Name
            Case "ProvjeraDatumaNaloga", "ProvjeraDatumaNaloga_Stalna", "PromjeniDatumNaloga", "PromjeniDatumNaloga_Stalna"
                Dim ss = op.Name = "ProvjeraDatumaNaloga_Stalna" OrElse op.Name = "PromjeniDatumNaloga_Stalna"
                Dim p = If(ss, "SSM_", "GKM_")
                Dim datum = CDate(ulaz("kontrolniDatum")).Date
                SyncLock _lock
                    Dim nalog = LinijeNaloga(firma, If(ss, "SSStavke", "GKStavke"), p, s("VN"), s("Nalog"), CInt(If(ss, ulaz("Godina"), ulaz("GODINA"))))
                    If op.Name.Contains("Provjera") Then Return New Dictionary(Of String, Object) From {{"", nalog.Any(Function(r) CDate(r(p & "DATNALOG")).Date <> datum)}, {"sMessage", ""}}
                    For Each r In nalog
                        r(p & "DATNALOG") = datum
                        If r.Table.Columns.Contains(p & "GODINA") Then r(p & "GODINA") = CShort(datum.Year)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}, {"sMessage", ""}}
            Case "DaLiJeVecKnjizenDokument"
                Dim tipovi As New Dictionary(Of String, String)
                Dim nalozi = Knjizenja(firma, tipovi).Where(Function(r) TipKonta(r, tipovi) = "153" AndAlso Convert.ToString(r("GKM_DOK")) = s("brojFakture") AndAlso
                                                               Convert.ToString(r("GKM_PARTNER")) = s("Dobavljac") AndAlso DatumDokumenta(r).Year = CInt(ulaz("godinaDokumenta"))).
                                                         Select(Function(r) Convert.ToString(r("GKM_VN")) & "-" & Convert.ToString(r("GKM_NALOG")) & " (" & CDate(r("GKM_DATNALOG")).ToString("dd.MM.yyyy") & ")").Distinct().ToList()
                Return New Dictionary(Of String, Object) From {{"", If(nalozi.Count = 0, "", "Dokument " & s("brojFakture") & " dobavljaca " & s("Dobavljac") & " je vec knjizen: " & String.Join(", ", nalozi))}}
            Case "GKGodineZbogZakljucavanja"
                Return New Dictionary(Of String, Object) From {{"", Godine(firma)}}
            Case "PopulateCBOGodinaSS"
                Dim t As New DataTable("Godine")
                t.Columns.Add("DD") : t.Columns.Add("Naziv")
                SyncLock _lock
                    For Each g In SSRedovi(firma, "SSStavke").Where(Function(r) True.Equals(r("SSM_KNJIZENO"))).Select(Function(r) CDate(r("SSM_DATNALOG"))).GroupBy(Function(d) d.Year).OrderByDescending(Function(x) x.Key)
                        t.Rows.Add(CStr(g.Key), CStr(g.Key))
                        For Each m In g.Select(Function(d) d.Month).Distinct().OrderBy(Function(x) x)
                            t.Rows.Add(m & "-" & g.Key, m & "-" & g.Key)
                        Next
                    Next
                End SyncLock
                Dim ds As New DataSet("Godine")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "PopulateGridPovratNaloga_Stalna"
                Dim t As New DataTable("Nalozi")
                t.Columns.Add("VN") : t.Columns.Add("NALOG") : t.Columns.Add("DATNALOG", GetType(Date))
                SyncLock _lock
                    For Each g In SSRedovi(firma, "SSStavke").Where(Function(r) True.Equals(r("SSM_KNJIZENO")) AndAlso CStr(CDate(r("SSM_DATNALOG")).Year) = s("xPeriod")).
                                  GroupBy(Function(r) Convert.ToString(r("SSM_VN")) & "|" & Convert.ToString(r("SSM_NALOG")))
                        t.Rows.Add(g.First()("SSM_VN"), g.First()("SSM_NALOG"), g.First()("SSM_DATNALOG"))
                    Next
                End SyncLock
                Dim ds As New DataSet("Nalozi")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            Case "PovratNaloga_Stalna"
                Dim godina = CDate(ulaz("deDatum")).Year
                SyncLock _lock
                    Dim nalog = LinijeNaloga(firma, "SSStavke", "SSM_", s("sVN"), s("sNalog"), godina).Where(Function(r) True.Equals(r("SSM_KNJIZENO"))).ToList()
                    If nalog.Count = 0 Then Return New Dictionary(Of String, Object) From {{"", False}, {"sMessage", "Nema proknjizenog naloga " & s("sVN") & "-" & s("sNalog")}}
                    For Each r In nalog
                        r("SSM_KNJIZENO") = False
                    Next
                    For Each r In LinijeNaloga(firma, "GKStavke", "GKM_", s("sVN"), s("sNalog"), godina)
                        r.Table.Rows.Remove(r)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
            Case "Report_BlagajnickiIzvjestaj"
                Return New Dictionary(Of String, Object) From {{"", BlagajnickiIzvjestaj(firma, s("VN"), s("NALOG"), CDate(ulaz("DATNALOG")).Date, CBool(ulaz("Protu")))}}
            Case "GKM_ZamjeniStrane", "GKKUFKIFPromjenaDPDV"
                Dim ids = If(op.Name = "GKM_ZamjeniStrane", {s("GKM_ID")}, s("NizID").Split(","c).Select(Function(x) x.Trim()).ToArray())
                SyncLock _lock
                    For Each r In SSRedovi(firma, "GKStavke").Where(Function(x) ids.Contains(Convert.ToString(x("GKM_ID"))))
                        If op.Name = "GKKUFKIFPromjenaDPDV" Then
                            r("GKM_DPDV") = CDec(ulaz("broj"))
                        Else
                            ' The amount goes to the other side negated; with both sides set, the debit (the journal's grid).
                            Dim dug = CDec(ulaz("Duguje")), pot = CDec(ulaz("Potrazuje"))
                            r("GKM_DUGUJE") = If(dug <> 0D, 0D, -pot) : r("GKM_POTRAZUJE") = If(dug <> 0D, -dug, 0D)
                            r("GKM_SALDO") = CDec(r("GKM_DUGUJE")) - CDec(r("GKM_POTRAZUJE"))
                        End If
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
        End Select
        Return Nothing
    End Function

    ''' <summary>The kept lines (live rows) of one order: its kind, number and its date's year.</summary>
    Private Function LinijeNaloga(firma As String, porodica As String, p As String, vn As String, nalog As String, godina As Integer) As List(Of DataRow)
        Return SSRedovi(firma, porodica).Where(Function(r) Convert.ToString(r(p & "VN")) = vn AndAlso Convert.ToString(r(p & "NALOG")) = nalog AndAlso CDate(r(p & "DATNALOG")).Year = godina).ToList()
    End Function

    Private Shared Function TipKonta(r As DataRow, tipovi As Dictionary(Of String, String)) As String
        Dim konto = Convert.ToString(r("GKM_KONTO"))
        Return If(tipovi.ContainsKey(konto), tipovi(konto), Convert.ToString(r("K_TIPKONTA")))
    End Function

    Private Shared Function DatumDokumenta(r As DataRow) As Date
        Return CDate(If(IsDBNull(r("GKM_DATDOK")), r("GKM_DATNALOG"), r("GKM_DATDOK"))).Date
    End Function

    ''' <summary>
    ''' The business years (table Godine): each year kept by the years' screen (family GKGodineZbogZakljucavanja, its
    ''' columns read by the end of their names as classMojaFirma reads them) and each year of the kept ledger lines.
    ''' </summary>
    Private Function Godine(firma As String) As DataSet
        Dim t As New DataTable("Godine")
        t.Columns.Add("GODINA", GetType(Short)) : t.Columns.Add("ZAKLJUCANA", GetType(Boolean)) : t.Columns.Add("USERID") : t.Columns.Add("DATUM_VRIJEME", GetType(Date))
        t.PrimaryKey = {t.Columns("GODINA")}
        SyncLock _lock
            For Each r In SSRedovi(firma, "GKGodineZbogZakljucavanja")
                Dim n = t.NewRow()
                For Each c As DataColumn In r.Table.Columns
                    Dim k = t.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(x) c.ColumnName.ToUpperInvariant().EndsWith(x.ColumnName))
                    If k IsNot Nothing AndAlso Not IsDBNull(r(c)) Then n(k) = If(k.DataType Is GetType(Short), CShort(r(c)), If(k.DataType Is GetType(Boolean), CBool(r(c)), r(c)))
                Next
                If Not IsDBNull(n("GODINA")) AndAlso t.Rows.Find(n("GODINA")) Is Nothing Then t.Rows.Add(n)
            Next
            For Each g In SSRedovi(firma, "GKStavke").Select(Function(r) CShort(CDate(r("GKM_DATNALOG")).Year)).Distinct()
                If t.Rows.Find(g) Is Nothing Then t.Rows.Add(g, False, DBNull.Value, DBNull.Value)
            Next
        End SyncLock
        t.DefaultView.Sort = "GODINA DESC"
        Dim ds As New DataSet("Godine")
        ds.Tables.Add(t.DefaultView.ToTable("Godine"))
        Return ds
    End Function

    ''' <summary>MojaFirma_SnimiGodine: the years sent are kept with their lock; a lock that changed gets the save's time.</summary>
    Private Function SnimiGodine(firma As String, xDS As DataSet) As Dictionary(Of String, Object)
        Dim stare = Godine(firma).Tables(0)
        Dim nove = stare.Clone()
        For Each r As DataRow In xDS.Tables(0).Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim n = nove.NewRow()
            For Each c As DataColumn In nove.Columns
                Dim izvor = r.Table.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(x) x.ColumnName.ToUpperInvariant().EndsWith(c.ColumnName))
                If izvor IsNot Nothing AndAlso Not IsDBNull(r(izvor)) Then n(c) = r(izvor)
            Next
            If IsDBNull(n("GODINA")) Then Continue For
            Dim stara = stare.Select("GODINA = " & CShort(n("GODINA"))).FirstOrDefault()
            If stara Is Nothing OrElse Not Equals(stara("ZAKLJUCANA"), n("ZAKLJUCANA")) Then n("DATUM_VRIJEME") = Date.Now
            nove.Rows.Add(n)
        Next
        SyncLock _lock
            Dim ds = Kept(firma, "GKGodineZbogZakljucavanja", True)
            ds.Tables.Clear()
            ds.Tables.Add(nove)
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

    ''' <summary>
    ''' The service invoices' take-back (GKPovratNalogaForm, FU page): FU_PovratNalogaGrid the orders (VN, NALOG, DATNALOG)
    ''' of the year xPeriod holding posted invoices of kind 21; FU_VratiNalog takes the order's invoices back (their posting
    ''' marks cleared) and removes the ledger lines made of them (GKM_VEZNIID, as FU_Knjizi links them).
    ''' </summary>
    Private Function PovratFaktura(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim fakture = ProknjizenaZaglavlja(firma).Where(Function(z) Tekst(z, "RMZ_VD") = "21").ToList()
        If op.Name = "FU_PovratNalogaGrid" Then
            Dim t As New DataTable("Nalozi")
            t.Columns.Add("VN") : t.Columns.Add("NALOG") : t.Columns.Add("DATNALOG", GetType(Date))
            For Each g In fakture.Where(Function(z) CStr(CDate(z("RMZ_DATNALOG")).Year) = Convert.ToString(ulaz("xPeriod"))).GroupBy(Function(z) Tekst(z, "RMZ_VN") & "|" & Tekst(z, "RMZ_NALOG"))
                t.Rows.Add(Tekst(g.First(), "RMZ_VN"), Tekst(g.First(), "RMZ_NALOG"), g.First()("RMZ_DATNALOG"))
            Next
            Dim ds As New DataSet("Nalozi")
            ds.Tables.Add(t)
            Return New Dictionary(Of String, Object) From {{"", ds}}
        End If
        Dim vn = Convert.ToString(ulaz("sVN")), nalog = Convert.ToString(ulaz("sNalog")), godina = CDate(ulaz("Datnalog")).Year
        SyncLock _lock
            Dim vracene = fakture.Where(Function(z) Tekst(z, "RMZ_VN") = vn AndAlso Tekst(z, "RMZ_NALOG") = nalog AndAlso CDate(z("RMZ_DATNALOG")).Year = godina).ToList()
            If vracene.Count = 0 Then Return New Dictionary(Of String, Object) From {{"", False}, {"sMessage", "Nema proknjizenih faktura na nalogu " & vn & "-" & nalog}}
            Dim ids = vracene.Select(Function(z) CInt(z("RMZ_ID"))).ToList()
            For Each r In LinijeNaloga(firma, "GKStavke", "GKM_", vn, nalog, godina).Where(Function(x) Not IsDBNull(x("GKM_VEZNIID")) AndAlso ids.Contains(CInt(x("GKM_VEZNIID"))))
                r.Table.Rows.Remove(r)
            Next
            For Each z In vracene
                z("RMZ_KNJIZENO") = 0 : z("RMZ_VN") = DBNull.Value : z("RMZ_NALOG") = DBNull.Value : z("RMZ_DATNALOG") = DBNull.Value
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
    End Function

    ''' <summary>
    ''' A cash order's report (GKBlagIzvjestaj; tables BlagIzvjestajDT, Prethodno, Konto as Blagajna gives the period's): the
    ''' order's lines on its cash account (the first of its accounts of type 151), each a receipt (debit) or payment (credit)
    ''' with its document's number and date; with the contra accounts (protu) the order's other lines instead, each under its
    ''' account, a credit a receipt and a debit a payment. Prethodno: the cash account's debit and credit before the order's date.
    ''' </summary>
    Private Function BlagajnickiIzvjestaj(firma As String, vn As String, nalog As String, datNalog As Date, protu As Boolean) As DataSet
        Dim stavke As New DataTable("BlagIzvjestajDT"), prije As New DataTable("Prethodno"), racun As New DataTable("Konto")
        stavke.Columns.Add("RBR", GetType(Integer)) : stavke.Columns.Add("DATUM", GetType(Date)) : stavke.Columns.Add("NALOG") : stavke.Columns.Add("OPIS")
        stavke.Columns.Add("PRIMITAK", GetType(Decimal)) : stavke.Columns.Add("IZDATAK", GetType(Decimal))
        prije.Columns.Add("DUG", GetType(Decimal)) : prije.Columns.Add("POT", GetType(Decimal))
        racun.Columns.Add("K_KONTO") : racun.Columns.Add("K_OPISKONTA")
        Dim tipovi As New Dictionary(Of String, String)
        Dim sve = Knjizenja(firma, tipovi)
        Dim linije = sve.Where(Function(r) Convert.ToString(r("GKM_VN")) = vn AndAlso Convert.ToString(r("GKM_NALOG")) = nalog AndAlso CDate(r("GKM_DATNALOG")).Year = datNalog.Year).OrderBy(Function(r) CInt(r("GKM_ID"))).ToList()
        Dim blagajna = linije.FirstOrDefault(Function(r) TipKonta(r, tipovi) = "151")
        Dim dug = 0D, pot = 0D
        If blagajna IsNot Nothing Then
            Dim konto = Convert.ToString(blagajna("GKM_KONTO"))
            racun.Rows.Add(konto, blagajna("K_OPISKONTA"))
            For Each r In linije.Where(Function(x) (Convert.ToString(x("GKM_KONTO")) = konto) <> protu)
                Dim primitak = Iznos(r, If(protu, "GKM_POTRAZUJE", "GKM_DUGUJE")), izdatak = Iznos(r, If(protu, "GKM_DUGUJE", "GKM_POTRAZUJE"))
                Dim opis = If(protu, Convert.ToString(r("GKM_KONTO")) & " - " & Convert.ToString(r("K_OPISKONTA")) & ": ", "") & Convert.ToString(r("GKM_OPIS"))
                stavke.Rows.Add(stavke.Rows.Count + 1, DatumDokumenta(r), r("GKM_DOK"), opis, primitak, izdatak)
            Next
            For Each r In sve.Where(Function(x) Convert.ToString(x("GKM_KONTO")) = konto AndAlso CDate(x("GKM_DATNALOG")).Date < datNalog)
                dug += Iznos(r, "GKM_DUGUJE") : pot += Iznos(r, "GKM_POTRAZUJE")
            Next
        End If
        prije.Rows.Add(dug, pot)
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(stavke) : odgovor.Tables.Add(prije) : odgovor.Tables.Add(racun)
        Return odgovor
    End Function

End Class
