' Stand-in cloud server: the tools page's jobs. The automatic invoices' templates (FaktureSchedule): CloudRMSCH SaveZag /
' SaveSta send the program's classSCHZag / classSCHSta objects and the template's schedule (xDT: one row of the job's
' fields), kept as rows of tblRMZag / tblRMSta / tblSCH of the family "SCH"; CloudRM4 PopulateGridSchZagByte gives the
' templates of a warehouse (with a line of the code asked for, if one is) with their partner's name, PopulateGridSchSta a
' template's lines, FaktureSch_LoadZag / _LoadSta one template (its schedule as job_sch) or line; CloudRM FaktureSch_Grid
' lists the templates' scheduled jobs (the automatic invoices' overview), LoadJobByID / SaveJob read and change one. A contract's print data (CloudAlati
' Ugovori_GetZagData): its kept header (family TenderiZag) with its partner's card. The norms' list (CloudRMServisi
' PopulateGridNormativiZag) of the kind sent. The document manager's list of the uploaded documents (CloudDocumentManager
' ListByIndexTable, _ByFolder), their descriptions (UpdateOpis) and deletes. The FEFO book (CloudAlati ROK_PopulateFAZ,
' ROK_PopulateSTA, ROK_Update): the kept goods documents of a warehouse and month, their lines and expiry dates.
' The CRM routes, showcases and journal of a kind of documents, the vouchers' issuer's name and the contract templates (Crm).
Partial Public Class Store

    Private Shared ReadOnly Sabloni As String() = {"LoadJobByID", "SaveJob", "ROK_PopulateFAZ", "ROK_PopulateSTA", "ROK_Update", "UploadDocument", "ListByIndexTable", "ListByIndexTableByFolder", "DeleteDocument", "UpdateOpis", "Ugovori_GetZagData", "PopulateGridNormativiZag", "PopulateGridSchZagByte", "PopulateGridSchSta", "FaktureSch_LoadZag", "FaktureSch_LoadSta", "FaktureSch_Grid", "DeleteSchZag", "DeleteSchSta"}

    ''' <summary>The answer of an automatic invoices' template operation, or Nothing for any other operation.</summary>
    Private Function Alati(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If CrmOperacije.Contains(op.Name) Then Return Crm(op, firma, ulaz)
        If Not (op.Contract = "ICloudRMSCH" AndAlso (op.Name = "SaveZag" OrElse op.Name = "SaveSta")) AndAlso Not Sabloni.Contains(op.Name) Then Return Nothing
        Dim vrijednost = Function(k As String) As Object
                             Dim v As Object = Nothing
                             ulaz.TryGetValue(k, v)
                             Return v
                         End Function
        SyncLock _lock
            Dim ds = Kept(firma, "SCH", True)
            Dim zag = RobnaTabela(ds, "tblRMZag", Tip("classSCHZag"))
            Dim sta = RobnaTabela(ds, "tblRMSta", Tip("classSCHSta"))
            If Not ds.Tables.Contains("tblSCH") Then
                Dim t = ds.Tables.Add("tblSCH")
                t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("SCH_ID", GetType(Integer)) : t.Columns.Add("job_sch") : t.Columns.Add("job_id") : t.Columns.Add("SCH_ENABLED", GetType(Boolean))
            End If
            Dim sch = ds.Tables("tblSCH")
            Select Case op.Name
                Case "SaveZag", "SaveSta"
                    Dim o = ulaz.Values.FirstOrDefault(Function(v) v IsNot Nothing AndAlso v.GetType().Name = If(op.Name = "SaveZag", "classSCHZag", "classSCHSta"))
                    Dim t = RobnaTabela(ds, If(op.Name = "SaveZag", "tblRMZag", "tblRMSta"), o.GetType())
                    Dim red = t.NewRow()
                    For Each p In Polja(o.GetType())
                        Dim v = p.GetValue(o)
                        If t.Columns.Contains(p.Name.Substring(4)) Then red(p.Name.Substring(4)) = If(v Is Nothing OrElse Date.MinValue.Equals(v), DBNull.Value, v)
                    Next
                    Dim staro = CInt(If(IsDBNull(red(0)), 0, red(0)))
                    Dim novo = If(staro > 0, staro, NajveciId(ds) + 1)
                    red(0) = novo
                    Dim postojeci = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r(0)) = novo)
                    If postojeci IsNot Nothing Then t.Rows.Remove(postojeci)
                    t.Rows.Add(red)
                    ' The template's schedule: its job's fields in the order FaktureSch_LoadZag gives them back (job_sch).
                    Dim raspored = TryCast(vrijednost("xDT"), DataTable)
                    If op.Name = "SaveZag" AndAlso raspored IsNot Nothing AndAlso raspored.Rows.Count > 0 Then
                        Dim r = raspored.Rows(0)
                        Dim stari = sch.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("RMZ_ID")) = novo)
                        Dim s = If(stari, sch.NewRow())
                        s("RMZ_ID") = novo
                        If stari Is Nothing Then s("SCH_ID") = sch.Rows.Count + 1 : sch.Rows.Add(s)
                        s("job_sch") = String.Join("|", {"enabled", "freq_type", "freq_interval", "freq_subday_type", "freq_subday_interval", "freq_relative_interval", "freq_recurrence_factor", "active_start_date", "active_end_date", "active_start_time", "active_end_time", "job_id"}.Select(Function(k) Convert.ToString(r(k))))
                        s("job_id") = r("job_id") : s("SCH_ENABLED") = Convert.ToString(r("enabled")) = "1"
                    End If
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"newID", novo}, {"oldID", staro}, {"sOdgovor", ""}})
                Case "DeleteSchZag", "DeleteSchSta"
                    ' A template goes with its lines and schedule; the lines' delete names them (niz: their ids, comma-separated).
                    Dim id = CInt(If(vrijednost("zagId"), 0))
                    Dim brisani = If(op.Name = "DeleteSchZag", zag.Select("RMZ_ID = " & id).Concat(sta.Select("RMZ_ID = " & id)).Concat(sch.Select("RMZ_ID = " & id)),
                                     sta.Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(vrijednost("niz")).Split(","c).Contains(Convert.ToString(r(0))))).ToList()
                    For Each r In brisani
                        r.Table.Rows.Remove(r)
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"brojObrisanih", brisani.Count}, {"sOdgovor", ""}})
            End Select
            ' The document manager's list: a row for each uploaded document (its bytes are kept by Store.vb), its name apart
            ' from its extension as the list shows them joined; a delete takes the row and the bytes.
            Dim dokumenti = Kept(firma, "Dokumenti", True)
            If dokumenti.Tables.Count = 0 Then
                Dim t = dokumenti.Tables.Add("tblDokumenti")
                t.Columns.Add("ID", GetType(Integer)) : t.Columns.Add("Folder") : t.Columns.Add("Naziv") : t.Columns.Add("Ekstenzija") : t.Columns.Add("Opis") : t.Columns.Add("Velicina", GetType(Decimal))
            End If
            Dim dok = dokumenti.Tables(0)
            ' While none is uploaded, the lists are answered as any other read (a seed of the family's own).
            If op.Name.StartsWith("ListByIndexTable") AndAlso dok.Rows.Count = 0 Then Return Nothing
            Dim ovaj = Function() dok.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("Folder")) = Convert.ToString(vrijednost("SubFolder")) AndAlso Convert.ToString(r("Naziv")) & Convert.ToString(r("Ekstenzija")) = Convert.ToString(vrijednost("FileName")))
            Select Case op.Name
                Case "UploadDocument"
                    Dim r = ovaj()
                    If r IsNot Nothing Then dok.Rows.Remove(r)
                    Dim ime = Convert.ToString(vrijednost("FileName"))
                    dok.Rows.Add(NajveciId(dokumenti) + 1, vrijednost("SubFolder"), IO.Path.GetFileNameWithoutExtension(ime), IO.Path.GetExtension(ime), vrijednost("Opis"), CType(vrijednost("Doc"), Byte()).Length)
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "DeleteDocument", "UpdateOpis"
                    Dim r = ovaj()
                    If r IsNot Nothing AndAlso op.Name = "UpdateOpis" Then r("Opis") = vrijednost("NoviText")
                    If r IsNot Nothing AndAlso op.Name = "DeleteDocument" Then dok.Rows.Remove(r) : _dokumenti.Remove(firma & "|" & Convert.ToString(vrijednost("SubFolder")) & "/" & Convert.ToString(vrijednost("FileName")))
                    Return New Dictionary(Of String, Object) From {{"", ""}}
            End Select
            ' The FEFO book: the goods documents that Roba.vb keeps, of a warehouse and month, their lines with the expiry (RMS_ROK).
            Dim robno = Kept(firma, "Robno", True)
            If op.Name = "ROK_Update" Then
                Dim red = RobnaTabela(robno, "tblRMSta").Select("RMS_ID = " & CInt(vrijednost("StaID"))).FirstOrDefault()
                If red IsNot Nothing Then red("RMS_ROK") = vrijednost("ROK")
                Return New Dictionary(Of String, Object) From {{"", If(red Is Nothing, "ID " & Convert.ToString(vrijednost("StaID")), "")}}
            End If
            ' A template's job as the schedule editor (FaktureSCHForm) reads and saves it: the fields of job_sch, its id last.
            If op.Name = "LoadJobByID" Then Return New Dictionary(Of String, Object) From {{"", sch.Select("RMZ_ID = " & CInt(vrijednost("FazID"))).Select(Function(x) Convert.ToString(x("job_sch"))).FirstOrDefault()}}
            If op.Name = "SaveJob" Then
                Dim s = sch.Select("RMZ_ID = " & CInt(vrijednost("SCH_FAZID"))).FirstOrDefault()
                If s Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "ERROR:" & Convert.ToString(vrijednost("SCH_FAZID"))}}
                s("job_sch") = String.Join("|", {"enabled", "freq_type", "freq_interval", "freq_subday_type", "freq_subday_interval", "freq_relative_interval", "freq_recurrence_factor", "active_start_date", "active_end_date", "active_start_time", "active_end_time", "JOB_ID"}.Select(Function(k) Convert.ToString(vrijednost(k))))
                s("job_id") = Convert.ToString(vrijednost("JOB_ID")) : s("SCH_ENABLED") = Convert.ToString(vrijednost("enabled")) = "1"
                Return New Dictionary(Of String, Object) From {{"", ""}}
            End If
            Dim pogled As New DataSet("SCH")
            Select Case op.Name
                Case "PopulateGridSchZagByte"
                    Dim t = zag.Clone()
                    For Each k In {"P_NAZIV", "PARTNERNAZIV", "ISPORUKA_NACIN", "ISPORUKA_STATUS"}.Where(Function(x) Not t.Columns.Contains(x))
                        t.Columns.Add(k)
                    Next
                    Dim sifra = Convert.ToString(vrijednost("Sifra"))
                    For Each r As DataRow In zag.Rows
                        If Convert.ToString(r("RMZ_SKLADISTE")) <> Convert.ToString(vrijednost("Konto")) Then Continue For
                        If sifra <> "" AndAlso sta.Select("RMZ_ID = " & CInt(r(0)) & " AND RMS_SIFRA = '" & sifra.Replace("'", "''") & "'").Length = 0 Then Continue For
                        t.ImportRow(r)
                        t.Rows(t.Rows.Count - 1)("P_NAZIV") = NazivPartnera(firma, r("RMZ_PARTNER"))
                        t.Rows(t.Rows.Count - 1)("PARTNERNAZIV") = t.Rows(t.Rows.Count - 1)("P_NAZIV") ' the name under the field FaktureSchedule's grid names
                    Next
                    pogled.Tables.Add(t)
                Case "PopulateGridSchSta", "FaktureSch_LoadSta"
                    Dim t = sta.Clone()
                    For Each r In sta.Select(If(op.Name = "FaktureSch_LoadSta", "RMS_ID = ", "RMZ_ID = ") & CInt(If(vrijednost("ZagID"), vrijednost("StaID"))))
                        t.ImportRow(r)
                    Next
                    pogled.Tables.Add(t)
                Case "FaktureSch_LoadZag"
                    Dim t = zag.Clone()
                    Dim j As New DataTable("job") : j.Columns.Add("job_sch")
                    For Each r In zag.Select("RMZ_ID = " & CInt(vrijednost("ZagID")))
                        t.ImportRow(r)
                        j.Rows.Add(sch.Select("RMZ_ID = " & CInt(r(0))).Select(Function(x) x("job_sch")).FirstOrDefault())
                    Next
                    pogled.Tables.Add(t) : pogled.Tables.Add(j)
                Case "ROK_PopulateFAZ"
                    Dim t = pogled.Tables.Add("FAZ")
                    For Each k In {"FAZID", "FAZVD", "FAZDOK", "FAZDATDOK", "FAZPARTNER", "FAZVDID"}
                        t.Columns.Add(k, If(k = "FAZDATDOK", GetType(Date), If(k = "FAZID" OrElse k = "FAZVDID", GetType(Integer), GetType(String))))
                    Next
                    For Each r As DataRow In RobnaTabela(robno, "tblRMZag").Rows
                        If Convert.ToString(r("RMZ_SKLADISTE")) <> Convert.ToString(vrijednost("Skladiste")) OrElse IsDBNull(r("RMZ_DATDOK")) Then Continue For
                        Dim datum = CDate(r("RMZ_DATDOK"))
                        If datum.Year <> CInt(vrijednost("Godina")) OrElse datum.Month <> CInt(vrijednost("Mjesec")) Then Continue For
                        t.Rows.Add(r("RMZ_ID"), Convert.ToString(r("RMZ_VD")), r("RMZ_DOK"), datum, NazivPartnera(firma, r("RMZ_PARTNER")), r("RMZ_VD"))
                    Next
                Case "ROK_PopulateSTA"
                    Dim t = pogled.Tables.Add("STA")
                    For Each k In {"STAID", "STASIFRA", "STANAZIV", "STAJM", "STAULAZ", "STAIZLAZ", "STAROK"}
                        t.Columns.Add(k, If(k = "STAID", GetType(Integer), If(k = "STAULAZ" OrElse k = "STAIZLAZ", GetType(Decimal), GetType(String))))
                    Next
                    Dim artikli = Kept(firma, "Artikli", False)
                    For Each r In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & CInt(vrijednost("FAZID")))
                        Dim a = If(artikli Is Nothing OrElse artikli.Tables.Count = 0, Nothing, artikli.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(r("RMS_SIFRA"))))
                        t.Rows.Add(r("RMS_ID"), r("RMS_SIFRA"), If(a Is Nothing, "", a("ART_NAZIV")), If(a Is Nothing, "", a("ART_JM")), r("RMS_ULAZ"), r("RMS_IZLAZ"), r("RMS_ROK"))
                    Next
                Case "ListByIndexTable", "ListByIndexTableByFolder"
                    Dim t = dok.Clone()
                    For Each r As DataRow In dok.Rows
                        If op.Name = "ListByIndexTable" OrElse Convert.ToString(r("Folder")) = Convert.ToString(vrijednost("Folder")) Then t.ImportRow(r)
                    Next
                    pogled.Tables.Add(t)
                Case "Ugovori_GetZagData"
                    ' A contract's print data: its kept header with its partner's card (P_..., the city's name G_GRADIME).
                    Dim ugovori = Kept(firma, "TenderiZag", False)
                    Dim t = ugovori.Tables(0).Clone()
                    For Each k In {"P_NAZIV", "P_ULICA", "P_ZIP", "G_GRADIME", "P_JIB", "P_DIREKTOR"}.Where(Function(x) Not t.Columns.Contains(x))
                        t.Columns.Add(k)
                    Next
                    Dim partneri = Kept(firma, "Partneri", False)
                    For Each r In ugovori.Tables(0).Select("UG_ID = " & CInt(vrijednost("UgovorID")))
                        t.ImportRow(r)
                        Dim p = If(partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(r("UG_ZAKUPACID"))))
                        For Each k In {"P_NAZIV", "P_ULICA", "P_ZIP", "P_JIB", "P_DIREKTOR"}.Where(Function(x) p IsNot Nothing AndAlso p.Table.Columns.Contains(x))
                            t.Rows(t.Rows.Count - 1)(k) = p(k)
                        Next
                    Next
                    pogled.Tables.Add(t)
                Case "PopulateGridNormativiZag"
                    ' The norms of a kind (ID: the norms 0, the splits 1 of the tools page), as kept (family ZagNormativi).
                    Dim normativi = Kept(firma, "ZagNormativi", False)
                    Dim t = normativi.Tables(0).Clone()
                    For Each r In normativi.Tables(0).Select("NOZ_VRSTA = " & CInt(vrijednost("ID")))
                        t.ImportRow(r)
                    Next
                    pogled.Tables.Add(t)
                Case "FaktureSch_Grid"
                    ' The overview of the automatic invoices: each template's job, its warehouse and partner, from when it runs.
                    Dim t = pogled.Tables.Add("SCH")
                    For Each k In {"SCH_ID", "SCH_FAZ_ID", "SCH_JOB_NAME", "SCH_ENABLED", "RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "P_NAZIV"}
                        t.Columns.Add(k, If(k = "SCH_ENABLED", GetType(Boolean), If(k = "RMZ_DATDOK", GetType(Date), If(k.EndsWith("ID") OrElse k = "RMZ_SKLADISTE", GetType(Integer), GetType(String)))))
                    Next
                    For Each s As DataRow In sch.Rows
                        Dim r = zag.Select("RMZ_ID = " & CInt(s("RMZ_ID"))).FirstOrDefault()
                        If r Is Nothing Then Continue For
                        Dim pocetak = Convert.ToString(s("job_sch")).Split("|"c)(7)
                        t.Rows.Add(s("SCH_ID"), s("RMZ_ID"), s("job_id"), s("SCH_ENABLED"), r("RMZ_SKLADISTE"), "", Date.ParseExact(pocetak, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture), NazivPartnera(firma, r("RMZ_PARTNER")))
                    Next
            End Select
            Return Procitano(op, ulaz, pogled)
        End SyncLock
    End Function

    Private Shared ReadOnly CrmOperacije As String() = {"UT_Snimi", "UT_Brisi", "UT_PopulateGrid", "UT_LoadFields", "CRM_VrstaDokumenta_Journal", "ListaSvihRuta", "Ruta_Snimi", "Ruta_Brisi", "Vauceri_PopulateGridZag", "Vauceri_LoadZaglavlje", "Vitrine_PopulateGrid", "Vitrine_Snimi", "Vitrine_Brisi"}

    ''' <summary>
    ''' The CRM routes (CloudRMServisi8) and the vouchers' headers with their issuer's name. A route (Ruta_Snimi) is a
    ''' representative (a unit of ObrJed: KomercijalistaID), a day and a week with its customers in their visit order (DS:
    ''' PartnerID, OrderID); RutaID -1 is a new route, another id replaces that route's values and customers. ListaSvihRuta
    ''' gives the routes (Zaglavlja, the representative's name KomercijalistIme) and their customers (Stavke, each with the
    ''' partner's name and card values the route's grid shows). The vouchers' list and header (Vauceri_PopulateGridZag,
    ''' _LoadZaglavlje) are the kept headers with their issuer's (VZ_IZDAVACID) name as Partner. The CRM showcases
    ''' (CloudRM6 Vitrine_Snimi: ID -1 a new one, else that one's values) are listed (Vitrine_PopulateGrid) with the card of
    ''' the partner they stand at (VIT_Smjestaj): its name P_NAZIV and contact columns. The CRM journal of a kind of
    ''' documents (CloudArtikli CRM_VrstaDokumenta_Journal) lists the kept goods documents' lines of that kind. The
    ''' contract templates (CloudAlati UT_...) are kept with their text's bytes.
    ''' </summary>
    Private Function Crm(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim vrijednost = Function(k As String) As Object
                             Dim v As Object = Nothing
                             ulaz.TryGetValue(k, v)
                             Return v
                         End Function
        SyncLock _lock
            If op.Name.StartsWith("Vauceri_") Then
                Dim vauceri = Kept(firma, "VauceriZag", False)
                If vauceri Is Nothing OrElse vauceri.Tables.Count = 0 Then Return Nothing
                Dim pogled As New DataSet("VauceriZag")
                Dim t = vauceri.Tables(0).Clone()
                If Not t.Columns.Contains("Partner") Then t.Columns.Add("Partner")
                For Each r As DataRow In vauceri.Tables(0).Rows
                    If op.Name = "Vauceri_LoadZaglavlje" AndAlso Convert.ToString(r(0)) <> Convert.ToString(vrijednost("ZagID")) Then Continue For
                    t.ImportRow(r)
                    t.Rows(t.Rows.Count - 1)("Partner") = NazivPartnera(firma, If(t.Columns.Contains("VZ_IZDAVACID"), r("VZ_IZDAVACID"), ""))
                Next
                pogled.Tables.Add(t)
                Return Procitano(op, ulaz, pogled)
            End If
            If op.Name.StartsWith("UT_") Then
                ' The contract templates (UT_Snimi: a new one, or the one of ZagID, with its kind, name, restricted flag and
                ' the text's bytes), listed with an empty TIPNAZIV the list fills in (UT_PopulateGrid), one read back with its
                ' text (UT_LoadFields: UT_TEMPLATE), one deleted (UT_Brisi).
                Dim predlosci = Kept(firma, "UgovoriTemplate", True)
                If predlosci.Tables.Count = 0 Then
                    Dim t = predlosci.Tables.Add("tblUgovoriTemplate")
                    t.Columns.Add("UT_ID", GetType(Integer)) : t.Columns.Add("UT_TIP", GetType(Short)) : t.Columns.Add("UT_NAZIV") : t.Columns.Add("UT_SECURE", GetType(Integer))
                    t.Columns.Add("UT_TEMPLATE", GetType(Byte())) : t.Columns.Add("UT_DATUM_VRIJEME", GetType(Date))
                End If
                Dim ut = predlosci.Tables(0)
                Select Case op.Name
                    Case "UT_Snimi"
                        Dim id = CInt(vrijednost("ZagID"))
                        Dim red = If(CBool(vrijednost("isNew")), Nothing, ut.Select("UT_ID = " & id).FirstOrDefault())
                        If red Is Nothing Then
                            id = If(ut.Rows.Count = 0, 1, ut.Rows.Cast(Of DataRow)().Max(Function(r) CInt(r("UT_ID"))) + 1)
                            red = ut.Rows.Add(id)
                        End If
                        red("UT_TIP") = CShort(vrijednost("Tip")) : red("UT_NAZIV") = vrijednost("Naziv") : red("UT_SECURE") = vrijednost("Secure")
                        red("UT_TEMPLATE") = vrijednost("Bajtovi") : red("UT_DATUM_VRIJEME") = Now
                        Return New Dictionary(Of String, Object) From {{"", id}, {"sMessage", ""}}
                    Case "UT_Brisi"
                        For Each r In ut.Select("UT_ID = " & CInt(vrijednost("ZagID")))
                            ut.Rows.Remove(r)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    Case "UT_PopulateGrid", "UT_LoadFields"
                        Dim popis As New DataSet("UgovoriTemplate")
                        Dim t = ut.Clone()
                        For Each r As DataRow In ut.Rows
                            If op.Name = "UT_LoadFields" AndAlso CInt(r("UT_ID")) <> CInt(vrijednost("ZagID")) Then Continue For
                            t.ImportRow(r)
                        Next
                        If op.Name = "UT_PopulateGrid" Then t.Columns.Remove("UT_TEMPLATE") : t.Columns.Add("TIPNAZIV")
                        popis.Tables.Add(t)
                        Return New Dictionary(Of String, Object) From {{"", popis}}
                End Select
                Return Nothing
            End If
            If op.Name = "CRM_VrstaDokumenta_Journal" Then
                ' The journal of a kind of documents (VD: the headers' RMZ_VD): each line of the kept goods
                ' documents of that kind with its document's number, date, warehouse and partner's name, the article's name
                ' and barcode (of the kept barcodes, if any), quantities and prices.
                Dim robno = Kept(firma, "Robno", True)
                Dim robnaZaglavlja = RobnaTabela(robno, "tblRMZag")
                Dim t As New DataTable("Journal")
                For Each k In {"DOK", "DATUM", "BARKOD", "SIFRA", "NAZIV", "ULAZ", "IZLAZ", "VPC", "NC", "MPC", "SKLADISTE", "PARTNER"}
                    t.Columns.Add(k, If(k = "DATUM", GetType(Date), If({"ULAZ", "IZLAZ", "VPC", "NC", "MPC"}.Contains(k), GetType(Decimal), GetType(String))))
                Next
                Dim artikli = Kept(firma, "Artikli", False)
                Dim barkodovi = Kept(firma, "Barkodovi", False)
                Dim broj = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Not IsDBNull(r(k)), CDec(r(k)), 0D)
                For Each z As DataRow In robnaZaglavlja.Rows
                    If Convert.ToString(z("RMZ_VD")) <> Convert.ToString(vrijednost("VD")) Then Continue For
                    For Each s In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                        Dim sifra = Convert.ToString(s("RMS_SIFRA"))
                        Dim a = If(artikli Is Nothing OrElse artikli.Tables.Count = 0, Nothing, artikli.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = sifra))
                        Dim b = If(barkodovi Is Nothing OrElse barkodovi.Tables.Count = 0 OrElse Not barkodovi.Tables(0).Columns.Contains("ART_BARKOD"), Nothing, barkodovi.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = sifra))
                        t.Rows.Add(z("RMZ_DOK"), z("RMZ_DATDOK"), If(b Is Nothing, "", b("ART_BARKOD")), sifra, If(a Is Nothing, "", a("ART_NAZIV")), broj(s, "RMS_ULAZ"), broj(s, "RMS_IZLAZ"), broj(s, "RMS_VPC"), broj(s, "RMS_NC"), broj(s, "RMS_MPC"), z("RMZ_SKLADISTE"), NazivPartnera(firma, z("RMZ_PARTNER")))
                    Next
                Next
                Dim dnevnik As New DataSet("Journal")
                dnevnik.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", dnevnik}, {"sMessage", ""}}
            End If
            If op.Name.StartsWith("Vitrine_") Then
                Dim vitrine = Kept(firma, "CRMVitrine", True)
                If vitrine.Tables.Count = 0 Then
                    Dim t = vitrine.Tables.Add("tblVitrine")
                    t.Columns.Add("VIT_ID", GetType(Integer))
                    For Each k In {"VIT_SerBr", "VIT_Vrsta", "VIT_Tip", "VIT_Status", "VIT_Smjestaj", "VIT_Napomena"}
                        t.Columns.Add(k)
                    Next
                End If
                Dim v = vitrine.Tables(0)
                Select Case op.Name
                    Case "Vitrine_Snimi"
                        Dim id = CInt(vrijednost("ID"))
                        Dim red = If(id > 0, v.Select("VIT_ID = " & id).FirstOrDefault(), Nothing)
                        If red Is Nothing Then
                            id = If(v.Rows.Count = 0, 1, v.Rows.Cast(Of DataRow)().Max(Function(r) CInt(r("VIT_ID"))) + 1)
                            red = v.Rows.Add(id)
                        End If
                        For Each k In {"SerBr", "Vrsta", "Tip", "Status", "Smjestaj", "Napomena"}
                            red("VIT_" & k) = vrijednost(k)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", id}, {"sMsg", ""}}
                    Case "Vitrine_Brisi"
                        For Each r In v.Select("VIT_ID = " & CInt(vrijednost("ID")))
                            v.Rows.Remove(r)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                End Select
                Dim popis As New DataSet("Vitrine")
                Dim t2 = v.Copy()
                Dim karta = {"P_NAZIV", "P_KONTAKTOSOBA", "P_TEL", "P_MOB", "P_EMAIL", "P_DIREKTOR", "P_NAPOMENA", "P_UPOZORENJE", "P_TIPPARTNERA"}
                For Each k In karta
                    t2.Columns.Add(k)
                Next
                Dim svi = Kept(firma, "Partneri", False)
                For Each r As DataRow In t2.Rows
                    Dim p = If(svi Is Nothing OrElse svi.Tables.Count = 0, Nothing, svi.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(r("VIT_Smjestaj"))))
                    For Each k In karta.Where(Function(x) p IsNot Nothing AndAlso p.Table.Columns.Contains(x))
                        r(k) = p(k)
                    Next
                Next
                popis.Tables.Add(t2)
                Return New Dictionary(Of String, Object) From {{"", popis}, {"sMsg", ""}}
            End If
            Dim ds = Kept(firma, "CRMRute", True)
            If ds.Tables.Count = 0 Then
                Dim z = ds.Tables.Add("Zaglavlja")
                z.Columns.Add("RutaID", GetType(Integer)) : z.Columns.Add("KomercijalistaID") : z.Columns.Add("Dan", GetType(Short)) : z.Columns.Add("Sedmica", GetType(Short))
                Dim s = ds.Tables.Add("Stavke")
                s.Columns.Add("RS_ID", GetType(Integer)) : s.Columns.Add("RutaID", GetType(Integer)) : s.Columns.Add("PartnerID") : s.Columns.Add("OrderID", GetType(Integer))
            End If
            Dim zag = ds.Tables("Zaglavlja")
            Dim sta = ds.Tables("Stavke")
            Select Case op.Name
                Case "Ruta_Snimi"
                    Dim id = CInt(vrijednost("RutaID"))
                    Dim red = If(id > 0, zag.Select("RutaID = " & id).FirstOrDefault(), Nothing)
                    If red Is Nothing Then
                        id = If(zag.Rows.Count = 0, 1, zag.Rows.Cast(Of DataRow)().Max(Function(r) CInt(r("RutaID"))) + 1)
                        red = zag.Rows.Add(id)
                    End If
                    red("KomercijalistaID") = vrijednost("KomercijalistaID") : red("Dan") = vrijednost("Dan") : red("Sedmica") = vrijednost("Sedmica")
                    For Each r In sta.Select("RutaID = " & id)
                        sta.Rows.Remove(r)
                    Next
                    Dim kupci = TryCast(vrijednost("DS"), DataSet)
                    If kupci IsNot Nothing AndAlso kupci.Tables.Count > 0 Then
                        For Each r As DataRow In kupci.Tables(0).Rows
                            sta.Rows.Add(If(sta.Rows.Count = 0, 1, sta.Rows.Cast(Of DataRow)().Max(Function(x) CInt(x("RS_ID"))) + 1), id, r("PartnerID"), If(IsDBNull(r("OrderID")), CObj(DBNull.Value), CInt(r("OrderID"))))
                        Next
                    End If
                    Return New Dictionary(Of String, Object) From {{"", id}, {"sMsg", ""}}
                Case "Ruta_Brisi"
                    For Each r In zag.Select("RutaID = " & CInt(vrijednost("ID"))).Concat(sta.Select("RutaID = " & CInt(vrijednost("ID")))).ToList()
                        r.Table.Rows.Remove(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
            End Select
            Dim lista As New DataSet("RuteDS")
            Dim zaglavlja = zag.Copy()
            zaglavlja.Columns.Add("KomercijalistIme")
            Dim jedinice = Kept(firma, "ObrJed", False)
            For Each r As DataRow In zaglavlja.Rows
                Dim oj = If(jedinice Is Nothing OrElse jedinice.Tables.Count = 0, Nothing, jedinice.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("OJ_ID")) = Convert.ToString(r("KomercijalistaID"))))
                r("KomercijalistIme") = If(oj Is Nothing, "", Convert.ToString(oj("OJ_NAZIV")))
            Next
            Dim stavke = sta.Copy()
            Dim kartica = {"P_TIPPARTNERA", "P_CENTRALAKUPCA", "P_RANG", "P_LATITUDE", "P_LONGITUDE", "P_POVRSINA"}
            stavke.Columns.Add("PartnerNaziv")
            For Each k In kartica
                stavke.Columns.Add(k)
            Next
            Dim partneri = Kept(firma, "Partneri", False)
            For Each r As DataRow In stavke.Rows
                r("PartnerNaziv") = NazivPartnera(firma, r("PartnerID"))
                Dim p = If(partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(r("PartnerID"))))
                For Each k In kartica.Where(Function(x) p IsNot Nothing AndAlso p.Table.Columns.Contains(x))
                    r(k) = p(k)
                Next
            Next
            lista.Tables.Add(zaglavlja) : lista.Tables.Add(stavke)
            Return New Dictionary(Of String, Object) From {{"", lista}}
        End SyncLock
    End Function

    ''' <summary>The program's type of that name that has header/line values.</summary>
    Private Shared Function Tip(ime As String) As Type
        Return AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic).SelectMany(AddressOf Tipovi).FirstOrDefault(Function(x) x.Name = ime AndAlso Polja(x).Any())
    End Function

    ''' <summary>The kept partner's name (P_NAZIV), "" when it is not kept.</summary>
    Private Function NazivPartnera(firma As String, sifra As Object) As String
        Dim partneri = Kept(firma, "Partneri", False)
        If partneri Is Nothing OrElse partneri.Tables.Count = 0 Then Return ""
        Dim p = partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(sifra))
        Return If(p Is Nothing, "", Convert.ToString(p("P_NAZIV")))
    End Function

End Class
