' Stand-in cloud server: more sub-dialogs opened only from other screens, worked out from the kept rows.
' The FEFO book's global change of expiry dates (KnjigaRokovaProjena, CloudAlati PromjeniRok): the kept goods documents'
' lines (Roba.vb) of the article, warehouse, document dates and numbers sent, whose expiry (RMS_ROK) is the one sent
' (IzRoka; any when it is empty), get the new expiry (uRok); iCount gives how many. Its daily control
' (DnevnaKontrolaRokova, ROK_DnevnaKontrola): the lines of the kept documents of the day sent, with their expiry.
' The construction offer's dynamic plan (BuildDinPlanForm, CloudBuild DinPlan_PopulateSC): the offer's kept dated lines.
' The touch till's "to the room" (POSSobeForm, CloudHotel POS_PopulateGid): the stays of the hotel property of the till's warehouse.
' The CRM's tasks and the codebook of their kinds (CrmZadaci below); the fiscal register's row after a ticket's save (Fiskalizacija_PopulateCurrentRow).
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme8(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        Dim dan = Function(v As Object) As Date?
                      Dim d As Date
                      ' A kept Date as it is (its text is the current culture's, day first under en-GB, which the invariant read swaps).
                      If TypeOf v Is Date Then Return CDate(v).Date
                      If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Date.TryParse(s(v), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d.Date
                      If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Date.TryParse(s(v), d) Then Return d.Date
                      Return Nothing
                  End Function
        Select Case op.Name
            Case "PromjeniRok"
                Dim broj = 0
                SyncLock _lock
                    Dim robno = Kept(firma, "Robno", True)
                    Dim zag = RobnaTabela(robno, "tblRMZag")
                    Dim iz = dan(ulaz("IzRoka"))
                    ' A document number is compared as a number when both are numbers (000012 and 12), else as text.
                    Dim uBroju = Function(dok As String, od As String, doB As String) As Boolean
                                     Dim a, b, c As Decimal
                                     If Decimal.TryParse(dok, a) AndAlso Decimal.TryParse(od, b) AndAlso Decimal.TryParse(doB, c) Then Return a >= b AndAlso a <= c
                                     Return String.CompareOrdinal(dok, od) >= 0 AndAlso String.CompareOrdinal(dok, doB) <= 0
                                 End Function
                    For Each z As DataRow In zag.Rows
                        If s(z("RMZ_SKLADISTE")) <> s(ulaz("SkladID")) OrElse IsDBNull(z("RMZ_DATDOK")) Then Continue For
                        Dim d = CDate(z("RMZ_DATDOK")).Date
                        If d < CDate(ulaz("OdDatuma")).Date OrElse d > CDate(ulaz("DoDatuma")).Date Then Continue For
                        If Not uBroju(s(z("RMZ_DOK")), s(ulaz("OdBroj")), s(ulaz("DoBroj"))) Then Continue For
                        For Each r In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                            If s(r("RMS_SIFRA")) <> s(ulaz("Sifra")) Then Continue For
                            If iz.HasValue AndAlso Not Nullable.Equals(dan(r("RMS_ROK")), iz) Then Continue For
                            r("RMS_ROK") = ulaz("uRok")
                            broj += 1
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}, {"iCount", broj}}
            Case "ROK_DnevnaKontrola"
                Dim t As New DataTable("DnevnaKontrola")
                For Each k In {"RMZ_ID", "RMZ_SKLADISTE", "VD", "RMZ_DOK", "RMZ_DATDOK", "PARTNER", "RMZ_VD", "RMS_ID", "RMS_ULAZ", "RMS_IZLAZ", "RMS_ROK", "STATUS", "RMS_SIFRA", "ART_NAZIV"}
                    t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If(k = "RMZ_ID" OrElse k = "RMS_ID", GetType(Integer), If(k = "RMS_ULAZ" OrElse k = "RMS_IZLAZ", GetType(Decimal), GetType(String)))))
                Next
                SyncLock _lock
                    Dim robno = Kept(firma, "Robno", True)
                    For Each z As DataRow In RobnaTabela(robno, "tblRMZag").Rows
                        If IsDBNull(z("RMZ_DATDOK")) OrElse CDate(z("RMZ_DATDOK")).Date <> CDate(ulaz("Datum")).Date Then Continue For
                        For Each r In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                            t.Rows.Add(z("RMZ_ID"), s(z("RMZ_SKLADISTE")), s(z("RMZ_VD")), z("RMZ_DOK"), z("RMZ_DATDOK"), NazivPartnera(firma, z("RMZ_PARTNER")), s(z("RMZ_VD")),
                                       r("RMS_ID"), r("RMS_ULAZ"), r("RMS_IZLAZ"), r("RMS_ROK"), "", r("RMS_SIFRA"), Tekst(Red(firma, "Artikli", "ART_SIFRA", r("RMS_SIFRA")), "ART_NAZIV"))
                        Next
                    Next
                End SyncLock
                Dim ds As New DataSet(op.Name) : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "DinPlan_PopulateSC"
                ' The construction offer's dynamic plan (BuildDinPlanForm): the offer's kept lines (family PonudeSta, seeded: the
                ' contract has no save of a line) that have a start and an end, each its own resource; the captions are the line's
                ' name; MINMAX the plan's first start and last end.
                Dim t As New DataTable("DinPlan")
                For Each k In {"StavkaID", "Din_Pocetak", "Din_Kraj", "AppCaption", "ResCaption", "Boja", "MyOpis"}
                    t.Columns.Add(k, If(k.StartsWith("Din_"), GetType(Date), If(k = "StavkaID" OrElse k = "Boja", GetType(Integer), GetType(String))))
                Next
                SyncLock _lock
                    Dim sta = Kept(firma, "PonudeSta", False)
                    For Each r In If(sta Is Nothing OrElse sta.Tables.Count = 0, New List(Of DataRow), sta.Tables(0).Rows.Cast(Of DataRow)().ToList())
                        If s(r("PonudaID")) <> s(ulaz("PonudaID")) OrElse Not dan(r("Din_Pocetak")).HasValue OrElse Not dan(r("Din_Kraj")).HasValue Then Continue For
                        t.Rows.Add(r("StavkaID"), dan(r("Din_Pocetak")).Value, dan(r("Din_Kraj")).Value, r("Naziv"), r("Naziv"), 0, r("Naziv"))
                    Next
                End SyncLock
                Dim ds As New DataSet(op.Name) : ds.Tables.Add(t)
                Dim mm = ds.Tables.Add("MINMAX")
                mm.Columns.Add("MMIN", GetType(Date)) : mm.Columns.Add("MMAX", GetType(Date))
                If t.Rows.Count > 0 Then mm.Rows.Add(t.Rows.Cast(Of DataRow)().Min(Function(x) CDate(x("Din_Pocetak"))), t.Rows.Cast(Of DataRow)().Max(Function(x) CDate(x("Din_Kraj"))))
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            Case "POS_PopulateGid"
                ' The till's "to the room" (POSSobeForm): the kept stays (family Posjete) of the hotel property (Objekti) whose
                ' warehouse or minibar warehouse is the till's, as the hotel journal's link lists them (PodformeHotela.vb).
                Dim t As New DataTable("Sobe")
                For Each k In {"POSS_ID", "OdDatum", "DoDatum", "Osoba", "BrojSobe", "POSS_SOB_TIP", "POSS_SOB_KAT"}
                    t.Columns.Add(k, If(k = "POSS_ID", GetType(Integer), If(k.EndsWith("Datum"), GetType(Date), GetType(String))))
                Next
                SyncLock _lock
                    Dim objekti = Redovi(Kept(firma, "Objekti", False)).Where(Function(o) {s(o("OBJ_SKLADISTE")), s(o("OBJ_SKLADISTEMINI"))}.Contains(s(ulaz("MojeSkladID")))).Select(Function(o) s(o("OBJ_ID"))).ToList()
                    Dim sobe = Redovi(Kept(firma, "Sobe", False))
                    For Each p In Redovi(Kept(firma, "Posjete", False)).Where(Function(r) objekti.Contains(s(r("POSS_OBJEKATID"))))
                        Dim d = Function(bor As String, rez As String) If(IsDBNull(p(bor)), p(rez), p(bor))
                        t.Rows.Add(p("POSS_ID"), d("POSS_ODBOR", "POSS_ODREZ"), d("POSS_DOBOR", "POSS_DOREZ"), p("POSS_OSOBAIME"),
                                   sobe.Where(Function(x) s(x("ID")) = s(p("POSS_SOB_ID"))).Select(Function(x) s(x("Broj"))).FirstOrDefault(), p("POSS_SOB_TIP"), p("POSS_SOB_KAT"))
                    Next
                End SyncLock
                Dim ds As New DataSet(op.Name) : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            Case "Fiskalizacija_PopulateCurrentRow"
                ' The fiscal register's row after a ticket's save (CRMSingle's call back): the kept device of the ID sent (SefRegistarIPolog.vb),
                ' its ticket columns (TEH_*) empty as the register's grid gives them (their source is not told).
                Dim ds As New DataSet(op.Name)
                SyncLock _lock
                    Dim r = Kept(firma, "FiskalniRegistar", False)
                    Dim t = If(r Is Nothing OrElse r.Tables.Count = 0, New DataTable("FiskalniRegistar"), r.Tables(0).Clone())
                    If r IsNot Nothing AndAlso r.Tables.Count > 0 Then
                        For Each x In r.Tables(0).Rows.Cast(Of DataRow)().Where(Function(y) s(y("ID")) = s(ulaz("ID")))
                            t.ImportRow(x)
                        Next
                    End If
                    For Each k In {"TEH_DP", "TEH_DANI", "TEH_STATUS", "TEH_DATUM", "TEH_BOJA", "TEH_ID"}.Where(Function(x) Not t.Columns.Contains(x))
                        t.Columns.Add(k)
                    Next
                    ds.Tables.Add(t)
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
            Case "CRM_PopulateGridPartneri", "CRM_GetVrstaDS", "CRM_Vrste_Snimi", "CRM_Vrste_Brisi", "CRM_SnimiTask", "CRM_PopulateGridTasks", "CRM_TaskGetRow", "CRM_LoadFields", "CRM_LoadFields2", "CRM_SnimiTask2"
                Return CrmZadaci(op, firma, ulaz)
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' The CRM's tasks (CRMForm, CRMSingle, CRMSingle2; CloudAlati CRM_...), kept apart (family CRMTask): a save (CRM_SnimiTask)
    ''' keeps the task's row (DT1) under the next id when new, with its type (Tip), and its contacts' or colleagues' rows (DT2,
    ''' DT3) as its links; a reply (CRM_SnimiTask2) sets the task's status and answer and is kept with its time. The partners'
    ''' list is the kept partners; a type's kinds (CRM_GetVrstaDS) the kept kinds (family CRMVrste: VR_ID, VR_TIPID, VR_NAZIV,
''' VR_NAZIV2), which the codebook of the kinds saves (CRM_Vrste_Snimi) and deletes (CRM_Vrste_Brisi).
    ''' A task's row for the grids: the kind's and the partner's names; the type's and the status's names are the language
    ''' table's texts the program keys them by (CRM_TipNaziv 2992 + type, GetStatusNaziv 3000/538/1765): the stand-in has
    ''' no tables, so the keys, as the program's LR shows a missing text. A reply names no user: its name stays empty.
    ''' </summary>
    Private Function CrmZadaci(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        SyncLock _lock
            Dim ds = Kept(firma, "CRMTask", True)
            If Not ds.Tables.Contains("Odgovori") Then
                Dim o = ds.Tables.Add("Odgovori")
                o.Columns.Add("CRM_ID", GetType(Integer)) : o.Columns.Add("CRM_DATUM_VRIJEME", GetType(Date)) : o.Columns.Add("Ime") : o.Columns.Add("Prezime") : o.Columns.Add("CRM_ODGOVOR")
            End If
            Dim vrste = Redovi(Kept(firma, "CRMVrste", False))
            Dim odgovor As New DataSet(op.Name)
            Select Case op.Name
                Case "CRM_PopulateGridPartneri"
                    Dim p = Kept(firma, "Partneri", False)
                    odgovor.Tables.Add(If(p Is Nothing OrElse p.Tables.Count = 0, New DataTable("Partneri"), p.Tables(0).Copy()))
                    Return New Dictionary(Of String, Object) From {{"", odgovor}}
                Case "CRM_GetVrstaDS"
                    Dim t = odgovor.Tables.Add("Vrste")
                    t.Columns.Add("VR_ID", GetType(Integer)) : t.Columns.Add("VR_NAZIV") : t.Columns.Add("VR_NAZIV2")
                    For Each v In vrste.Where(Function(x) s(x("VR_TIPID")) = s(ulaz("Tip")))
                        t.Rows.Add(v("VR_ID"), v("VR_NAZIV"), If(v.Table.Columns.Contains("VR_NAZIV2"), v("VR_NAZIV2"), DBNull.Value))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", odgovor}}
                Case "CRM_Vrste_Snimi", "CRM_Vrste_Brisi"
                    ' The codebook of the kinds (CRMTipoviVrste): VrstaID -1 saves a new kind under the next free VR_ID.
                    Dim kv = Kept(firma, "CRMVrste", True)
                    If kv.Tables.Count = 0 Then kv.Tables.Add("tblCRMVrste")
                    Dim t = kv.Tables(0)
                    For Each k In {"VR_ID", "VR_TIPID", "VR_NAZIV", "VR_NAZIV2"}.Where(Function(x) Not t.Columns.Contains(x))
                        t.Columns.Add(k, If(k.EndsWith("ID"), GetType(Integer), GetType(String)))
                    Next
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) s(r("VR_ID")) = s(ulaz("VrstaID")))
                    If op.Name = "CRM_Vrste_Brisi" Then
                        If red IsNot Nothing Then t.Rows.Remove(red)
                        Return New Dictionary(Of String, Object) From {{"", Nothing}}
                    End If
                    If red Is Nothing Then
                        red = t.Rows.Add()
                        red("VR_ID") = t.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r("VR_ID"))).Select(Function(r) CInt(r("VR_ID"))).DefaultIfEmpty(0).Max() + 1
                    End If
                    red("VR_TIPID") = ulaz("TipID") : red("VR_NAZIV") = ulaz("Naziv") : red("VR_NAZIV2") = ulaz("Naziv2")
                    Return New Dictionary(Of String, Object) From {{"", red("VR_ID")}}
                Case "CRM_SnimiTask"
                    Dim poslano = CType(ulaz("DS"), DataSet)
                    If Not ds.Tables.Contains("Taskovi") Then
                        Dim tk = poslano.Tables(0).Clone() : tk.TableName = "Taskovi"
                        tk.Columns.Add("TIP_ID", GetType(Integer)) : tk.Columns.Add("CRM_ODGOVOR")
                        Dim vz = poslano.Tables(0).Clone() : vz.TableName = "Veze"
                        ds.Tables.Add(tk) : ds.Tables.Add(vz)
                    End If
                    Dim taskovi = ds.Tables("Taskovi"), veze = ds.Tables("Veze")
                    Dim id = CInt(poslano.Tables(0).Rows(0)("CRM_ID"))
                    If CBool(ulaz("isNew")) Then id = taskovi.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("CRM_ID"))).DefaultIfEmpty(0).Max() + 1
                    Dim staro = taskovi.Select("CRM_ID = " & id).FirstOrDefault()
                    Dim red = taskovi.NewRow()
                    For Each c As DataColumn In poslano.Tables(0).Columns
                        red(c.ColumnName) = poslano.Tables(0).Rows(0)(c)
                    Next
                    red("CRM_ID") = id : red("TIP_ID") = ulaz("Tip") : red("CRM_ODGOVOR") = If(staro Is Nothing, DBNull.Value, staro("CRM_ODGOVOR"))
                    If staro IsNot Nothing Then taskovi.Rows.Remove(staro)
                    taskovi.Rows.Add(red)
                    For Each v In veze.Select("CRM_OTACID = " & id)
                        veze.Rows.Remove(v)
                    Next
                    For Each t In poslano.Tables.Cast(Of DataTable)().Skip(1)
                        For Each r As DataRow In t.Rows
                            Dim v = veze.Rows.Add(r.ItemArray)
                            v("CRM_ID") = id : v("CRM_OTACID") = id
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", id}, {"sMessage", ""}}
                Case "CRM_SnimiTask2"
                    Dim red = If(ds.Tables.Contains("Taskovi"), ds.Tables("Taskovi").Select("CRM_ID = " & CInt(ulaz("CRM_ID"))).FirstOrDefault(), Nothing)
                    If red Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "CRM_ID " & s(ulaz("CRM_ID"))}}
                    red("CRM_STATUS") = ulaz("CRM_STATUS") : red("CRM_ODGOVOR") = ulaz("CRM_ODGOVOR")
                    ds.Tables("Odgovori").Rows.Add(red("CRM_ID"), Date.Now, "", "", ulaz("CRM_ODGOVOR"))
                    Return New Dictionary(Of String, Object) From {{"", ""}}
            End Select
            Dim zadaci = If(ds.Tables.Contains("Taskovi"), ds.Tables("Taskovi").Rows.Cast(Of DataRow)().ToList(), New List(Of DataRow))
            If op.Name = "CRM_LoadFields" OrElse op.Name = "CRM_LoadFields2" Then
                Dim red = zadaci.FirstOrDefault(Function(r) s(r("CRM_ID")) = s(ulaz("ID")))
                Dim t0 = If(red Is Nothing, New DataTable("Task"), red.Table.Clone())
                If red IsNot Nothing Then t0.ImportRow(red)
                odgovor.Tables.Add(t0)
                If op.Name = "CRM_LoadFields" Then
                    Dim t1 = ds.Tables("Veze").Clone()
                    For Each v In ds.Tables("Veze").Select("CRM_OTACID = " & CInt(ulaz("ID")))
                        t1.ImportRow(v)
                    Next
                    odgovor.Tables.Add(t1)
                Else
                    Dim t1 = ds.Tables("Odgovori").Clone()
                    For Each o In ds.Tables("Odgovori").Select("CRM_ID = " & CInt(ulaz("ID")), "CRM_DATUM_VRIJEME")
                        t1.ImportRow(o)
                    Next
                    odgovor.Tables.Add(t1)
                End If
                ' CRMSingle shows Odgovor as the task's answer; CRMSingle2 warns of it (its answer is the task row's CRM_ODGOVOR).
                Return New Dictionary(Of String, Object) From {{"", odgovor}, {"Odgovor", If(red Is Nothing OrElse op.Name = "CRM_LoadFields2", "", s(red("CRM_ODGOVOR")))}}
            End If
            ' The tasks' grid (of a partner; all when none is sent) and one task's row.
            Dim g = odgovor.Tables.Add("Taskovi")
            For Each k In {"CRM_ID", "DOCFLAG", "TIP_ID", "TIPNAZIV", "VR_NAZIV", "CRM_PARTNER", "CRM_SIFRA", "CRM_SERBR", "CRM_DATUM", "CRM_NAPOMENA", "CRM_USERID", "USERNAME", "CRM_STATUS", "STATUSNAZIV", "CRM_OTACID", "CRM_DDC", "P_NAZIV", "KORISNIK2"}
                g.Columns.Add(k, If({"CRM_ID", "DOCFLAG", "TIP_ID", "CRM_OTACID", "CRM_STATUS"}.Contains(k), GetType(Integer), If(k = "CRM_DATUM", GetType(Date), If(k = "CRM_USERID", GetType(Guid), GetType(String)))))
            Next
            Dim partner = s(If(op.Name = "CRM_TaskGetRow", Nothing, ulaz("Partner_PraznoSveMoje")))
            For Each r In zadaci.Where(Function(x) If(op.Name = "CRM_TaskGetRow", s(x("CRM_ID")) = s(ulaz("ID")), partner = "" OrElse s(x("CRM_PARTNER")) = partner))
                Dim status = s(r("CRM_STATUS"))
                g.Rows.Add(r("CRM_ID"), 0, r("TIP_ID"), CStr(2992 + CInt(r("TIP_ID"))), vrste.Where(Function(v) s(v("VR_ID")) = s(r("CRM_VR_ID"))).Select(Function(v) s(v("VR_NAZIV"))).FirstOrDefault(),
                           r("CRM_PARTNER"), r("CRM_SIFRA"), r("CRM_SERBR"), r("CRM_DATUM"), r("CRM_NAPOMENA"), r("CRM_USERID"), "", r("CRM_STATUS"),
                           If(status = "1", "538", If(status = "2", "1765", "3000")), r("CRM_OTACID"), r("CRM_DDC"), NazivPartnera(firma, r("CRM_PARTNER")), "")
            Next
            Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
        End SyncLock
    End Function

End Class
