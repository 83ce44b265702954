' Stand-in cloud server: more sub-dialogs opened only from other screens, worked out from the kept rows.
' The FEFO book's global change of expiry dates (KnjigaRokovaProjena, CloudAlati PromjeniRok): the kept goods documents'
' lines (Roba.vb) of the article, warehouse, document dates and numbers sent, whose expiry (RMS_ROK) is the one sent
' (IzRoka; any when it is empty), get the new expiry (uRok); iCount gives how many. Its daily control
' (DnevnaKontrolaRokova, ROK_DnevnaKontrola): the lines of the kept documents of the day sent, with their expiry.
' The construction offer's dynamic plan (BuildDinPlanForm, CloudBuild DinPlan_PopulateSC): the offer's kept dated lines.
' The touch till's "to the room" (POSSobeForm, CloudHotel POS_PopulateGid): the stays of the hotel property of the till's warehouse.
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme8(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        Dim dan = Function(v As Object) As Date?
                      Dim d As Date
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
                    Dim artikli = Kept(firma, "Artikli", False)
                    Dim naziv = Function(sifra As Object) If(artikli Is Nothing OrElse artikli.Tables.Count = 0, "", artikli.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) s(x("ART_SIFRA")) = s(sifra)).Select(Function(x) s(x("ART_NAZIV"))).FirstOrDefault())
                    For Each z As DataRow In RobnaTabela(robno, "tblRMZag").Rows
                        If IsDBNull(z("RMZ_DATDOK")) OrElse CDate(z("RMZ_DATDOK")).Date <> CDate(ulaz("Datum")).Date Then Continue For
                        For Each r In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                            t.Rows.Add(z("RMZ_ID"), s(z("RMZ_SKLADISTE")), s(z("RMZ_VD")), z("RMZ_DOK"), z("RMZ_DATDOK"), NazivPartnera(firma, z("RMZ_PARTNER")), s(z("RMZ_VD")),
                                       r("RMS_ID"), r("RMS_ULAZ"), r("RMS_IZLAZ"), r("RMS_ROK"), "", r("RMS_SIFRA"), naziv(r("RMS_SIFRA")))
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
                ' warehouse or minibar warehouse is the till's, as the hotel journal's link lists them (Podforme4.vb).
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
        End Select
        Return Nothing
    End Function

End Class
