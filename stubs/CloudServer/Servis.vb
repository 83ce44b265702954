' Stand-in cloud server: the real-estate lease contracts of a property (Ugovori_PopulateGrid: those whose UG_OBJEKATID is
' its id, in the columns RealUgovoriForm saves, also while none is kept) and their Eurostat (price index) entries
' (RealEurostatForm). The contracts it lists are the kept lease contracts (family Ugovori); a save keeps one entry (date,
' amount, applied on save) for each contract of its list (NizID, else the focused one, ID) as a row of tblEurostat of
' the family "Eurostat"; a contract's entries are those of its id (while none is saved, both lists are answered as any
' other read). The construction norms' look-ups of a material or a
' machine (Norme_GetMat, Norme_GetMas) give its name as the material and machine lists keep it (families Materijal, Masine).
' The service's vehicles (SVVozila): a save (Vozila_Snimi) keeps the vehicle and its plates, engines, owners, drivers and
' history under its id (family "Vozila", each part a table with AUT_ID); the list gives each vehicle with its model, body
' and kind names and its latest plate, engine, owner and driver; a load gives its parts; the model, body and kind
' look-ups read what SVMarkeVozila, SVKaroserija and SVVrsteVozila keep. The work orders' headers (SVNaloziZag) are kept
' as sent (family Nalozi_Zag); their list (of a kind, VS) names customer, vehicle and servicer; a vehicle is found by id or
' plate with its latest owner, driver and last order; a new number counts the kind's orders of the year. An order's lines
' from a service norm (Nalozi_IzNormativa_*): a line per part of the norm (family Normativi) in the lines' family Nalozi_Sta.
' The individual consumption's meters and readings (IndividualnaPotrosnja_*: from the object's premises' meters, family PP).
Partial Public Class Store

    ''' <summary>The answer of an operation this file computes (see above), or Nothing for any other operation.</summary>
    Private Function Servis(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudBuild" AndAlso (op.Name = "Norme_GetMat" OrElse op.Name = "Norme_GetMas") Then
            Dim pre = If(op.Name = "Norme_GetMat", "MAT_", "MAS_")
            SyncLock _lock
                Dim lista = Kept(firma, If(pre = "MAT_", "Materijal", "Masine"), False)
                Dim red = If(lista Is Nothing OrElse lista.Tables.Count = 0, Nothing, lista.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r(pre & "ID")) = Convert.ToString(ulaz("Sifra"))))
                Return New Dictionary(Of String, Object) From {{"", If(red Is Nothing, "", Convert.ToString(red(pre & "NAZIV")))}, {"sMessage", ""}}
            End SyncLock
        End If
        If op.Contract = "ICloudServisiVozila" AndAlso (op.Name.StartsWith("Vozila_") OrElse op.Name.StartsWith("Nalozi_") OrElse op.Name.StartsWith("Normativi_")) Then Return Vozila(op, firma, ulaz)
        If op.Contract = "ICloudReal" AndAlso op.Name = "Statistika_PopulateGrid" Then
            ' The real-estate statistics (RealReportForm): a row for each kept lease contract with its property, number, tenant,
            ' status (its id) and kind of business by name, one for each of its premises (name, floor, mark and area of the premises,
            ' the finish's name, the billed area); the invoiced columns stay empty (no invoices are made from contracts here).
            SyncLock _lock
                Dim naziv = Function(porodica As String, kljuc As String, id As Object, polje As String) As String
                                Dim k = Kept(firma, porodica, False)
                                If k Is Nothing OrElse k.Tables.Count = 0 OrElse Not k.Tables(0).Columns.Contains(kljuc) Then Return ""
                                Dim r = k.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(kljuc)) = Convert.ToString(id))
                                Return If(r Is Nothing, "", Convert.ToString(r(polje)))
                            End Function
                Dim t As New DataTable("Statistika")
                For Each c In {"OBJEKAT", "UGOVOR", "ZAKUPAC", "STATUS", "VRSTADJELATNOSTI", "PROSTOR", "ETAZA", "OZNAKA", "VRSTAIZVEDBE", "USLUGA"}
                    t.Columns.Add(c)
                Next
                t.Columns.Add("MJESEC", GetType(Integer)) : t.Columns.Add("GODINA", GetType(Integer))
                For Each c In {"KOLICINA", "VPV", "MPV", "POPUSTV", "POVRSINA", "FAKTURNAPOVRSINA"}
                    t.Columns.Add(c, GetType(Decimal))
                Next
                Dim ugovori = Kept(firma, "Ugovori", False)
                Dim prostori = Kept(firma, "Ugovori_Poslovni", False)
                Dim pp = Kept(firma, "PP", False)
                If ugovori IsNot Nothing AndAlso ugovori.Tables.Count > 0 Then
                    For Each u As DataRow In ugovori.Tables(0).Rows
                        ' A row for each of the contract's premises (Ugovori_Snimi_Poslovni: the premises, its finish and billed area), else one.
                        Dim svoji = If(prostori Is Nothing OrElse prostori.Tables.Count = 0 OrElse Not prostori.Tables(0).Columns.Contains("UPP_UG_ID"), New List(Of DataRow),
                                       prostori.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("UPP_UG_ID")) = Convert.ToString(u("UG_ID"))).ToList())
                        For Each p In If(svoji.Count = 0, New List(Of DataRow) From {Nothing}, svoji)
                            Dim r = t.NewRow()
                            r("OBJEKAT") = naziv("RealObjekti", "OB_ID", u("UG_OBJEKATID"), "OB_NAZIV")
                            r("UGOVOR") = u("UG_BROJUGOVORA")
                            r("ZAKUPAC") = naziv("Partneri", "P_SIFRA", u("UG_ZAKUPACID"), "P_NAZIV")
                            r("STATUS") = u("UG_STATUSUGOVORAID")
                            r("VRSTADJELATNOSTI") = naziv("VrstaDjelatnosti", "VD_ID", u("UG_VRSTADJELATNOSTIID"), "VD_NAZIV")
                            If p IsNot Nothing Then
                                Dim prostor = If(pp Is Nothing OrElse pp.Tables.Count = 0 OrElse Not pp.Tables(0).Columns.Contains("PP_ID"), Nothing, pp.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("PP_ID")) = Convert.ToString(p("UPP_PP_ID"))))
                                If prostor IsNot Nothing Then r("PROSTOR") = prostor("PP_NAZIV") : r("ETAZA") = prostor("PP_ETAZA") : r("OZNAKA") = prostor("PP_OZNAKA") : r("POVRSINA") = prostor("PP_POVRSINA")
                                r("VRSTAIZVEDBE") = naziv("VrstaIzvedbe", "VI_ID", p("UPP_VRSTAIZVEDBEID"), "VI_NAZIV")
                                r("FAKTURNAPOVRSINA") = p("UPP_FAKTURNAPOVRSINA")
                            End If
                            t.Rows.Add(r)
                        Next
                    Next
                End If
                Dim pogled As New DataSet("DS")
                pogled.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(pogled)}, {"sMessage", ""}}
            End SyncLock
        End If
        If op.Contract = "ICloudReal" AndAlso (op.Name = "Ugovori_Load" OrElse op.Name = "Ugovori_PopulateGrid_Prostori") Then
            ' A lease contract's edit (Ugovori_Load): the contract, its premises (those Ugovori_Snimi_Poslovni keeps, family
            ' Ugovori_Poslovni, with the premises' number, name and area and the finish's name), its other services (none kept
            ' here), two empty reading lists and the meters of its premises; the premises alone for their list.
            SyncLock _lock
                Dim prva = Function(porodica As String) As DataTable
                               Dim k = Kept(firma, porodica, False)
                               Return If(k Is Nothing OrElse k.Tables.Count = 0, New DataTable(porodica), k.Tables(0))
                           End Function
                Dim id = Convert.ToString(ulaz("UgovorID"))
                Dim pp = prva("PP"), izvedbe = prva("VrstaIzvedbe")
                Dim prostori As New DataTable("Prostori")
                For Each c In {"UPP_ID", "UPP_UG_ID", "UPP_PP_ID", "UPP_VRSTAIZVEDBEID"}
                    prostori.Columns.Add(c, GetType(Integer))
                Next
                For Each c In {"UPP_FAKTURNAPOVRSINA", "UPP_CIJENA", "UPP_CIJENAREZ", "UPP_PRIHODPOSTO", "PP_POVRSINA"}
                    prostori.Columns.Add(c, GetType(Decimal))
                Next
                prostori.Columns.Add("PP_BROJ") : prostori.Columns.Add("PP_NAZIV") : prostori.Columns.Add("VI_NAZIV")
                Dim svoji = prva("Ugovori_Poslovni")
                For Each u In svoji.Rows.Cast(Of DataRow)().Where(Function(x) svoji.Columns.Contains("UPP_UG_ID") AndAlso Convert.ToString(x("UPP_UG_ID")) = id)
                    Dim r = prostori.NewRow()
                    For Each c As DataColumn In svoji.Columns
                        If prostori.Columns.Contains(c.ColumnName) Then r(c.ColumnName) = u(c)
                    Next
                    Dim prostor = If(pp.Columns.Contains("PP_ID"), pp.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("PP_ID")) = Convert.ToString(u("UPP_PP_ID"))), Nothing)
                    If prostor IsNot Nothing Then r("PP_BROJ") = prostor("PP_BROJ") : r("PP_NAZIV") = prostor("PP_NAZIV") : r("PP_POVRSINA") = prostor("PP_POVRSINA")
                    If izvedbe.Columns.Contains("VI_ID") Then r("VI_NAZIV") = izvedbe.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("VI_ID")) = Convert.ToString(u("UPP_VRSTAIZVEDBEID"))).Select(Function(x) Convert.ToString(x("VI_NAZIV"))).FirstOrDefault()
                    prostori.Rows.Add(r)
                Next
                Dim pogled As New DataSet("Ugovor")
                If op.Name = "Ugovori_Load" Then
                    Dim ugovori = prva("Ugovori")
                    Dim ugovor = ugovori.Clone()
                    For Each u In ugovori.Rows.Cast(Of DataRow)().Where(Function(x) ugovori.Columns.Contains("UG_ID") AndAlso Convert.ToString(x("UG_ID")) = id)
                        ugovor.ImportRow(u)
                    Next
                    pogled.Tables.Add(ugovor)
                End If
                pogled.Tables.Add(prostori)
                If op.Name = "Ugovori_Load" Then
                    For Each lista In {({"Ostale", "OU_ID", "ART_SIFRA", "ART_NAZIV", "OU_IZNOS"}), ({"Prihodi", "IP_ID", "PP_BROJ", "IP_GODINA", "IP_MJESEC", "IP_STANJE"}), ({"Godisnji", "IP_ID", "PP_BROJ", "IP_UREDJAJ", "IP_GODINA", "IP_STANJE", "VrstaUsluge"})}
                        Dim t = pogled.Tables.Add(lista(0))
                        For Each c In lista.Skip(1)
                            t.Columns.Add(c)
                        Next
                    Next
                    Dim brojila = pogled.Tables.Add("Brojila")
                    brojila.Columns.Add("PP_BROJ") : brojila.Columns.Add("PP_BROJILOSTRUJA")
                    For Each r As DataRow In prostori.Rows
                        Dim prostor = If(pp.Columns.Contains("PP_ID"), pp.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("PP_ID")) = Convert.ToString(r("UPP_PP_ID"))), Nothing)
                        If prostor IsNot Nothing AndAlso pp.Columns.Contains("PP_BROJILOSTRUJA") Then brojila.Rows.Add(prostor("PP_BROJ"), prostor("PP_BROJILOSTRUJA"))
                    Next
                End If
                Return Procitano(op, ulaz, pogled)
            End SyncLock
        End If
        If op.Contract = "ICloudReal" AndAlso {"IndividualnaPotrosnja_Novi", "IndividualnaPotrosnja_PopulateGrid", "IndividualnaPotrosnja_PopulateGridBrojila", "IndividualnaPotrosnja_Snimi", "IndividualnaPotrosnja_Brisi"}.Contains(op.Name) Then
            ' The individual consumption (IndividualnaPotrosnjaForm): the meters of a kind (0 power ... 5 cooling: the premises'
            ' PP_BROJILOSTRUJA ... PP_BROJILOHLADJENJE) of the object's premises (family PP); a new period keeps a reading (family
            ' IndividualnaPotrosnja) for each such meter with its premises and the number and tenant of the lease contract that
            ' holds the premises (Ugovori_Poslovni, Ugovori); the list gives the object's readings of the kind (of one meter when
            ' named); a save sets a reading's states, a delete removes it. The kinds without a meter (6-8) make no reading here.
            SyncLock _lock
                Dim prva = Function(porodica As String) As DataTable
                               Dim k = Kept(firma, porodica, False)
                               Return If(k Is Nothing OrElse k.Tables.Count = 0, New DataTable(porodica), k.Tables(0))
                           End Function
                Dim s = Function(v As Object) Convert.ToString(v)
                Dim polje = Function(tb As DataTable, r As DataRow, c As String) If(r Is Nothing OrElse Not tb.Columns.Contains(c), Nothing, r(c))
                Dim ds = Kept(firma, "IndividualnaPotrosnja", True)
                If ds.Tables.Count = 0 Then ds.Tables.Add("tblIndividualnaPotrosnja")
                Dim t = ds.Tables(0)
                For Each c In {"IP_ID", "IP_MJESEC", "IP_GODINA", "IP_UREDJAJ", "IP_STANJE", "IP_STANJE2", "IP_STANJE3", "IP_STANJE4", "IP_STANJE5", "PP_BROJ", "UG_BROJUGOVORA", "IP_PARTNER", "BROJILO", "IP_OBJEKATID", "IP_TIP"}.Where(Function(x) Not t.Columns.Contains(x))
                    t.Columns.Add(c)
                Next
                Dim tip = CInt(If(ulaz.ContainsKey("TipPotrosnje"), ulaz("TipPotrosnje"), If(ulaz.ContainsKey("TipTrosenja"), ulaz("TipTrosenja"), If(ulaz.ContainsKey("TipTroska"), ulaz("TipTroska"), -1))))
                Dim kolona = If(tip >= 0 AndAlso tip <= 5, {"PP_BROJILOSTRUJA", "PP_BROJILOVODA", "PP_BROJILOPLIN", "PP_BROJILOVODATOPLA", "PP_BROJILOGRIJANJE", "PP_BROJILOHLADJENJE"}(Math.Max(tip, 0)), "")
                Dim pp = prva("PP")
                Dim brojila = pp.Rows.Cast(Of DataRow)().Where(Function(x) kolona <> "" AndAlso pp.Columns.Contains(kolona) AndAlso s(x("PP_OBJEKATID")) = s(ulaz("ObjekatID")) AndAlso s(x(kolona)) <> "").ToList()
                Dim pogled As New DataSet("DS")
                Select Case op.Name
                    Case "IndividualnaPotrosnja_Novi"
                        Dim veze = prva("Ugovori_Poslovni"), ugovori = prva("Ugovori")
                        For Each p In brojila
                            Dim veza = veze.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(polje(veze, x, "UPP_PP_ID")) = s(p("PP_ID")))
                            Dim ugovor = ugovori.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) veza IsNot Nothing AndAlso s(polje(ugovori, x, "UG_ID")) = s(veza("UPP_UG_ID")))
                            Dim r = t.NewRow()
                            r("IP_ID") = NajveciId(ds) + 1 : r("IP_OBJEKATID") = ulaz("ObjekatID") : r("IP_TIP") = tip : r("IP_MJESEC") = ulaz("Mjesec") : r("IP_GODINA") = ulaz("Godina")
                            r("PP_BROJ") = p("PP_BROJ") : r("BROJILO") = p(kolona) : r("UG_BROJUGOVORA") = If(polje(ugovori, ugovor, "UG_BROJUGOVORA"), DBNull.Value) : r("IP_PARTNER") = If(polje(ugovori, ugovor, "UG_ZAKUPACID"), DBNull.Value)
                            For Each c In {"IP_STANJE", "IP_STANJE2", "IP_STANJE3", "IP_STANJE4", "IP_STANJE5"}
                                r(c) = 0
                            Next
                            t.Rows.Add(r)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    Case "IndividualnaPotrosnja_Snimi"
                        For Each u As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                            Dim r = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) s(x("IP_ID")) = s(u("IP_ID")))
                            If r Is Nothing Then Continue For
                            For Each c In {"IP_STANJE", "IP_STANJE2", "IP_STANJE3", "IP_STANJE4", "IP_STANJE5"}
                                r(c) = u(c)
                            Next
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    Case "IndividualnaPotrosnja_Brisi"
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) s(x("IP_ID")) = s(ulaz("ID"))).ToList()
                            t.Rows.Remove(r)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    Case "IndividualnaPotrosnja_PopulateGridBrojila"
                        Dim b = pogled.Tables.Add("Brojila")
                        b.Columns.Add("BROJILO")
                        For Each x In brojila.Select(Function(p) s(p(kolona))).Distinct()
                            b.Rows.Add(x)
                        Next
                    Case Else
                        Dim k = t.Clone()
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) s(x("IP_OBJEKATID")) = s(ulaz("ObjekatID")) AndAlso s(x("IP_TIP")) = tip.ToString() AndAlso (s(ulaz("Brojilo")) = "" OrElse s(x("BROJILO")) = s(ulaz("Brojilo"))))
                            k.ImportRow(r)
                        Next
                        pogled.Tables.Add(k)
                End Select
                Return Procitano(op, ulaz, pogled)
            End SyncLock
        End If
        If op.Contract <> "ICloudReal" OrElse Not {"Ugovori_PopulateGrid", "Eurostat_PopulateUgovori", "Eurostat_PopulateEurostat", "EuroStat_Snimi"}.Contains(op.Name) Then Return Nothing
        SyncLock _lock
            Dim ds = Kept(firma, "Eurostat", True)
            Dim ugovori = Kept(firma, "Ugovori", False)
            If op.Name = "Eurostat_PopulateUgovori" AndAlso (ugovori Is Nothing OrElse ugovori.Tables.Count = 0 OrElse ugovori.Tables(0).Rows.Count = 0) Then Return Nothing
            If op.Name = "Eurostat_PopulateEurostat" AndAlso Not ds.Tables.Contains("tblEurostat") Then Return Nothing
            If op.Name = "EuroStat_Snimi" AndAlso Not ds.Tables.Contains("tblEurostat") Then
                Dim nova = ds.Tables.Add("tblEurostat")
                nova.Columns.Add("EU_ID", GetType(Integer)) : nova.Columns.Add("EU_UGOVORID", GetType(Integer)) : nova.Columns.Add("EU_DATUM", GetType(Date))
                nova.Columns.Add("EU_IZNOS", GetType(Decimal)) : nova.Columns.Add("EU_PRIMJENI", GetType(Boolean))
            End If
            Dim t = ds.Tables("tblEurostat")
            Dim pogled As New DataSet("Eurostat")
            Select Case op.Name
                Case "Ugovori_PopulateGrid"
                    Dim k As DataTable
                    If ugovori IsNot Nothing AndAlso ugovori.Tables.Count > 0 Then
                        k = ugovori.Tables(0).Clone()
                        For Each r As DataRow In ugovori.Tables(0).Rows
                            If k.Columns.Contains("UG_OBJEKATID") AndAlso Convert.ToString(r("UG_OBJEKATID")) = Convert.ToString(ulaz("ObjekatID")) Then k.ImportRow(r)
                        Next
                    Else
                        k = New DataTable("Ugovori")
                        For Each c In {"UG_ID", "UG_VRSTADJELATNOSTIID", "UG_TIP"}
                            k.Columns.Add(c, GetType(Integer))
                        Next
                        For Each c In {"UG_STATUSUGOVORAID", "UG_VRSTAFAKTURISANJAID"}
                            k.Columns.Add(c, GetType(Short))
                        Next
                        For Each c In {"UG_DATUMUGOVORA", "UG_DATUMPREDAJE", "UG_DATUMPOCETKA", "UG_ZAVRSETKA", "UG_PREKIDA", "UG_DATUMGARANCIJE", "UG_DATUM_VRIJEME"}
                            k.Columns.Add(c, GetType(Date))
                        Next
                        For Each c In {"UG_TOTALVRIJEDNOST", "UG_ANEXUGOVORA"}
                            k.Columns.Add(c, GetType(Decimal))
                        Next
                        For Each c In {"UG_OBJEKATID", "UG_BROJUGOVORA", "UG_ZAKUPACID", "UG_NAPOMENA", "UG_NASLOV", "P_NAZIV", "UG_PUNOMOCENIK1", "UG_PUNOMOCENIK2", "UG_DOKAZ1", "UG_DOKAZ2", "UG_OZNAKA", "PoslovniOpis", "OstaleUsluge", "StatusOpis", "VD_NAZIV"}
                            k.Columns.Add(c)
                        Next
                    End If
                    pogled.Tables.Add(k)
                Case "EuroStat_Snimi"
                    Dim izabrani = Convert.ToString(ulaz("NizID")).Split(","c).Where(Function(s) s <> "").ToList()
                    If izabrani.Count = 0 Then izabrani.Add(CStr(ulaz("ID")))
                    For Each u In izabrani
                        t.Rows.Add(NajveciId(ds) + 1, CInt(u), ulaz("Datum"), ulaz("Iznos"), ulaz("PrimjeniNaSave"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", izabrani.Count}, {"sMessage", ""}}
                Case "Eurostat_PopulateUgovori"
                    pogled.Tables.Add(ugovori.Tables(0).Copy())
                Case Else
                    Dim k = t.Clone()
                    For Each r In t.Select("EU_UGOVORID = " & CInt(ulaz("UgovoriID")))
                        k.ImportRow(r)
                    Next
                    pogled.Tables.Add(k)
            End Select
            Return Procitano(op, ulaz, pogled)
        End SyncLock
    End Function

    Private Shared ReadOnly DijeloviVozila As String() = {"Vozila", "Tablice", "Motor", "Vlasnici", "Vozaci", "Historija"}

    ''' <summary>The answer of a vehicle operation (Vozila_*), or Nothing for one not written here.</summary>
    Private Function Vozila(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim tablica = Function(porodica As String) As DataTable
                          Dim k = Kept(firma, porodica, False)
                          Return If(k Is Nothing OrElse k.Tables.Count = 0, New DataTable(porodica), k.Tables(0))
                      End Function
        Dim naziv = Function(t As DataTable, kljuc As String, id As Object, polje As String) As String
                        If Not t.Columns.Contains(kljuc) Then Return ""
                        Dim r = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(kljuc)) = Convert.ToString(id))
                        Return If(r Is Nothing, "", Convert.ToString(r(polje)))
                    End Function
        ' A make's model as the vehicle screen names it: make, type and model.
        Dim modeli = Function() As DataTable
                         Dim tipovi = tablica("TipVozila"), marke = tablica("MarkeVozila")
                         Dim t As New DataTable("Marka")
                         t.Columns.Add("MO_ID", GetType(Integer)) : t.Columns.Add("PraviNaziv")
                         For Each m As DataRow In tablica("ModelVozila").Rows
                             Dim tip = If(tipovi.Columns.Contains("TV_ID"), tipovi.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("TV_ID")) = Convert.ToString(m("MO_TIPID"))), Nothing)
                             Dim marka = If(tip Is Nothing, "", naziv(marke, "MV_ID", tip("TV_MARKAID"), "MV_NAZIV"))
                             t.Rows.Add(m("MO_ID"), String.Join(" ", {marka, If(tip Is Nothing, "", Convert.ToString(tip("TV_NAZIV"))), Convert.ToString(m("MO_NAZIV"))}.Where(Function(x) x <> "")))
                         Next
                         Return t
                     End Function
        SyncLock _lock
            Dim ds = Kept(firma, "Vozila", True)
            Dim pogled As New DataSet("DS")
            ' The vehicles as their list shows them: with their model, body and kind names and their latest plate, engine, owner, driver.
            Dim lista = Function() As DataTable
                            Dim t = If(ds.Tables.Contains("Vozila"), ds.Tables("Vozila").Copy(), New DataTable("Vozila"))
                            If Not t.Columns.Contains("AUT_ID") Then t.Columns.Add("AUT_ID", GetType(Integer))
                            ' The vehicle's columns the screen writes into its list, also while none is kept.
                            For Each k In {"AUT_MODELID", "AUT_OBLIKID", "AUT_VRSTAID", "AUT_GODINAPROIZVODNJE", "AUT_KUBIKAZA", "AUT_SNAGA"}
                                If Not t.Columns.Contains(k) Then t.Columns.Add(k, GetType(Integer))
                            Next
                            For Each k In {"AUT_SASIJA", "AUT_KOMENTAR", "AUT_MJESTAZASJEDENJE", "AUT_BOJA", "AUT_SERVISNAKNJIZICA"}
                                If Not t.Columns.Contains(k) Then t.Columns.Add(k)
                            Next
                            For Each k In {"MODEL", "OBLIK", "VRSTA", "TREN_TABLICA", "TREN_MOTOR", "TREN_VLASNIK", "VOZAC"}
                                t.Columns.Add(k)
                            Next
                            ' The latest of a part: the vehicle's row of the latest date (without a date, the last entered).
                            Dim zadnji = Function(dio As String, id As Object, polje As String, datum As String) As String
                                             If Not ds.Tables.Contains(dio) Then Return ""
                                             Dim redovi = ds.Tables(dio).Select("AUT_ID = " & CInt(id))
                                             If redovi.Length = 0 Then Return ""
                                             Dim r = If(datum Is Nothing, redovi.Last(), redovi.OrderBy(Function(x) If(IsDBNull(x(datum)), Date.MinValue, CDate(x(datum)))).Last())
                                             Return Convert.ToString(r(polje))
                                         End Function
                            Dim marke = modeli()
                            For Each r As DataRow In t.Rows
                                r("MODEL") = naziv(marke, "MO_ID", r("AUT_MODELID"), "PraviNaziv")
                                r("OBLIK") = naziv(tablica("Karoserija"), "OB_ID", r("AUT_OBLIKID"), "OB_NAZIV")
                                r("VRSTA") = naziv(tablica("VrsteVozila"), "VV_ID", r("AUT_VRSTAID"), "VV_NAZIV")
                                r("TREN_TABLICA") = zadnji("Tablice", r("AUT_ID"), "TA_BROJTABLICE", "TA_DATUM")
                                r("TREN_MOTOR") = zadnji("Motor", r("AUT_ID"), "MOT_BROJMOTORA", "MOT_DATUMUGRADNJE")
                                r("TREN_VLASNIK") = zadnji("Vlasnici", r("AUT_ID"), "VL_PARTNERID", "VL_DATUM")
                                r("VOZAC") = zadnji("Vozaci", r("AUT_ID"), "VO_IME", Nothing)
                            Next
                            Return t
                        End Function
            Select Case op.Name
                Case "Vozila_Snimi"
                    Dim poslano = CType(ulaz("DS"), DataSet)
                    Dim id = CInt(ulaz("ID_MinusJedanNovi"))
                    If id <= 0 Then id = If(ds.Tables.Contains("Vozila"), ds.Tables("Vozila").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("AUT_ID"))).DefaultIfEmpty(0).Max(), 0) + 1
                    For i = 0 To Math.Min(poslano.Tables.Count, DijeloviVozila.Length) - 1
                        Dim dio = poslano.Tables(i)
                        If Not ds.Tables.Contains(DijeloviVozila(i)) Then
                            Dim nova = dio.Clone()
                            nova.TableName = DijeloviVozila(i)
                            If Not nova.Columns.Contains("AUT_ID") Then nova.Columns.Add("AUT_ID", GetType(Integer))
                            ds.Tables.Add(nova)
                        End If
                        Dim t = ds.Tables(DijeloviVozila(i))
                        For Each r In t.Select("AUT_ID = " & id)
                            t.Rows.Remove(r)
                        Next
                        For Each r As DataRow In dio.Rows
                            Dim n = t.NewRow()
                            For Each c As DataColumn In dio.Columns
                                If t.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = r(c)
                            Next
                            n("AUT_ID") = id
                            t.Rows.Add(n)
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", id}, {"sMessage", ""}}
                Case "Vozila_Load"
                    ' The vehicle and its parts, the history twice (the screen shows it on two pages).
                    For Each ime In DijeloviVozila.Concat({"Historija"})
                        Dim t = If(ds.Tables.Contains(ime), ds.Tables(ime), New DataTable(ime))
                        Dim k = t.Clone()
                        If t.Columns.Contains("AUT_ID") Then
                            For Each r In t.Select("AUT_ID = " & CInt(ulaz("ID")))
                                k.ImportRow(r)
                            Next
                        End If
                        k.TableName = ime & pogled.Tables.Count
                        pogled.Tables.Add(k)
                    Next
                Case "Vozila_PopulateMarka"
                    pogled.Tables.Add(modeli())
                Case "Vozila_PopulateOblik", "Vozila_PopulateVrsta"
                    pogled.Tables.Add(tablica(If(op.Name = "Vozila_PopulateOblik", "Karoserija", "VrsteVozila")).Copy())
                Case "Vozila_PopulateGrid"
                    Dim t = lista()
                    pogled.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(pogled)}}
                Case "Nalozi_GetVozilo", "Nalozi_GetVoziloByTablica"
                    ' A vehicle by id or by one of its plates: its description (model and latest plate), latest owner (the
                    ' customer) and driver, service book, the date of its latest order and what that order left undone.
                    Dim vozilo As DataRow = Nothing
                    If op.Name = "Nalozi_GetVozilo" Then
                        vozilo = lista().Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("AUT_ID")) = CInt(ulaz("AutoID")))
                    ElseIf ds.Tables.Contains("Tablice") Then
                        Dim tablica1 = ds.Tables("Tablice").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) String.Equals(Convert.ToString(r("TA_BROJTABLICE")), Convert.ToString(ulaz("Tablica")), StringComparison.OrdinalIgnoreCase))
                        If tablica1 IsNot Nothing Then vozilo = lista().Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("AUT_ID")) = CInt(tablica1("AUT_ID")))
                    End If
                    Dim izlaz As New Dictionary(Of String, Object) From {{"rfVoziloOpis", ""}, {"rfKupacSifra", ""}, {"rfKupacNaziv", ""}, {"rfVozac", ""}, {"rfServisna", ""}, {"rfZadnjiServis", Date.MinValue}, {"rfNeuradjeno", ""}}
                    If vozilo IsNot Nothing Then
                        izlaz("rfVoziloOpis") = String.Join(" ", {Convert.ToString(vozilo("MODEL")), Convert.ToString(vozilo("TREN_TABLICA"))}.Where(Function(x) x <> ""))
                        izlaz("rfKupacSifra") = Convert.ToString(vozilo("TREN_VLASNIK"))
                        izlaz("rfKupacNaziv") = naziv(tablica("Partneri"), "P_SIFRA", vozilo("TREN_VLASNIK"), "P_NAZIV")
                        izlaz("rfVozac") = Convert.ToString(vozilo("VOZAC"))
                        izlaz("rfServisna") = Convert.ToString(vozilo("AUT_SERVISNAKNJIZICA"))
                        Dim nalozi = Kept(firma, "Nalozi_Zag", False)
                        Dim zadnji = If(nalozi Is Nothing OrElse nalozi.Tables.Count = 0, Nothing, nalozi.Tables(0).Select("SEZ_AUTOID = " & CInt(vozilo("AUT_ID")), "SEZ_DATUM DESC").FirstOrDefault())
                        If zadnji IsNot Nothing Then izlaz("rfZadnjiServis") = zadnji("SEZ_DATUM") : izlaz("rfNeuradjeno") = Convert.ToString(zadnji("SEZ_NEZAVRSENO"))
                    End If
                    izlaz("") = If(op.Name = "Nalozi_GetVozilo", CObj(""), CObj(If(vozilo Is Nothing, 0, CInt(vozilo("AUT_ID")))))
                    Return izlaz
                Case "Nalozi_SaveZag", "Nalozi_LoadZag", "Nalozi_PopulateGrid_Zag", "Nalozi_DajMiNoviBroj"
                    ' The work orders' headers (SVNaloziZag): kept as sent (family Nalozi_Zag, which their list reads), a new one under a new id.
                    Dim nalozi = Kept(firma, "Nalozi_Zag", True)
                    If op.Name = "Nalozi_SaveZag" Then
                        Dim poslan = CType(ulaz("DS"), DataSet).Tables(0)
                        If nalozi.Tables.Count = 0 Then nalozi.Tables.Add(poslan.Clone())
                        Dim z = nalozi.Tables(0)
                        Dim id = CInt(ulaz("ZagID"))
                        If id <= 0 Then id = z.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SEZ_ID"))).DefaultIfEmpty(0).Max() + 1
                        For Each r In z.Select("SEZ_ID = " & id)
                            z.Rows.Remove(r)
                        Next
                        z.ImportRow(poslan.Rows(0))
                        z.Rows(z.Rows.Count - 1)("SEZ_ID") = id
                        Return New Dictionary(Of String, Object) From {{"", id}}
                    End If
                    Dim zaglavlja = If(nalozi.Tables.Count = 0, New DataTable("NaloziZag"), nalozi.Tables(0))
                    If op.Name = "Nalozi_DajMiNoviBroj" Then
                        Dim godina = CInt(ulaz("Godina"))
                        Dim broj = zaglavlja.Rows.Cast(Of DataRow)().Count(Function(r) (Not zaglavlja.Columns.Contains("SEZ_VS") OrElse CInt(r("SEZ_VS")) = CInt(ulaz("VS"))) AndAlso CDate(r("SEZ_DATUM")).Year = godina) + 1
                        Return New Dictionary(Of String, Object) From {{"", broj & "/" & godina}}
                    End If
                    Dim k = zaglavlja.Clone()
                    For Each r As DataRow In zaglavlja.Rows
                        If If(op.Name = "Nalozi_LoadZag", CInt(r("SEZ_ID")) = CInt(ulaz("ZagID")), Not k.Columns.Contains("SEZ_VS") OrElse CInt(r("SEZ_VS")) = CInt(ulaz("VS"))) Then k.ImportRow(r)
                    Next
                    ' The list names the customer, the vehicle and the (first) servicer.
                    If op.Name = "Nalozi_PopulateGrid_Zag" Then
                        For Each c In {"KUPAC", "AUTO", "SERVISER"}
                            If Not k.Columns.Contains(c) Then k.Columns.Add(c)
                        Next
                        Dim svaVozila = lista()
                        For Each r As DataRow In k.Rows
                            If Not IsDBNull(r("KUPAC")) OrElse Not k.Columns.Contains("SEZ_AUTOID") Then Continue For
                            r("KUPAC") = naziv(tablica("Partneri"), "P_SIFRA", r("SEZ_PARTNERID"), "P_NAZIV")
                            r("SERVISER") = naziv(tablica("Partneri"), "P_SIFRA", r("SEZ_SERVISERID"), "P_NAZIV")
                            Dim v = svaVozila.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("AUT_ID")) = Convert.ToString(r("SEZ_AUTOID")))
                            If v IsNot Nothing Then r("AUTO") = String.Join(" ", {Convert.ToString(v("MODEL")), Convert.ToString(v("TREN_TABLICA"))}.Where(Function(x) x <> ""))
                        Next
                    End If
                    pogled.Tables.Add(k)
                Case "Nalozi_SaveSta", "Nalozi_LoadSta", "Nalozi_PopulateGrid_Sta", "Nalozi_BrisiSta"
                    ' A work order's lines (SVNaloziSta): kept as sent (family Nalozi_Sta), a new one under a new id; the order's
                    ' list names each line's article and unit as the article list keeps them, and gives its kind of service (the id, which
                    ' the program turns into its name).
                    Dim stavke = Kept(firma, "Nalozi_Sta", True)
                    If op.Name = "Nalozi_SaveSta" AndAlso stavke.Tables.Count = 0 Then stavke.Tables.Add(CType(ulaz("DS"), DataSet).Tables(0).Clone())
                    Dim st = If(stavke.Tables.Count = 0, New DataTable("NaloziSta"), stavke.Tables(0))
                    Dim id = If(op.Name = "Nalozi_PopulateGrid_Sta", -1, CInt(ulaz("StaID")))
                    If op.Name <> "Nalozi_LoadSta" AndAlso op.Name <> "Nalozi_PopulateGrid_Sta" Then
                        For Each r In st.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("SES_ID")) = id).ToList()
                            st.Rows.Remove(r)
                        Next
                        If op.Name = "Nalozi_BrisiSta" Then Return New Dictionary(Of String, Object) From {{"", ""}}
                        If id <= 0 Then id = st.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SES_ID"))).DefaultIfEmpty(0).Max() + 1
                        st.ImportRow(CType(ulaz("DS"), DataSet).Tables(0).Rows(0))
                        st.Rows(st.Rows.Count - 1)("SES_ID") = id
                        Return New Dictionary(Of String, Object) From {{"", id}}
                    End If
                    Dim k = st.Clone()
                    For Each r As DataRow In st.Rows
                        If If(op.Name = "Nalozi_LoadSta", CInt(r("SES_ID")) = id, Not k.Columns.Contains("SEZ_ID") OrElse CInt(r("SEZ_ID")) = CInt(ulaz("ZagID"))) Then k.ImportRow(r)
                    Next
                    If op.Name = "Nalozi_PopulateGrid_Sta" AndAlso k.Columns.Contains("SES_VRSTASERVISAID") Then
                        For Each c In {"ART_NAZIV", "ART_JM", "VRSTASERVISA"}
                            If Not k.Columns.Contains(c) Then k.Columns.Add(c)
                        Next
                        For Each r As DataRow In k.Rows
                            r("ART_NAZIV") = naziv(tablica("Artikli"), "ART_SIFRA", r("SES_SIFRA"), "ART_NAZIV")
                            r("ART_JM") = naziv(tablica("Artikli"), "ART_SIFRA", r("SES_SIFRA"), "ART_JM")
                            r("VRSTASERVISA") = r("SES_VRSTASERVISAID")
                        Next
                    End If
                    pogled.Tables.Add(k)
                Case "Nalozi_IzNormativa_PopulateGRID", "Nalozi_IzNormativa_Kreiraj"
                    ' An order's lines from a service norm (SVNaloziIzNormi): the list gives each norm's name once (ID its place);
                    ' the making adds to the order a line per part of the norm named (article, quantity, the new line's kind of
                    ' service 1), the order's lines removed first when asked (SaBrisanjem).
                    Dim norme = Kept(firma, "Normativi", False)
                    Dim dijelovi = If(norme Is Nothing OrElse norme.Tables.Count = 0, New List(Of DataRow), norme.Tables(0).Rows.Cast(Of DataRow)().ToList())
                    If op.Name = "Nalozi_IzNormativa_PopulateGRID" Then
                        Dim t = pogled.Tables.Add("Norme")
                        t.Columns.Add("ID", GetType(Integer)) : t.Columns.Add("TEM_NAZIV")
                        For Each ime In dijelovi.Select(Function(r) Convert.ToString(r("TEM_NAZIV"))).Distinct()
                            t.Rows.Add(t.Rows.Count + 1, ime)
                        Next
                    Else
                        Dim stavke = Kept(firma, "Nalozi_Sta", True)
                        If stavke.Tables.Count = 0 Then
                            Dim nova = stavke.Tables.Add("DT")
                            nova.Columns.Add("SES_ID", GetType(Integer)) : nova.Columns.Add("SEZ_ID", GetType(Integer)) : nova.Columns.Add("SES_SIFRA") : nova.Columns.Add("SES_KOL", GetType(Decimal)) : nova.Columns.Add("SES_SERBR") : nova.Columns.Add("SES_SERBR2")
                            nova.Columns.Add("SES_VRSTASERVISAID", GetType(Integer)) : nova.Columns.Add("SES_IZDATNICA", GetType(Integer)) : nova.Columns.Add("SES_DATUMJAMSTVA", GetType(Date))
                        End If
                        Dim st = stavke.Tables(0)
                        If True.Equals(ulaz("SaBrisanjem")) Then
                            For Each r In st.Select("SEZ_ID = " & CInt(ulaz("ZagID")))
                                st.Rows.Remove(r)
                            Next
                        End If
                        For Each d In dijelovi.Where(Function(r) Convert.ToString(r("TEM_NAZIV")) = Convert.ToString(ulaz("TemNaziv")))
                            Dim n = st.NewRow()
                            n("SES_ID") = st.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SES_ID"))).DefaultIfEmpty(0).Max() + 1
                            n("SEZ_ID") = ulaz("ZagID") : n("SES_SIFRA") = d("TEM_SIFRA") : n("SES_KOL") = d("TEM_KOL") : n("SES_VRSTASERVISAID") = 1 : n("SES_IZDATNICA") = 0
                            st.Rows.Add(n)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    End If
                Case "Normativi_Snimi", "Normativi_Brisi", "Normativi_PopulateGrid", "Normativi_LoadStavke"
                    ' The service norms (SVNormativiForm): a norm is its name (TEM_NAZIV) and its lines (article, quantity); a save
                    ' replaces the name's lines (family Normativi), the list gives each name once, the lines those of a name.
                    Dim norme = Kept(firma, "Normativi", True)
                    If norme.Tables.Count = 0 Then
                        Dim nova = norme.Tables.Add("Normativi")
                        nova.Columns.Add("TEM_NAZIV") : nova.Columns.Add("TEM_SIFRA") : nova.Columns.Add("TEM_KOL", GetType(Decimal)) : nova.Columns.Add("ART_NAZIV")
                    End If
                    Dim t = norme.Tables(0)
                    If op.Name = "Normativi_Snimi" OrElse op.Name = "Normativi_Brisi" Then
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("TEM_NAZIV")) = Convert.ToString(ulaz("Naziv"))).ToList()
                            t.Rows.Remove(r)
                        Next
                        If op.Name = "Normativi_Snimi" Then
                            For Each r As DataRow In CType(ulaz("DSStavke"), DataSet).Tables(0).Rows
                                t.Rows.Add(ulaz("Naziv"), r("TEM_SIFRA"), r("TEM_KOL"), r("ART_NAZIV"))
                            Next
                        End If
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    End If
                    Dim k = t.Clone()
                    For Each r As DataRow In t.Rows
                        If If(op.Name = "Normativi_LoadStavke", Convert.ToString(r("TEM_NAZIV")) = Convert.ToString(ulaz("Naziv")), Not k.Rows.Cast(Of DataRow)().Any(Function(x) Convert.ToString(x("TEM_NAZIV")) = Convert.ToString(r("TEM_NAZIV")))) Then k.ImportRow(r)
                    Next
                    pogled.Tables.Add(k)
                Case Else
                    Return Nothing
            End Select
            Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)}}
        End SyncLock
    End Function

End Class
