' Stand-in cloud server: the payroll's lines (SolreRel), worked out from the kept payroll headers (family ObracunPlata,
' tblPlaZag: the month's hours fund PLZ_FOND, the value of a coefficient PLZ_OSNOV, the employee's and the employer's
' rates, the personal deduction PLZ_LICNI_ODBITAK, the entity PLZ_ENTITET) and the workers (partners of type 256 with
' their card's salary coefficient, benefited service, deduction coefficient and cost unit). A new header saved with its
' calculation gets a line for each active worker with the header's rates; a base or an allowance given to all workers
' is added to each line; a line's editor sends the line, its bases, allowances and deductions, which are kept (family
' PlaceSta: PlateStavke, Osnovice, Dodaci, Obustave). Each line is worked out as the line editor does it: the gross is
' the sum of its bases (an hours base: its hours x the hourly rate PLZ_OSNOV x PLS_KOEFPLATE / PLZ_FOND x its rate
' percent, 100 when none), the employee's contributions its percentages of the gross, the tax of the income less the
' contributions and the deduction, the cash the net plus the allowances less the deductions. The payroll statistics
' (per line, per base, per allowance, per deduction) and the lookup of bases and allowances come from the same rows;
' the statistics' saved pivot definitions (CloudCommon Statistika_*) are kept by name and module; the attendance's entries
' (Evidencija_*) are kept as sent and listed by period, department and worker; the daily fill-in tops each worker's day
' up to the hours sent, and the new time sheet (TimeSheet_Novi) gives them by worker and day in the time sheet's columns.
' The chosen workers sent encrypted are added to a payroll (DodajRadnikeObracunu), the contracts for work chosen give
' their RS specification (UgovoriOD_SpecifikacijaRS_DL2/DL3_Izvjestaj), and an allowance given to all workers keeps its name
' sent encrypted (DodajNaknaduSvimRadnicima's xNaknada), all read with Store.Desifrirano.
Partial Public Class Store

    Private Shared ReadOnly PlaceOperacije As String() = {"SnimiObracun", "PopulateGridSta", "LoadSta", "SnimiStavku", "BrisiStavku", "BrisiMultiStavke", "BrisiObracun",
        "DodajOsnovicuSvimRadnicima", "DodajNaknaduSvimRadnicima", "AzurirajDatumIsplate", "OsnoviceDodaciSifrarnik_PopulateLookup",
        "Statistika_Kadrovska", "Statistika_Osnovice", "Statistika_Dodaci", "Statistika_Obustave", "DodajRadnikeObracunu"}

    ''' <summary>The kept lines' tables (family PlaceSta), made with their columns at the first use.</summary>
    Private Function PlaceTabele(firma As String) As DataSet
        Dim ds = Kept(firma, "PlaceSta", True)
        If ds.Tables.Count = 0 Then
            Dim s = ds.Tables.Add("PlateStavke")
            s.Columns.Add("PLS_ID", GetType(Integer)) : s.Columns.Add("PLZ_ID", GetType(Integer)) : s.Columns.Add("PLS_RADNIK")
            For Each k In {"PLS_BENEFICIRANISTAZ", "PLS_BENEFICIRANISTEPEN", "PLS_SATI", "PLS_BRUTO", "PLS_NETO", "PLS_MR_IZNOS", "PLS_MR_KOEF", "PLS_MR_GOD", "PLS_KOEFPLATE", "PLS_DODATNIKOEF",
                           "PLS_PIOR_POSTO", "PLS_PIOR_IZNOS", "PLS_ZDRR_POSTO", "PLS_ZDRR_IZNOS", "PLS_NEZR_POSTO", "PLS_NEZR_IZNOS", "PLS_DJER_POSTO", "PLS_DJER_IZNOS",
                           "PLS_PIO_DOD_IZNOS", "PLS_POR_POSTO", "PLS_POR_IZNOS", "PLS_DODACI", "PLS_OBUSTAVE", "PLS_DOPRINOSIR", "PLS_CASH", "PLS_LICNI_KOEF_ODBITKA",
                           "PLS_OPOREZIVI_DOHODAK", "PLS_OSOBNI_ODBITAK"}
                s.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
            Next
            s.Columns.Add("PLS_VRSTAISPLATE", GetType(Short)) : s.Columns.Add("PLS_DATUM_VRIJEME", GetType(Date))
            Dim o = ds.Tables.Add("Osnovice")
            o.Columns.Add("ID", GetType(Integer)) : o.Columns.Add("PLS_ID", GetType(Integer)) : o.Columns.Add("PLOS_ID", GetType(Integer)) : o.Columns.Add("PLSO_VRSTA", GetType(Short))
            o.Columns.Add("PLSO_NAZIV") : o.Columns.Add("PLSO_SATI", GetType(Decimal)) : o.Columns.Add("PLSO_STOPA", GetType(Decimal)) : o.Columns.Add("PLSO_IZNOS", GetType(Decimal))
            o.Columns.Add("PLOS_MINULI", GetType(Short)) : o.Columns.Add("PLOS_STIM", GetType(Short)) : o.Columns.Add("PLOS_VRSTA", GetType(Short)) : o.Columns.Add("PLOS_TIP", GetType(Short)) : o.Columns.Add("PLOS_STOPA", GetType(Decimal))
            Dim d = ds.Tables.Add("Dodaci")
            d.Columns.Add("ID", GetType(Integer)) : d.Columns.Add("PLS_ID", GetType(Integer)) : d.Columns.Add("PLD_ID", GetType(Integer)) : d.Columns.Add("PLSD_IZNOS", GetType(Decimal)) : d.Columns.Add("PLSD_NAZIV")
            Dim b = ds.Tables.Add("Obustave")
            b.Columns.Add("PLO_ID", GetType(Integer)) : b.Columns.Add("PLS_ID", GetType(Integer)) : b.Columns.Add("PLO_KREDITID", GetType(Integer)) : b.Columns.Add("KR_POCETNOSTANJE", GetType(Decimal))
            b.Columns.Add("PLO_PARTNERID") : b.Columns.Add("Uplaceno", GetType(Decimal)) : b.Columns.Add("KR_KAOPOSTOTAK", GetType(Boolean)) : b.Columns.Add("KR_DODAJESENAPOCETNO", GetType(Boolean))
            b.Columns.Add("KR_RADNIKID") : b.Columns.Add("KR_IZNOSRATE", GetType(Decimal)) : b.Columns.Add("PLO_IZNOSRATE", GetType(Decimal)) : b.Columns.Add("PLO_OPIS")
            b.Columns.Add("PLO_POZIVNABROJ") : b.Columns.Add("PLO_BROJRACUNA")
        End If
        Return ds
    End Function

    Private Function PlataZaglavlje(firma As String, zagId As Integer) As DataRow
        Return SSRedovi(firma, "ObracunPlata").FirstOrDefault(Function(x) Convert.ToString(x("PLZ_ID")) = CStr(zagId))
    End Function

    Private Function PlataRadnik(firma As String, sifra As Object) As DataRow
        Return SSRedovi(firma, "Partneri").FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(sifra))
    End Function

    ''' <summary>A worker's new line (id given) in the payroll, with the card's coefficients and the header's rates.</summary>
    Private Shared Sub NovaStavkaPlate(stavke As DataTable, zagId As Integer, p As DataRow, zag As DataRow, id As Integer)
        Dim st = stavke.NewRow()
        st("PLS_ID") = id : st("PLZ_ID") = zagId : st("PLS_RADNIK") = p("P_SIFRA")
        For Each k In {"BENEFICIRANISTAZ", "BENEFICIRANISTEPEN", "KOEFPLATE", "DODATNIKOEF", "MR_GOD", "MR_KOEF", "LICNI_KOEF_ODBITKA"}
            If p.Table.Columns.Contains("P_" & k) AndAlso Not IsDBNull(p("P_" & k)) Then st("PLS_" & k) = Math.Abs(CDec(p("P_" & k)))
        Next
        PlataStope(st, zag)
        st("PLS_VRSTAISPLATE") = CShort(SSIznos(zag, "PLZ_VrstaIsplate")) : st("PLS_DATUM_VRIJEME") = Date.Now
        stavke.Rows.Add(st)
    End Sub

    ''' <summary>
    ''' The RS specification DL2/DL3 of the contracts for work (UgovoriOD_SpecifikacijaRS_DL2/DL3_Izvjestaj): one row (table RS_DL1)
    ''' for each kept contract (family UgovoriOD) whose UG_ID is in the list sent (xNiz, ids comma-joined, encrypted), with its
    ''' contractor's name and JIB (OPCINA empty: the card keeps no municipality), its gross, reduction, contributions (pension PIO, health ZO; the rest 0: the
    ''' contract keeps no other), tax base, tax and net, and its cost unit's JIB (OJ_JIB).
    ''' </summary>
    Private Function SpecifikacijaUgovora(firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim t As New DataTable("RS_DL1")
        t.Columns.Add("RBR", GetType(Integer))
        For Each k In {"IME", "JIB", "OPCINA", "OJ_JIB"}
            t.Columns.Add(k)
        Next
        For Each k In {"SATI", "BRUTO", "UMANJENJE", "PIO", "ZO", "ZN", "DZ", "UKDOP", "OSNOBRPOR", "OSNPOR", "POREZ", "POVRAT", "NETO"}
            t.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
        Next
        Dim ids = Desifrirano(ulaz("xNiz")).Split(","c).Select(Function(x) x.Trim()).ToList()
        SyncLock _lock
            For Each u In SSRedovi(firma, "UgovoriOD").Where(Function(r) ids.Contains(Convert.ToString(r("UG_ID")))).OrderBy(Function(r) CInt(r("UG_ID")))
                Dim p = PlataRadnik(firma, u("UG_PARTNER"))
                Dim oj = Red(firma, "ObrJed", "OJ_ID", u("UG_OBRJED"))
                Dim n = t.NewRow()
                n("RBR") = t.Rows.Count + 1 : n("IME") = Tekst(p, "P_NAZIV") : n("JIB") = Tekst(p, "P_JIB") : n("OJ_JIB") = Tekst(oj, "OJ_JIB")
                n("BRUTO") = SSIznos(u, "UG_BRUTO") : n("UMANJENJE") = SSIznos(u, "UG_OLAKSICAIZNOS") : n("PIO") = SSIznos(u, "UG_PIOIZNOS") : n("ZO") = SSIznos(u, "UG_ZDRIZNOS")
                n("UKDOP") = SSIznos(u, "UG_PIOIZNOS") + SSIznos(u, "UG_ZDRIZNOS") : n("OSNOBRPOR") = SSIznos(u, "UG_OSNOVICA") : n("OSNPOR") = SSIznos(u, "UG_OSNOVICAPOREZ")
                n("POREZ") = SSIznos(u, "UG_POREZIZNOS") : n("NETO") = SSIznos(u, "UG_NETO")
                t.Rows.Add(n)
            Next
        End SyncLock
        Dim odgovor As New DataSet("PlateDataSet")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

    Private Shared Function PlataDjeca(t As DataTable, plsId As Object) As DataRow()
        Return t.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("PLS_ID")) = Convert.ToString(plsId)).ToArray()
    End Function

    ''' <summary>Works out one line from its bases, allowances and deductions and its header (see the file's head).</summary>
    Private Shared Sub PreracunajPlatu(ds As DataSet, st As DataRow, zag As DataRow)
        Dim fond = SSIznos(zag, "PLZ_FOND")
        Dim satnica = If(fond = 0D, 0D, SSIznos(zag, "PLZ_OSNOV") * SSIznos(st, "PLS_KOEFPLATE") / fond)
        Dim bruto = 0D, sati = 0D
        For Each o In PlataDjeca(ds.Tables("Osnovice"), st("PLS_ID"))
            If SSIznos(o, "PLOS_VRSTA") = 0D AndAlso SSIznos(o, "PLOS_TIP") <> 5D AndAlso SSIznos(o, "PLSO_IZNOS") = 0D Then
                o("PLSO_IZNOS") = Math.Round(SSIznos(o, "PLSO_SATI") * satnica * If(SSIznos(o, "PLSO_STOPA") = 0D, 100D, SSIznos(o, "PLSO_STOPA")) / 100D, 2)
            End If
            bruto += SSIznos(o, "PLSO_IZNOS") : sati += SSIznos(o, "PLSO_SATI")
        Next
        Dim dio = Function(kolona As String) Math.Round(bruto * SSIznos(st, kolona) / 100D, 2)
        Dim pio = dio("PLS_PIOR_POSTO"), zdr = dio("PLS_ZDRR_POSTO"), nez = dio("PLS_NEZR_POSTO")
        Dim djer = If(SSIznos(zag, "PLZ_ENTITET") = 0D, 0D, dio("PLS_DJER_POSTO"))
        Dim dohodak = bruto - pio - zdr - nez - djer
        Dim odbitak = Math.Round(SSIznos(st, "PLS_LICNI_KOEF_ODBITKA") * SSIznos(zag, "PLZ_LICNI_ODBITAK"), 2)
        Dim oporezivo = Math.Max(0D, dohodak - odbitak)
        Dim porez = Math.Round(oporezivo * SSIznos(st, "PLS_POR_POSTO") / 100D, 2)
        Dim dodaci = PlataDjeca(ds.Tables("Dodaci"), st("PLS_ID")).Sum(Function(x) SSIznos(x, "PLSD_IZNOS"))
        Dim obustave = PlataDjeca(ds.Tables("Obustave"), st("PLS_ID")).Sum(Function(x) SSIznos(x, "PLO_IZNOSRATE"))
        st("PLS_SATI") = sati : st("PLS_BRUTO") = bruto
        st("PLS_PIOR_IZNOS") = pio : st("PLS_ZDRR_IZNOS") = zdr : st("PLS_NEZR_IZNOS") = nez : st("PLS_DJER_IZNOS") = djer
        st("PLS_PIO_DOD_IZNOS") = dio("PLS_BENEFICIRANISTEPEN") : st("PLS_DOPRINOSIR") = pio + zdr + nez + djer
        st("PLS_OSOBNI_ODBITAK") = odbitak : st("PLS_OPOREZIVI_DOHODAK") = oporezivo : st("PLS_POR_IZNOS") = porez
        st("PLS_NETO") = dohodak - porez : st("PLS_DODACI") = dodaci : st("PLS_OBUSTAVE") = obustave : st("PLS_CASH") = dohodak - porez + dodaci - obustave
    End Sub

    ''' <summary>The header's rates on a line (a new line, or a header saved again with its calculation).</summary>
    Private Shared Sub PlataStope(st As DataRow, zag As DataRow)
        For Each k In {({"PLS_PIOR_POSTO", "PLZ_PIOR_POSTO"}), ({"PLS_ZDRR_POSTO", "PLZ_ZDRR_POSTO"}), ({"PLS_NEZR_POSTO", "PLZ_NEZR_POSTO"}), ({"PLS_DJER_POSTO", "PLZ_DJER_POSTO"}), ({"PLS_POR_POSTO", "PLZ_POREZ_POSTO"})}
            st(k(0)) = SSIznos(zag, k(1))
        Next
    End Sub

    ''' <summary>The lines with their worker's name, identity number and cost unit, as the payroll's list and the line editor read them.</summary>
    Private Function PlataPogled(firma As String, redovi As IEnumerable(Of DataRow)) As DataTable
        Dim ds = PlaceTabele(firma)
        Dim t = ds.Tables("PlateStavke").Clone()
        For Each k In {"RADNIK", "JMBG", "P_JIB", "P_OBRJED"}
            t.Columns.Add(k)
        Next
        For Each r In redovi
            Dim n = t.NewRow()
            n.ItemArray = r.ItemArray.Concat({Nothing, Nothing, Nothing, Nothing}).ToArray()
            Dim p = PlataRadnik(firma, r("PLS_RADNIK"))
            If p IsNot Nothing Then n("RADNIK") = p("P_NAZIV") : n("JMBG") = p("P_JIB") : n("P_JIB") = p("P_JIB") : n("P_OBRJED") = p("P_OBRJED")
            t.Rows.Add(n)
        Next
        Return t
    End Function

    ''' <summary>The answer of one of PlaceOperacije (SolreRel); Nothing for any other operation.</summary>
    Private Function Place(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudCommon" AndAlso {"Statistika_Snimi", "Statistika_Combo", "Statistika_Load", "Statistika_BrisiDefiniciju"}.Contains(op.Name) Then Return StatistikaDefinicije(op, firma, ulaz)
        If op.Contract = "ISolreRel" AndAlso {"Evidencija_Snimi", "Evidencija_Load", "Evidencija_Brisi", "Evidencija_PopulatePeriod", "Evidencija_PopulateOdjel", "Evidencija_PopulateZaposleni", "Evidencija_PopulateCBORadnici", "Evidencija_PopulateGrid", "Evidencija_DopuniSateDnevne", "TimeSheet_Novi"}.Contains(op.Name) Then Return Evidencija(op, firma, ulaz)
        If op.Contract = "ISolreRel" AndAlso (op.Name = "UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj" OrElse op.Name = "UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj") Then Return SpecifikacijaUgovora(firma, ulaz)
        If op.Contract <> "ISolreRel" OrElse Not PlaceOperacije.Contains(op.Name) Then Return Nothing
        Dim gotovo = New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
        SyncLock _lock
            Dim ds = PlaceTabele(firma)
            Dim stavke = ds.Tables("PlateStavke")
            Dim noviId = Function(t As DataTable) t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x(0))).DefaultIfEmpty(0).Max() + 1
            Dim preracunajSve = Sub(zagId As Integer)
                                    Dim zag = PlataZaglavlje(firma, zagId)
                                    For Each st In stavke.Select("PLZ_ID = " & zagId)
                                        PreracunajPlatu(ds, st, zag)
                                    Next
                                End Sub
            Select Case op.Name
                Case "SnimiObracun"
                    ' The header is kept (family ObracunPlata); a new one with its calculation gets the active workers' lines,
                    ' one saved again with its calculation the header's rates on its lines.
                    Dim zaglavlja = Kept(firma, "ObracunPlata", True)
                    Dim kljuc = firma & "|ObracunPlata"
                    Dim brojac = Math.Max(If(_brojaci.ContainsKey(kljuc), _brojaci(kljuc), 0), NajveciId(zaglavlja))
                    Dim zagId = CInt(Spoji(zaglavlja, CType(ulaz("xDS"), DataSet).Tables(0), brojac, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)))
                    _brojaci(kljuc) = brojac
                    Dim zag = PlataZaglavlje(firma, zagId)
                    If Not CBool(ulaz("bSnimiSamoZaglavlje")) AndAlso CBool(ulaz("isNew")) Then
                        For Each p In SSRedovi(firma, "Partneri").Where(Function(x) Convert.ToString(x("P_TIP")) = "256" AndAlso (Not x.Table.Columns.Contains("P_Aktivno") OrElse IsDBNull(x("P_Aktivno")) OrElse CDec(x("P_Aktivno")) <> 0D))
                            NovaStavkaPlate(stavke, zagId, p, zag, noviId(stavke))
                        Next
                    ElseIf Not CBool(ulaz("bSnimiSamoZaglavlje")) AndAlso CBool(ulaz("bPuniPreracun")) Then
                        For Each st In stavke.Select("PLZ_ID = " & zagId)
                            PlataStope(st, zag)
                        Next
                    End If
                    preracunajSve(zagId)
                    Return New Dictionary(Of String, Object) From {{"", zagId}, {"sMessage", ""}}
                Case "PopulateGridSta"
                    Dim odgovor As New DataSet("PlaceSta")
                    odgovor.Tables.Add(PlataPogled(firma, stavke.Select("PLZ_ID = " & CInt(ulaz("ZagID")))))
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "LoadSta"
                    ' The line (with its worker), its bases, allowances and deductions, in the order the editor names them.
                    Dim staId = CInt(ulaz("StaID"))
                    Dim odgovor As New DataSet("PlaceSta")
                    odgovor.Tables.Add(PlataPogled(firma, stavke.Select("PLS_ID = " & staId)))
                    For Each ime In {"Osnovice", "Dodaci", "Obustave"}
                        Dim t = ds.Tables(ime).Clone()
                        For Each r In PlataDjeca(ds.Tables(ime), staId)
                            t.ImportRow(r)
                        Next
                        odgovor.Tables.Add(t)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "SnimiStavku"
                    ' The line's values as sent; its bases, allowances and deductions those sent (new ones numbered here).
                    Dim poslano = CType(ulaz("xDS"), DataSet)
                    Dim ulazna = poslano.Tables(0).Rows(0)
                    Dim st = stavke.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("PLS_ID")) = Convert.ToString(ulazna("PLS_ID")))
                    If st Is Nothing Then Return New Dictionary(Of String, Object) From {{"", False}, {"sMessage", ""}}
                    For Each c As DataColumn In stavke.Columns
                        If poslano.Tables(0).Columns.Contains(c.ColumnName) AndAlso Not IsDBNull(ulazna(c.ColumnName)) Then st(c) = ulazna(c.ColumnName)
                    Next
                    For i = 1 To 3
                        Dim t = ds.Tables(i)
                        For Each r In PlataDjeca(t, st("PLS_ID"))
                            t.Rows.Remove(r)
                        Next
                        If poslano.Tables.Count <= i Then Continue For
                        For Each r As DataRow In poslano.Tables(i).Rows
                            If r.RowState = DataRowState.Deleted Then Continue For
                            Dim n = t.NewRow()
                            For Each c As DataColumn In t.Columns
                                If r.Table.Columns.Contains(c.ColumnName) AndAlso Not IsDBNull(r(c.ColumnName)) Then n(c) = r(c.ColumnName)
                            Next
                            If IsDBNull(n(0)) OrElse CInt(n(0)) <= 0 Then n(0) = noviId(t)
                            n("PLS_ID") = st("PLS_ID")
                            t.Rows.Add(n)
                        Next
                    Next
                    ' An hours base the editor sent without its amount is worked out, and the line with it.
                    If PlataDjeca(ds.Tables("Osnovice"), st("PLS_ID")).Any(Function(o) SSIznos(o, "PLOS_VRSTA") = 0D AndAlso SSIznos(o, "PLOS_TIP") <> 5D AndAlso SSIznos(o, "PLSO_IZNOS") = 0D AndAlso SSIznos(o, "PLSO_SATI") <> 0D) Then
                        PreracunajPlatu(ds, st, PlataZaglavlje(firma, CInt(st("PLZ_ID"))))
                    End If
                    Return gotovo
                Case "BrisiStavku", "BrisiMultiStavke", "BrisiObracun"
                    Dim ids = If(op.Name = "BrisiStavku", {Convert.ToString(ulaz("StaID"))}, If(op.Name = "BrisiMultiStavke", Convert.ToString(ulaz("NizZaBrisanje")).Split(","c).Select(Function(x) x.Trim()).ToArray(),
                                 stavke.Select("PLZ_ID = " & CInt(ulaz("ObracunID"))).Select(Function(x) Convert.ToString(x("PLS_ID"))).ToArray()))
                    For Each t As DataTable In ds.Tables
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) ids.Contains(Convert.ToString(x("PLS_ID")))).ToList()
                            t.Rows.Remove(r)
                        Next
                    Next
                    If op.Name = "BrisiObracun" Then
                        Dim zag = PlataZaglavlje(firma, CInt(ulaz("ObracunID")))
                        If zag IsNot Nothing Then zag.Table.Rows.Remove(zag)
                    End If
                    Return If(op.Name = "BrisiMultiStavke", New Dictionary(Of String, Object) From {{"sMessage", ""}}, gotovo)
                Case "DodajOsnovicuSvimRadnicima", "DodajNaknaduSvimRadnicima"
                    ' Each line of the header gets the base (its hours or amount, decIznos) or the allowance: a fixed amount
                    ' (Vrsta 0), or a daily one (Vrsta 1) for the line's days of eight hours; the lines are worked out again.
                    Dim zagId = CInt(ulaz("uZagID"))
                    For Each st In stavke.Select("PLZ_ID = " & zagId)
                        If op.Name = "DodajOsnovicuSvimRadnicima" Then
                            Dim t = ds.Tables("Osnovice")
                            Dim satima = CShort(ulaz("plos_vrsta")) = 0S
                            t.Rows.Add(noviId(t), st("PLS_ID"), CInt(ulaz("iOsnovica")), CShort(ulaz("Vrsta")), ulaz("nazivOsnovice"), If(satima, CDec(ulaz("decIznos")), 0D), If(satima, CDec(ulaz("plos_stopa")), 0D),
                                       If(satima, 0D, CDec(ulaz("decIznos"))), ulaz("plos_minuli"), ulaz("plos_stim"), ulaz("plos_vrsta"), ulaz("plos_tip"), ulaz("plos_stopa"))
                        Else
                            Dim vrsta = CShort(ulaz("Vrsta"))
                            If vrsta > 1S Then Continue For
                            Dim t = ds.Tables("Dodaci")
                            t.Rows.Add(noviId(t), st("PLS_ID"), CInt(ulaz("iNaknada")), If(vrsta = 0S, CDec(ulaz("decIznos")), Math.Round(CDec(ulaz("decIznos")) * SSIznos(st, "PLS_SATI") / 8D, 2)), Desifrirano(ulaz("xNaknada")))
                        End If
                    Next
                    preracunajSve(zagId)
                    Return gotovo
                Case "DodajRadnikeObracunu"
                    ' The workers sent (xNizRadnika: their codes comma-joined, encrypted) who have no line in the payroll get
                    ' one, as a new payroll's workers do; a code of no kept worker is named in the answer and nothing is added.
                    Dim zagId = CInt(ulaz("uZagID"))
                    Dim zag = PlataZaglavlje(firma, zagId)
                    Dim sifre = Desifrirano(ulaz("xNizRadnika")).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
                    Dim nepoznati = sifre.Where(Function(x) PlataRadnik(firma, x) Is Nothing).ToList()
                    If zag Is Nothing OrElse sifre.Count = 0 OrElse nepoznati.Count > 0 Then Return New Dictionary(Of String, Object) From {{"", False}, {"sMessage", If(zag Is Nothing OrElse sifre.Count = 0, "Nema obracuna ili radnika.", "Nepoznat radnik: " & String.Join(", ", nepoznati))}}
                    For Each sifra In sifre.Where(Function(x) stavke.Select("PLZ_ID = " & zagId & " AND PLS_RADNIK = '" & x.Replace("'", "''") & "'").Length = 0)
                        NovaStavkaPlate(stavke, zagId, PlataRadnik(firma, sifra), zag, noviId(stavke))
                    Next
                    Return gotovo
                Case "AzurirajDatumIsplate"
                    Dim zag = PlataZaglavlje(firma, CInt(ulaz("ZagID")))
                    If zag IsNot Nothing Then zag("PLZ_DATUMISPLATE") = ulaz("DatumIsplate")
                    Return gotovo
                Case "OsnoviceDodaciSifrarnik_PopulateLookup"
                    ' The kept bases (VM their id, DM their name, with their settings) and allowances; the bases again as the
                    ' third table, which the payroll screen's panel for all workers reads.
                    Dim odgovor As New DataSet("OsnoviceDodaciSifrarnik")
                    For Each par In {({"Osnovice", "OsnoviceSifrarnik", "PLOS"}), ({"Dodaci", "DodaciSifrarnik", "PLD"}), ({"Naknade", "OsnoviceSifrarnik", "PLOS"})}
                        Dim t = odgovor.Tables.Add(par(0))
                        t.Columns.Add("VM", GetType(Integer)) : t.Columns.Add("DM")
                        Dim izvor = SSRedovi(firma, par(1))
                        If izvor.Length > 0 Then
                            For Each c As DataColumn In izvor(0).Table.Columns
                                t.Columns.Add(c.ColumnName, c.DataType)
                            Next
                        End If
                        For Each r In izvor
                            t.Rows.Add({r(par(2) & "_ID"), r(par(2) & "_NAZIV")}.Concat(r.ItemArray).ToArray())
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}}
                Case Else
                    Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(PlataStatistika(firma, op.Name.Substring(11)))}, {"sMessage", ""}}
            End Select
        End SyncLock
    End Function

    ''' <summary>
    ''' A payroll statistic's rows: Kadrovska one a line (the worker's card, the header's period and the line's amounts, the
    ''' employer's contributions its rates of the gross), Osnovice one a base, Dodaci one an allowance, Obustave one a deduction.
    ''' </summary>
    Private Function PlataStatistika(firma As String, vrsta As String) As DataSet
        Dim ds = PlaceTabele(firma)
        Dim t As New DataTable(vrsta)
        Dim stupci = {"ZAPOSLENI", "SIFRA", "OBRJED", "MJESEC:I", "GODINA:I", "DIO:I"}.Concat(
            If(vrsta = "Kadrovska", {"JMBG", "ENTITET:I", "KOEF:D", "MRGOD:D", "SATI:D", "BRUTO:D", "NETO:D", "DODACI:D", "OBUSTAVE:D", "CASH:D", "PIOR:D", "ZDRR:D", "NEZR:D", "DJER:D", "PIODOD:D", "POR:D",
                                     "DOPRINOSIR:D", "PIOF:D", "ZDRF:D", "NEZF:D", "DOPRINOSIF:D", "ODJEL", "RADNOMJESTO"},
            If(vrsta = "Osnovice", {"OSNOVICA", "SATI:D", "STOPA:D", "BRUTO:D"}, If(vrsta = "Dodaci", {"DODATAK", "IZNOS:D"}, {"OBUSTAVA", "IZNOS:D"}))))
        For Each s In stupci
            t.Columns.Add(s.Split(":"c)(0), If(s.EndsWith(":D"), GetType(Decimal), If(s.EndsWith(":I"), GetType(Integer), GetType(String))))
        Next
        For Each st As DataRow In ds.Tables("PlateStavke").Rows
            Dim zag = PlataZaglavlje(firma, CInt(st("PLZ_ID")))
            If zag Is Nothing Then Continue For
            Dim p = PlataRadnik(firma, st("PLS_RADNIK"))
            Dim zajednicko As Object() = {If(p Is Nothing, st("PLS_RADNIK"), p("P_NAZIV")), st("PLS_RADNIK"), If(p Is Nothing, DBNull.Value, p("P_OBRJED")), zag("PLZ_MJESEC"), zag("PLZ_GODINA"), zag("PLZ_DIO")}
            Dim bruto = SSIznos(st, "PLS_BRUTO")
            Dim firme = {"PLZ_PIOF_POSTO", "PLZ_ZDRF_POSTO", "PLZ_NEZF_POSTO"}.Select(Function(k) Math.Round(bruto * SSIznos(zag, k) / 100D, 2)).ToArray()
            Select Case vrsta
                Case "Kadrovska"
                    t.Rows.Add(zajednicko.Concat({If(p Is Nothing, DBNull.Value, p("P_JIB")), zag("PLZ_ENTITET"), st("PLS_KOEFPLATE"), st("PLS_MR_GOD"), st("PLS_SATI"), bruto, st("PLS_NETO"), st("PLS_DODACI"), st("PLS_OBUSTAVE"), st("PLS_CASH"),
                                                  st("PLS_PIOR_IZNOS"), st("PLS_ZDRR_IZNOS"), st("PLS_NEZR_IZNOS"), st("PLS_DJER_IZNOS"), st("PLS_PIO_DOD_IZNOS"), st("PLS_POR_IZNOS"), st("PLS_DOPRINOSIR"),
                                                  firme(0), firme(1), firme(2), firme.Sum(), If(p Is Nothing, DBNull.Value, p("P_ODJEL")), If(p Is Nothing, DBNull.Value, p("P_RADNOMJESTO"))}).ToArray())
                Case "Osnovice"
                    For Each o In PlataDjeca(ds.Tables("Osnovice"), st("PLS_ID"))
                        t.Rows.Add(zajednicko.Concat({o("PLSO_NAZIV"), o("PLSO_SATI"), o("PLSO_STOPA"), o("PLSO_IZNOS")}).ToArray())
                    Next
                Case "Dodaci"
                    For Each d In PlataDjeca(ds.Tables("Dodaci"), st("PLS_ID"))
                        t.Rows.Add(zajednicko.Concat({d("PLSD_NAZIV"), d("PLSD_IZNOS")}).ToArray())
                    Next
                Case Else
                    For Each b In PlataDjeca(ds.Tables("Obustave"), st("PLS_ID"))
                        t.Rows.Add(zajednicko.Concat({b("PLO_OPIS"), b("PLO_IZNOSRATE")}).ToArray())
                    Next
            End Select
        Next
        Dim odgovor As New DataSet(vrsta)
        odgovor.Tables.Add(t)
        Return odgovor
    End Function

    ''' <summary>
    ''' The pivots' saved definitions (CloudCommon Statistika_Snimi, _Combo, _Load, _BrisiDefiniciju): a layout is kept under
    ''' its name, its module (the statistic's kind) and its option (Radio), a new one (ID 0) under a new id (family
    ''' StatistikaDefinicije); the lookup lists those of a module (STA_ID, STA_NAZIV).
    ''' </summary>
    Private Function StatistikaDefinicije(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim ds = Kept(firma, "StatistikaDefinicije", True)
            If ds.Tables.Count = 0 Then
                Dim n = ds.Tables.Add("Statistika")
                n.Columns.Add("STA_ID", GetType(Integer)) : n.Columns.Add("STA_NAZIV") : n.Columns.Add("STA_RADIO", GetType(Short)) : n.Columns.Add("STA_MODUL", GetType(Short)) : n.Columns.Add("STA_DATA", GetType(Byte()))
            End If
            Dim t = ds.Tables(0)
            Dim po = Function(id As Object) t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("STA_ID")) = Convert.ToString(id))
            Select Case op.Name
                Case "Statistika_Snimi"
                    Dim r = po(ulaz("ID_0AsNew"))
                    If r Is Nothing Then r = t.Rows.Add(t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("STA_ID"))).DefaultIfEmpty(0).Max() + 1)
                    r("STA_NAZIV") = ulaz("Naziv") : r("STA_RADIO") = ulaz("Radio") : r("STA_MODUL") = ulaz("Modul") : r("STA_DATA") = ulaz("Data")
                    Return New Dictionary(Of String, Object) From {{"", CInt(r("STA_ID"))}}
                Case "Statistika_Combo"
                    Dim odgovor As New DataSet("Statistika")
                    Dim lista = odgovor.Tables.Add("Statistika")
                    lista.Columns.Add("STA_ID", GetType(Integer)) : lista.Columns.Add("STA_NAZIV")
                    For Each r In t.Select("STA_MODUL = " & CShort(ulaz("ZaModul")), "STA_NAZIV")
                        lista.Rows.Add(r("STA_ID"), r("STA_NAZIV"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}}
                Case "Statistika_Load"
                    Dim r = po(ulaz("ID"))
                    Return New Dictionary(Of String, Object) From {{"", If(r Is Nothing, New Byte() {}, r("STA_DATA"))}, {"Radio", If(r Is Nothing, 0S, r("STA_RADIO"))}}
                Case Else
                    Dim r = po(ulaz("ID"))
                    If r IsNot Nothing Then t.Rows.Remove(r)
                    Return New Dictionary(Of String, Object) From {{"", ""}}
            End Select
        End SyncLock
    End Function

    ''' <summary>
    ''' The attendance (SolreRel Evidencija_*): an entry (EV_ year, month 801-812, part, worker, kind of work = a base's id,
    ''' hours, date, note) is kept as sent, a new one (ID -1) under a new id (family Evidencija); the periods are those
    ''' of the kept entries, the departments and employees those of the workers (partners of type 256), the list the
    ''' period's entries (of the department and worker when chosen) with the worker's and the kind of work's names.
    ''' </summary>
    Private Function Evidencija(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim ds = Kept(firma, "Evidencija", True)
            If ds.Tables.Count = 0 Then
                Dim n = ds.Tables.Add("Evidencija")
                For Each k In {"EV_ID:I", "EV_GODINA:S", "EV_MJESEC:S", "EV_DIO:S", "EV_RADNIKID", "EV_VRSTARADAID:I", "EV_SATI:D", "EV_PRIJAVIO:G", "EV_VERIFICIRAO:G", "EV_DATUM:T", "EV_NAPOMENA", "EV_RBR", "EV_OPIS"}
                    n.Columns.Add(k.Split(":"c)(0), If(k.EndsWith(":I"), GetType(Integer), If(k.EndsWith(":S"), GetType(Short), If(k.EndsWith(":D"), GetType(Decimal), If(k.EndsWith(":G"), GetType(Guid), If(k.EndsWith(":T"), GetType(Date), GetType(String)))))))
                Next
            End If
            Dim t = ds.Tables(0)
            Dim radnici = SSRedovi(firma, "Partneri").Where(Function(x) Convert.ToString(x("P_TIP")) = "256").ToArray()
            Dim naziv = Function(sifra As Object) radnici.Where(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(sifra)).Select(Function(x) x("P_NAZIV")).FirstOrDefault()
            Dim odjel = Function(sifra As Object) radnici.Where(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(sifra)).Select(Function(x) Convert.ToString(x("P_ODJEL"))).FirstOrDefault()
            Dim tablica = Function(ime As String, stupci As String())
                              Dim odgovor As New DataSet(ime)
                              Dim n = odgovor.Tables.Add(ime)
                              For Each k In stupci
                                  n.Columns.Add(k.Split(":"c)(0), If(k.EndsWith(":S"), GetType(Short), GetType(String)))
                              Next
                              Return odgovor
                          End Function
            Select Case op.Name
                Case "Evidencija_Snimi"
                    Dim r = CType(ulaz("DS"), DataSet).Tables(0).Rows(0)
                    Dim id = CInt(ulaz("ID"))
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("EV_ID")) = id)
                    If red Is Nothing Then
                        id = t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("EV_ID"))).DefaultIfEmpty(0).Max() + 1
                        red = t.Rows.Add(id)
                    End If
                    For Each c As DataColumn In t.Columns
                        If c.Ordinal > 0 AndAlso r.Table.Columns.Contains(c.ColumnName) Then red(c) = r(c.ColumnName)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", id}}
                Case "Evidencija_Load", "Evidencija_Brisi"
                    Dim redovi = t.Select("EV_ID = " & CInt(ulaz("ID")))
                    If op.Name = "Evidencija_Brisi" Then
                        For Each r In redovi
                            t.Rows.Remove(r)
                        Next
                        Return New Dictionary(Of String, Object)
                    End If
                    Dim odgovor As New DataSet("Evidencija")
                    odgovor.Tables.Add(t.Clone())
                    For Each r In redovi
                        odgovor.Tables(0).ImportRow(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}}
                Case "Evidencija_DopuniSateDnevne"
                    ' Each worker still employed on the day gets, on every day of the month (Vrsta 1) or on the day sent
                    ' (Vrsta 2), an entry of the kind of work sent for what his entries of that day lack of the hours sent;
                    ' the note, the time sheet's column (EV_RBR) and its text (EV_OPIS) as sent. Who reports or verifies
                    ' is not sent: the entries keep neither.
                    Dim godina = CInt(ulaz("Godina")), mjesec = CInt(ulaz("Mjesec")), sati = CDec(ulaz("Sati"))
                    Dim dani = If(CShort(ulaz("Vrsta")) = 2S, {CDate(ulaz("SingleDatum")).Date},
                                  Enumerable.Range(1, Date.DaysInMonth(godina, mjesec - 800)).Select(Function(d) New Date(godina, mjesec - 800, d)).ToArray())
                    For Each dan In dani
                        For Each p In radnici.OrderBy(Function(x) Convert.ToString(x("P_SIFRA")))
                            If p.Table.Columns.Contains("P_OTISAO") AndAlso TypeOf p("P_OTISAO") Is Date AndAlso CDate(p("P_OTISAO")) < dan Then Continue For
                            Dim ima = t.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("EV_RADNIKID")) = Convert.ToString(p("P_SIFRA")) AndAlso TypeOf x("EV_DATUM") Is Date AndAlso CDate(x("EV_DATUM")).Date = dan).Sum(Function(x) SSIznos(x, "EV_SATI"))
                            If ima >= sati Then Continue For
                            t.Rows.Add(t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("EV_ID"))).DefaultIfEmpty(0).Max() + 1, CShort(godina), CShort(mjesec), CShort(ulaz("Dio")), p("P_SIFRA"), CInt(ulaz("VrstaRadaID")), sati - ima,
                                       DBNull.Value, DBNull.Value, dan, ulaz("Napomena"), ulaz("Kolona"), ulaz("Tekst"))
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "TimeSheet_Novi"
                    Return New Dictionary(Of String, Object) From {{"", EvidencijaNova(t, Function(x) naziv(x), ulaz)}, {"sMessage", ""}}
                Case "Evidencija_PopulatePeriod"
                    Dim odgovor = tablica("Period", {"EV_GODINA:S", "EV_MJESEC:S", "Mjesec", "EV_DIO:S"})
                    For Each g In t.Rows.Cast(Of DataRow)().GroupBy(Function(x) Tuple.Create(CShort(x("EV_GODINA")), CShort(x("EV_MJESEC")), CShort(x("EV_DIO")))).OrderBy(Function(x) x.Key.Item1).ThenBy(Function(x) x.Key.Item2).ThenBy(Function(x) x.Key.Item3)
                        odgovor.Tables(0).Rows.Add(g.Key.Item1, g.Key.Item2, CStr(g.Key.Item2 Mod 100), g.Key.Item3)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "Evidencija_PopulateOdjel"
                    Dim odgovor = tablica("Odjel", {"P_ODJEL"})
                    For Each o In radnici.Select(Function(x) Convert.ToString(x("P_ODJEL"))).Distinct().OrderBy(Function(x) x)
                        odgovor.Tables(0).Rows.Add(o)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "Evidencija_PopulateZaposleni", "Evidencija_PopulateCBORadnici"
                    Dim cbo = op.Name.EndsWith("CBORadnici")
                    Dim odgovor = tablica("Zaposleni", If(cbo, {"VM", "DM"}, {"P_SIFRA", "P_NAZIV", "P_ODJEL", "ODJEL2", "OTISAO"}))
                    For Each p In radnici.OrderBy(Function(x) Convert.ToString(x("P_SIFRA")))
                        ' The leaving day as year-month-day text, which the list compares with today's; one still employed has none:
                        ' the last day. The list for an entry gives those still employed unless all are asked for (isSvi 1).
                        Dim otisao = If(p.Table.Columns.Contains("P_OTISAO") AndAlso TypeOf p("P_OTISAO") Is Date, CDate(p("P_OTISAO")), Date.MaxValue).ToString("yyyy-MM-dd")
                        If cbo AndAlso otisao < Date.Today.ToString("yyyy-MM-dd") AndAlso CShort(ulaz("isSvi")) = 0S Then Continue For
                        odgovor.Tables(0).Rows.Add(If(cbo, {p("P_SIFRA"), p("P_NAZIV")}, {p("P_SIFRA"), p("P_NAZIV"), p("P_ODJEL"), p("P_ODJEL"), otisao}))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}, {"errMsg", ""}}
                Case Else
                    ' Evidencija_PopulateGrid
                    Dim odgovor As New DataSet("Evidencija")
                    Dim n = t.Clone()
                    For Each k In {"Mjesec", "Radnik", "VrstaRada", "Prijavio", "Verificirao", "Odjel"}
                        n.Columns.Add(k)
                    Next
                    odgovor.Tables.Add(n)
                    Dim osnovice = SSRedovi(firma, "OsnoviceSifrarnik")
                    For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) CShort(x("EV_GODINA")) = CShort(ulaz("Godina")) AndAlso CShort(x("EV_MJESEC")) = CShort(ulaz("Mjesec")) AndAlso CShort(x("EV_DIO")) = CShort(ulaz("Dio")) AndAlso
                                                                      (Convert.ToString(ulaz("Odjel")) = "" OrElse odjel(x("EV_RADNIKID")) = Convert.ToString(ulaz("Odjel"))) AndAlso
                                                                      (Convert.ToString(ulaz("RadnikID")) = "" OrElse Convert.ToString(x("EV_RADNIKID")) = Convert.ToString(ulaz("RadnikID"))))
                        Dim v = osnovice.FirstOrDefault(Function(x) Convert.ToString(x("PLOS_ID")) = Convert.ToString(r("EV_VRSTARADAID")))
                        n.Rows.Add(r.ItemArray.Concat({CStr(CShort(r("EV_MJESEC")) Mod 100), naziv(r("EV_RADNIKID")), If(v Is Nothing, Nothing, v("PLOS_NAZIV")), Nothing, Nothing, odjel(r("EV_RADNIKID"))}).ToArray())
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
            End Select
        End SyncLock
    End Function

    ''' <summary>
    ''' The new time sheet (SolreRel TimeSheet_Novi), in the columns of the program's DTEvidencijaNova (PlateDataSet): a row
    ''' per worker and day of the period's entries (RBR the day); an entry's time sheet column (EV_RBR, as the entry's
    ''' editor names them: 5 PREKID, 7 TERENSKI, 8 PRIPRAVNOST, 9 NEPRISUSTVO, 11-18 N11-N18) takes its hours, column 10
    ''' (OSTALI) its text, one without a column the day's working time (UKUPNO); SATI all the day's hours; POCETAK and
    ''' ZAVRSETAK the working time asked (Vrijeme, "08:00-16:00"), else that of the day's note when it is one.
    ''' </summary>
    Private Shared Function EvidencijaNova(t As DataTable, naziv As Func(Of Object, Object), ulaz As Dictionary(Of String, Object)) As DataSet
        Dim odgovor As New DataSet("PlateDataSet")
        Dim n = odgovor.Tables.Add("DTEvidencijaNova")
        For Each k In {"MJESEC", "GODINA", "DIO", "IME", "RBR:I", "DATUM", "POCETAK", "ZAVRSETAK", "PREKID", "UKUPNO", "TERENSKI", "PRIPRAVNOST", "NEPRISUSTVO", "OSTALI", "SATI:D", "RADNIK", "N11", "N12", "N13", "N14", "N15", "N16", "N17", "N18"}
            n.Columns.Add(k.Split(":"c)(0), If(k.EndsWith(":I"), GetType(Integer), If(k.EndsWith(":D"), GetType(Decimal), GetType(String))))
        Next
        Dim kolone As New Dictionary(Of String, String) From {{"5", "PREKID"}, {"7", "TERENSKI"}, {"8", "PRIPRAVNOST"}, {"9", "NEPRISUSTVO"}, {"10", "OSTALI"}, {"", "UKUPNO"}}
        For i = 11 To 18
            kolone.Add(CStr(i), "N" & i)
        Next
        Dim tekst = Function(d As Decimal) d.ToString("0.##", Globalization.CultureInfo.InvariantCulture)
        Dim redovi = t.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("EV_GODINA")) = CInt(ulaz("GODINA")) AndAlso CInt(x("EV_MJESEC")) = CInt(ulaz("MJESEC")) AndAlso CInt(x("EV_DIO")) = CInt(ulaz("DIO")) AndAlso TypeOf x("EV_DATUM") Is Date)
        For Each g In redovi.GroupBy(Function(x) Tuple.Create(Convert.ToString(x("EV_RADNIKID")), CDate(x("EV_DATUM")).Date)).OrderBy(Function(x) x.Key.Item1).ThenBy(Function(x) x.Key.Item2)
            Dim r = n.NewRow()
            r("MJESEC") = CStr(CInt(ulaz("MJESEC")) Mod 100) : r("GODINA") = CStr(ulaz("GODINA")) : r("DIO") = CStr(ulaz("DIO"))
            r("RADNIK") = g.Key.Item1 : r("IME") = naziv(g.Key.Item1) : r("RBR") = g.Key.Item2.Day : r("DATUM") = g.Key.Item2.ToString("dd.MM.yyyy")
            For Each k In g.GroupBy(Function(x) Convert.ToString(x("EV_RBR")).Trim())
                If Not kolone.ContainsKey(k.Key) Then Continue For
                r(kolone(k.Key)) = If(k.Key = "10", String.Join(", ", k.Select(Function(x) Convert.ToString(x("EV_OPIS")))), tekst(k.Sum(Function(x) SSIznos(x, "EV_SATI"))))
            Next
            r("SATI") = g.Sum(Function(x) SSIznos(x, "EV_SATI"))
            Dim vrijeme = If(Convert.ToString(ulaz("Vrijeme")) <> "", Convert.ToString(ulaz("Vrijeme")), g.Select(Function(x) Convert.ToString(x("EV_NAPOMENA"))).FirstOrDefault(Function(x) Text.RegularExpressions.Regex.IsMatch(x, "^\d{1,2}:\d{2}-\d{1,2}:\d{2}$")))
            If vrijeme IsNot Nothing Then r("POCETAK") = vrijeme.Split("-"c)(0) : r("ZAVRSETAK") = vrijeme.Split("-"c)(1)
            n.Rows.Add(r)
        Next
        Return odgovor
    End Function

End Class
