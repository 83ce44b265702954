' Stand-in cloud server: the closing report of partners' documents (GK_ZatvaranjeRacuna: ZatvaranjeReport, the IOS and
' closing screens), computed from the ledger lines the program posted, as Zatvaranja.vb's due receivables are; the
' instalment plans' overview (Fakture_OP_Manager, _Fakture: ALOtplatniPlanoviForm, RMOtplatniIzvjestaj) from the plans
' Podforme.vb keeps (family OtplatniPlan) and the invoices' headers Roba.vb keeps; the promotion's labels
' (PrintReports_LabeleAkcijske) from the articles the program sends.
Imports System.Reflection

Partial Public Class Store

    ''' <summary>
    ''' GK_ZatvaranjeRacuna: the open documents (table DTZatvaranje, the report's columns PARTNER, NAZIV, RACUN, DATUM, DPO, DANI,
    ''' IZNOS, ZATVORENO, OTVORENO) of the customers' (isKupci, account type 152) or suppliers' (153) accounts posted by the day,
    ''' per document when isPoDok, else closed chronologically; without isIOS only those due by the day. The partners come as the
    ''' program's EncryptString makes them (its 8-character key first) of "'P1','P2'", read with the program's own DecryptString
    ''' (Zatvaranja.vb's IzabraniPartneri: "SviSveSva" is every partner, an empty list none). DANI is the days from the due day
    ''' to the day; ID (the invoice line's GKM_ID), KONTO, OBRJED and OPIS for the closing screens that hand a row back.
    ''' </summary>
    Private Function Izvjestaji3(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudRMServisi2" AndAlso op.Name = "PrintReports_LabeleAkcijske" Then Return LabeleAkcijske(firma, ulaz)
        If op.Contract = "ICloudRM" AndAlso (op.Name = "Fakture_OP_Manager" OrElse op.Name = "Fakture_OP_Manager_Fakture") Then Return OtplatniPlanovi(op, firma, ulaz)
        If op.Contract <> "ICloudGK" OrElse op.Name <> "GK_ZatvaranjeRacuna" Then Return Nothing
        Dim partneri = IzabraniPartneri(ulaz("xNizPartnera"))
        Dim naDan = CDate(ulaz("naDan")).Date
        Dim ios = CBool(ulaz("isIOS"))
        Dim t As New DataTable("DTZatvaranje")
        For Each k In {"PARTNER", "NAZIV", "RACUN", "DATUM", "DPO", "DANI", "IZNOS", "ZATVORENO", "OTVORENO", "ID", "KONTO", "OBRJED", "OPIS"}
            t.Columns.Add(k, If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If(k = "DANI" OrElse k = "ID", GetType(Integer), If({"IZNOS", "ZATVORENO", "OTVORENO"}.Contains(k), GetType(Decimal), GetType(String)))))
        Next
        Dim stavke = DokumentiPartnera(firma, If(CBool(ulaz("isKupci")), "152", "153"), naDan, Not CBool(ulaz("isPoDok")),
                                       Function(r) partneri(Convert.ToString(r("GKM_PARTNER"))))
        For Each s In stavke.Where(Function(x) (ios OrElse x.Dpo <= naDan) AndAlso x.Iznos - x.Zatvoreno <> 0D).OrderBy(Function(x) x.Partner).ThenBy(Function(x) x.Dpo)
            t.Rows.Add(s.Partner, NazivPartnera(firma, s.Partner), s.Dok, s.Datum, s.Dpo, CInt((naDan - s.Dpo).TotalDays), s.Iznos, s.Zatvoreno, s.Iznos - s.Zatvoreno, s.ID, s.Konto, s.ObrJed, s.Opis)
        Next
        Dim odgovor As New DataSet("DTZatvaranje")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

    ''' <summary>
    ''' The instalment plans (the report's columns FAKTURA, DATUM, KUPAC "code - name", PRIMALAC, DATDOSP, BRRATE, IZNOS the plan's
    ''' total, DOSPJELO, PLACENO, RAZLIKA), while any plan is kept (else answered as any other read). _Fakture: one row a plan
    ''' of an invoice dated in the period, DOSPJELO the instalment, PLACENO the number of instalments, DATDOSP the first
    ''' instalment's day (the report's captions for this kind); BRRATE and RAZLIKA, which it leaves uncaptioned, empty.
    ''' Fakture_OP_Manager: the balances on the day: chronologically (isSamoHronoloski) each instalment due in the period
    ''' (BRRATE its number, DATDOSP its day), else one row an invoice with the instalments due by the day summed (DATDOSP the
    ''' last of them, BRRATE their count); DOSPJELO what fell due, PLACENO what the plan's lines have paid, RAZLIKA the rest.
    ''' </summary>
    Private Function OtplatniPlanovi(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim planovi = Kept(firma, "OtplatniPlan", False)
            If planovi Is Nothing OrElse Not planovi.Tables.Contains("tblOtplatniPlan") OrElse planovi.Tables("tblOtplatniPlan").Rows.Count = 0 Then Return Nothing
            Dim robno = Kept(firma, "Robno", False)
            Dim zaglavlja = If(robno IsNot Nothing AndAlso robno.Tables.Contains("tblRMZag"), robno.Tables("tblRMZag").Rows.Cast(Of DataRow)().ToList(), New List(Of DataRow))
            Dim od = CDate(ulaz("OdDat")).Date, naDan = CDate(ulaz("DoDat_StanjeNaDan")).Date
            Dim t As New DataTable("Otplate")
            For Each k In {"FAKTURA", "DATUM", "KUPAC", "PRIMALAC", "DATDOSP", "BRRATE", "IZNOS", "DOSPJELO", "PLACENO", "RAZLIKA"}
                t.Columns.Add(k, If(k.StartsWith("DAT"), GetType(Date), If(k = "BRRATE", GetType(Integer), If({"FAKTURA", "KUPAC", "PRIMALAC"}.Contains(k), GetType(String), GetType(Decimal)))))
            Next
            Dim polje = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k) AndAlso Not IsDBNull(r(k)), r(k), CObj(DBNull.Value))
            Dim placeno = Function(r As DataRow) If(IsDBNull(r("FAO_PLACENO")), 0D, CDec(r("FAO_PLACENO")))
            For Each plan In planovi.Tables("tblOtplatniPlan").Rows.Cast(Of DataRow)().GroupBy(Function(r) CInt(r("RMZ_ID")))
                Dim z = zaglavlja.FirstOrDefault(Function(r) Convert.ToString(r("RMZ_ID")) = CStr(plan.Key))
                If z Is Nothing Then Continue For
                Dim rate = plan.OrderBy(Function(r) CInt(r("FAO_RBR"))).ToList()
                Dim partner = Convert.ToString(polje(z, "RMZ_PARTNER"))
                Dim glava = New Object() {polje(z, "RMZ_DOK"), polje(z, "RMZ_DATDOK"), partner & " - " & NazivPartnera(firma, partner), polje(z, "RMZ_PRIMALACOPIS")}
                Dim ukupno = rate.Sum(Function(r) CDec(r("FAO_RATA")))
                If op.Name = "Fakture_OP_Manager_Fakture" Then
                    Dim datum = polje(z, "RMZ_DATDOK")
                    If IsDBNull(datum) OrElse CDate(datum).Date < od OrElse CDate(datum).Date > naDan Then Continue For
                    t.Rows.Add(glava.Concat({rate(0)("FAO_DATUM"), DBNull.Value, ukupno, rate(0)("FAO_RATA"), CDec(rate.Count), DBNull.Value}).ToArray())
                ElseIf CBool(ulaz("isSamoHronoloski")) Then
                    For Each r In rate.Where(Function(x) CDate(x("FAO_DATUM")).Date >= od AndAlso CDate(x("FAO_DATUM")).Date <= naDan)
                        t.Rows.Add(glava.Concat({r("FAO_DATUM"), r("FAO_RBR"), ukupno, r("FAO_RATA"), placeno(r), CDec(r("FAO_RATA")) - placeno(r)}).ToArray())
                    Next
                Else
                    Dim dospjele = rate.Where(Function(x) CDate(x("FAO_DATUM")).Date <= naDan).ToList()
                    If dospjele.Count = 0 Then Continue For
                    Dim dospjelo = dospjele.Sum(Function(r) CDec(r("FAO_RATA")))
                    Dim uplaceno = rate.Sum(Function(r) placeno(r))
                    t.Rows.Add(glava.Concat({dospjele.Last()("FAO_DATUM"), dospjele.Count, ukupno, dospjelo, uplaceno, dospjelo - uplaceno}).ToArray())
                End If
            Next
            Dim odgovor As New DataSet("Otplate")
            odgovor.Tables.Add(t)
            Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
        End SyncLock
    End Function

    ''' <summary>
    ''' PrintReports_LabeleAkcijske (RMLabelePopustReport, RMLabelePopust2x4): one label a row of the promotion's articles the
    ''' program sends (DTAkcija: SIFRA, NAZIV, BARKOD, RCIJENA the regular, ACIJENA the promotion price), in the reports'
    ''' table AkcijskeLabeleDT: SIFRA, NAZIV, BARKOD as sent, KATBR and JM of the kept article, MPC the regular price and VPC
    ''' the promotion's (the 2x4 label shows the sent MPC beside VPC as the cash price), POPUSTPOS the discount between them;
    ''' TKM, EVIDBROJ, PR_NAZIV, GRUPANAZIV, OPISARTIKLA, OJ_NAZIV empty (what they hold is named nowhere).
    ''' </summary>
    Private Function LabeleAkcijske(firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim t As New DataTable("AkcijskeLabeleDT")
        For Each k In {"SIFRA", "NAZIV", "BARKOD", "KATBR", "JM", "MPC", "VPC", "POPUSTPOS", "TKM", "EVIDBROJ", "PR_NAZIV", "GRUPANAZIV", "OPISARTIKLA", "OJ_NAZIV"}
            t.Columns.Add(k, If({"MPC", "VPC", "POPUSTPOS"}.Contains(k), GetType(Decimal), GetType(String)))
        Next
        Dim poslano = TryCast(ulaz("DSSource"), DataSet)
        SyncLock _lock
            If poslano IsNot Nothing AndAlso poslano.Tables.Count > 0 Then
                For Each r As DataRow In poslano.Tables(0).Rows
                    Dim sifra = Convert.ToString(r("SIFRA"))
                    Dim a = Red(firma, "Artikli", "ART_SIFRA", sifra)
                    Dim redovna = If(IsDBNull(r("RCIJENA")), 0D, CDec(r("RCIJENA"))), akcijska = If(IsDBNull(r("ACIJENA")), 0D, CDec(r("ACIJENA")))
                    t.Rows.Add(sifra, r("NAZIV"), r("BARKOD"), Tekst(a, "ART_KATBR"), Tekst(a, "ART_JM"), redovna, akcijska, If(redovna = 0D, 0D, Math.Round((1D - akcijska / redovna) * 100D, 2)))
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

End Class
