' Stand-in cloud server: the real estate's turnover and yearly charges (CloudReal IndividualnaPotrosnja_*, kinds 7 and 8), a contract's alerts, Eurostat amounts and documents.
' A new period of turnover (IndividualnaPotrosnja_Novi, kind 7) or of yearly charges (kind 8) keeps, in the individual
' consumption's family (IndividualnaPotrosnja, as Servis.vb keeps the meters' readings), one row for each premises of the
' object that a lease contract holds (Ugovori_Poslovni), as the contract's lists of them (RealUgovoriForm GVPrihodi,
' GVGodisnji) show them by premises (PP_BROJ): the month and year sent, the contract's number and tenant; a yearly charge
' also the service sent (IP_UREDJAJ, "uredjaj usluga") and its kind (IP_STANJE2: 0 %, 1 amount; the list gives it as
' text, which the screen turns into "%" or the currency). The amounts stay 0 for the person to enter. The list, save and
' delete are Servis.vb's. A lease contract's alerts and Eurostat amounts in its edit (PopulateGrid_Alerti,
' Ugovori_PopulateGrid_Eurostat): those its edit kept (Ugovori_Snimi_Alerti, family Ugovori_Alerti, which the read's own
' family name missed; Ugovori_Snimi_EuroStat) under the contract's id (AL_UG_ID, UGE_UG_ID); its documents
' (PopulateGridDokumenti): those the document manager keeps in the contracts' folder under its id.
Partial Public Class Store

    ''' <summary>The answer of an operation this file computes (see above), or Nothing for any other operation.</summary>
    Private Function Real2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudReal" Then Return Nothing
        Dim s = Function(v As Object) Convert.ToString(v)
        Dim prva = Function(porodica As String) As DataTable
                       Dim k = Kept(firma, porodica, False)
                       Return If(k Is Nothing OrElse k.Tables.Count = 0, New DataTable(porodica), k.Tables(0))
                   End Function
        Dim polje = Function(t As DataTable, r As DataRow, c As String) As String
                        Return If(r Is Nothing OrElse Not t.Columns.Contains(c), "", s(r(c)))
                    End Function
        If op.Name = "IndividualnaPotrosnja_Novi" AndAlso {7, 8}.Contains(CInt(ulaz("TipTroska"))) Then
            SyncLock _lock
                Dim ds = Kept(firma, "IndividualnaPotrosnja", True)
                If ds.Tables.Count = 0 Then ds.Tables.Add("tblIndividualnaPotrosnja")
                Dim t = ds.Tables(0)
                For Each c In {"IP_ID", "IP_MJESEC", "IP_GODINA", "IP_UREDJAJ", "IP_STANJE", "IP_STANJE2", "IP_STANJE3", "IP_STANJE4", "IP_STANJE5", "PP_BROJ", "UG_BROJUGOVORA", "IP_PARTNER", "BROJILO", "IP_OBJEKATID", "IP_TIP"}.Where(Function(x) Not t.Columns.Contains(x))
                    t.Columns.Add(c)
                Next
                Dim pp = prva("PP"), veze = prva("Ugovori_Poslovni"), ugovori = prva("Ugovori")
                For Each p In pp.Rows.Cast(Of DataRow)().Where(Function(x) polje(pp, x, "PP_OBJEKATID") = s(ulaz("ObjekatID")))
                    Dim veza = veze.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) polje(veze, x, "UPP_PP_ID") = s(p("PP_ID")))
                    Dim ugovor = If(veza Is Nothing, Nothing, ugovori.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) polje(ugovori, x, "UG_ID") = s(veza("UPP_UG_ID"))))
                    If ugovor Is Nothing Then Continue For
                    Dim tip = CInt(ulaz("TipTroska"))
                    Dim r = t.NewRow()
                    r("IP_ID") = NajveciId(ds) + 1 : r("IP_OBJEKATID") = ulaz("ObjekatID") : r("IP_TIP") = tip : r("IP_MJESEC") = ulaz("Mjesec") : r("IP_GODINA") = ulaz("Godina")
                    r("PP_BROJ") = p("PP_BROJ") : r("UG_BROJUGOVORA") = ugovor("UG_BROJUGOVORA") : r("IP_PARTNER") = polje(ugovori, ugovor, "UG_ZAKUPACID")
                    r("IP_UREDJAJ") = If(tip = 8, s(ulaz("UslugaID")), "")
                    For Each c In {"IP_STANJE", "IP_STANJE2", "IP_STANJE3", "IP_STANJE4", "IP_STANJE5"}
                        r(c) = 0
                    Next
                    If tip = 8 Then r("IP_STANJE2") = ulaz("VrstaUsluge")
                    t.Rows.Add(r)
                Next
                Return New Dictionary(Of String, Object) From {{"", ""}}
            End SyncLock
        End If
        If op.Name = "IndividualnaPotrosnja_PopulateGrid" AndAlso s(ulaz("TipPotrosnje")) = "8" Then
            ' The yearly charges' list: Servis.vb's, its kind (IP_STANJE2, 0 or 1) in a column of text, which the screen turns into "%" or the currency.
            SyncLock _lock
                Dim odgovor = Servis(op, firma, ulaz)
                Dim t = CType(odgovor(""), DataSet).Tables(0)
                Dim tekst = t.Clone()
                tekst.Columns("IP_STANJE2").DataType = GetType(String)
                For Each r As DataRow In t.Rows
                    tekst.ImportRow(r)
                Next
                t.DataSet.Tables.Remove(t)
                CType(odgovor(""), DataSet).Tables.Add(tekst)
                Return odgovor
            End SyncLock
        End If
        If op.Name = "PopulateGrid_Alerti" OrElse op.Name = "Ugovori_PopulateGrid_Eurostat" Then
            ' A contract's alerts and Eurostat amounts in its edit: those its edit saved (Ugovori_Snimi_Alerti, Ugovori_Snimi_EuroStat)
            ' with the contract's id (AL_UG_ID, UGE_UG_ID).
            SyncLock _lock
                Dim spremljeno = Kept(firma, If(op.Name = "PopulateGrid_Alerti", "Ugovori_Alerti", "Ugovori_EuroStat"), False)
                If spremljeno Is Nothing OrElse spremljeno.Tables.Count = 0 Then Return Nothing
                Dim t = spremljeno.Tables(0)
                Dim svoji = t.Clone()
                For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) polje(t, x, If(op.Name = "PopulateGrid_Alerti", "AL_UG_ID", "UGE_UG_ID")) = s(ulaz("UgovorID")))
                    svoji.ImportRow(r)
                Next
                Dim pogled As New DataSet("DS")
                pogled.Tables.Add(svoji)
                Return Procitano(op, ulaz, pogled)
            End SyncLock
        End If
        If op.Name = "PopulateGridDokumenti" Then
            ' A contract's documents: those the document manager keeps (Alati.vb, family Dokumenti) in the contracts' folder
            ' under the contract's id (classDocumentManager.Browse names them "<id><extension>"), with their folder (Direktorij).
            SyncLock _lock
                Dim dok = prva("Dokumenti")
                Dim t As New DataTable("Dokumenti")
                For Each c In {"ID", "Naziv", "Ekstenzija", "Opis", "Velicina", "Direktorij", "Datum"}
                    t.Columns.Add(c)
                Next
                For Each r In dok.Rows.Cast(Of DataRow)().Where(Function(x) polje(dok, x, "Folder") = "Ugovori" AndAlso polje(dok, x, "Naziv") = s(ulaz("UgovorID")))
                    t.Rows.Add(r("ID"), r("Naziv"), r("Ekstenzija"), r("Opis"), r("Velicina"), r("Folder"))
                Next
                Dim pogled As New DataSet("DS")
                pogled.Tables.Add(t)
                Return Procitano(op, ulaz, pogled)
            End SyncLock
        End If
        Return Nothing
    End Function

End Class
