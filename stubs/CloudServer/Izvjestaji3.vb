' Stand-in cloud server: the closing report of partners' documents (GK_ZatvaranjeRacuna: ZatvaranjeReport, the IOS and
' closing screens), computed from the ledger lines the program posted, as Zatvaranja.vb's due receivables are.
Imports System.Reflection

Partial Public Class Store

    ''' <summary>
    ''' GK_ZatvaranjeRacuna: the open documents (table DTZatvaranje, the report's columns PARTNER, NAZIV, RACUN, DATUM, DPO, DANI,
    ''' IZNOS, ZATVORENO, OTVORENO) of the customers' (isKupci, account type 152) or suppliers' (153) accounts posted by the day,
    ''' per document when isPoDok, else closed chronologically; without isIOS only those due by the day. The partners come as the
    ''' program's EncryptString makes them (its 8-character key first) of "'P1','P2'", read with the program's own DecryptString;
    ''' a list naming no quoted code is every partner. DANI is the days from the due day to the day.
    ''' </summary>
    Private Function Izvjestaji3(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudGK" OrElse op.Name <> "GK_ZatvaranjeRacuna" Then Return Nothing
        Dim desifriraj = GetType(LineWin.colDogadjaji).Assembly.GetType("LineWin.modPomocneFunkcije").GetMethod("DecryptString", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim poslano = Convert.ToString(ulaz("xNizPartnera"))
        Dim lista = If(poslano.Length > 8, CStr(desifriraj.Invoke(Nothing, {poslano.Substring(8), poslano.Substring(0, 8)})), "")
        Dim sifre = lista.Split(","c).Select(Function(s) s.Trim()).Where(Function(s) s.Length > 1 AndAlso s.StartsWith("'") AndAlso s.EndsWith("'")).Select(Function(s) s.Trim("'"c)).ToList()
        Dim naDan = CDate(ulaz("naDan")).Date
        Dim ios = CBool(ulaz("isIOS"))
        Dim t As New DataTable("DTZatvaranje")
        For Each k In {"PARTNER", "NAZIV", "RACUN", "DATUM", "DPO", "DANI", "IZNOS", "ZATVORENO", "OTVORENO"}
            t.Columns.Add(k, If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If(k = "DANI", GetType(Integer), If({"IZNOS", "ZATVORENO", "OTVORENO"}.Contains(k), GetType(Decimal), GetType(String)))))
        Next
        Dim stavke = DokumentiPartnera(firma, If(CBool(ulaz("isKupci")), "152", "153"), naDan, Not CBool(ulaz("isPoDok")),
                                       Function(r) sifre.Count = 0 OrElse sifre.Contains(Convert.ToString(r("GKM_PARTNER"))))
        For Each s In stavke.Where(Function(x) (ios OrElse x.Dpo <= naDan) AndAlso x.Iznos - x.Zatvoreno <> 0D).OrderBy(Function(x) x.Partner).ThenBy(Function(x) x.Dpo)
            t.Rows.Add(s.Partner, NazivPartnera(firma, s.Partner), s.Dok, s.Datum, s.Dpo, CInt((naDan - s.Dpo).TotalDays), s.Iznos, s.Zatvoreno, s.Iznos - s.Zatvoreno)
        Next
        Dim odgovor As New DataSet("DTZatvaranje")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

End Class
