' Stand-in cloud server: the prints of a goods document's lines whose sort the program sends encrypted (its
' key & EncryptString(sort, key), read with Store.Desifrirano): the labels of a document (CloudRM PrintReports, the
' labels' reports and the other documents' prints that read it; CloudRMServisi PrintLabele, the Zebra labels), the
' levelling's print (CloudRM Report_Nivelacija) and a calculation's (PrintReportsKalkulacija: the KCV/KCM forms, its lines
' numbered in RBR); a transfer's calculation print (CloudRMServisi PRI_PrintIzvjestaje: IspisPrijenosnice). One row a kept line of the header sent (tblRMSta RMZ_ID), in table
' RobnoTablica, with its header's RMZ_ columns and its article's ART_ columns, in the order the sort names: the
' SQL sort the screens make ("dbo.tblArtikli.ART_NAZIV DESC,dbo.tblRMSta.RMS_ID ASC"), each part by the column after
' its last dot; a column no row has is passed over, the lines' own order (RMS_ID) last. That reading of the sort (Redoslijed,
' Poredaj) also orders the lines of an invoice's print (PrintFaktura, PrintFaktura_FU: Dokumenti.vb, Store.vb) and of a
' supplier order's (PrintNarudzbaDOB, Store.vb).
Partial Public Class Store

    ''' <summary>The answer of PrintReports, PrintReportsKalkulacija, PrintLabele or Report_Nivelacija; Nothing for any other operation.</summary>
    Private Function IspisListe(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim zagId As Object = Nothing
        If (op.Contract = "ICloudRM" AndAlso {"PrintReports", "PrintReportsKalkulacija"}.Contains(op.Name)) OrElse (op.Contract = "ICloudRMServisi" AndAlso op.Name = "PrintLabele") Then
            zagId = ulaz("RMZ_ID")
        ElseIf op.Contract = "ICloudRM" AndAlso op.Name = "Report_Nivelacija" Then
            zagId = ulaz("ZagID")
        ElseIf op.Contract = "ICloudRMServisi" AndAlso op.Name = "PRI_PrintIzvjestaje" Then
            Return IspisPrijenosnice(op, firma, ulaz)
        Else
            Return Nothing
        End If
        Dim t As New DataTable("RobnoTablica")
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
            Dim artikli = Kept(firma, "Artikli", False)
            Dim art = If(artikli Is Nothing OrElse artikli.Tables.Count = 0, New DataTable(), artikli.Tables(0))
            For Each izvor In {sta, zag, art}
                For Each c As DataColumn In izvor.Columns
                    If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                Next
            Next
            Dim z = zag.Select("RMZ_ID = " & CInt(zagId)).FirstOrDefault()
            For Each s In sta.Select("RMZ_ID = " & CInt(zagId), "RMS_ID")
                Dim red = t.NewRow()
                Dim a = art.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(s("RMS_SIFRA")))
                For Each izvor In {a, z, s}
                    If izvor Is Nothing Then Continue For
                    For Each c As DataColumn In izvor.Table.Columns
                        If Not IsDBNull(izvor(c)) Then red(c.ColumnName) = izvor(c)
                    Next
                Next
                ' A line's amount not given is 0, as the reports read it (CDec of RMS_VPC, RMS_MPC).
                For Each c As DataColumn In sta.Columns
                    If c.DataType Is GetType(Decimal) AndAlso IsDBNull(red(c.ColumnName)) Then red(c.ColumnName) = 0D
                Next
                t.Rows.Add(red)
            Next
        End SyncLock
        Dim odgovor As New DataSet("Izvjestaji1")
        t.DefaultView.Sort = Redoslijed(ulaz("xSort"), t, Function(k) k, "RMS_ID")
        odgovor.Tables.Add(t.DefaultView.ToTable("RobnoTablica"))
        If op.Name = "PrintReportsKalkulacija" Then
            ' A calculation's print (ObrazacKCV, ObrazacKCM, RMKalkulacijeLReport) numbers its lines (RBR) in the sort sent and
            ' writes each line's margin percent into VDNaziv.
            Dim k = odgovor.Tables(0)
            If Not k.Columns.Contains("VDNaziv") Then k.Columns.Add("VDNaziv")
            If Not k.Columns.Contains("RBR") Then k.Columns.Add("RBR", GetType(Integer))
            For i = 0 To k.Rows.Count - 1
                k.Rows(i)("RBR") = i + 1
            Next
        End If
        Dim rezultat As New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", odgovor, VrstaOperacije.Citanje, Nothing)}}
        If op.Params.Any(Function(p) p.IsByRef) Then rezultat("sMessage") = ""
        Return rezultat
    End Function

    ''' <summary>
    ''' A transfer's calculation print (CloudRMServisi PRI_PrintIzvjestaje, RMPrijenosnicaKalkReport): table Prijenosnice, one row
    ''' a kept line of the issuing header sent (RMZ_ID) in the sort sent, with its header's and article's columns, the quantity
    ''' and values of its incoming line on the receiving side (RMS_OTACID), the issuing warehouse (SaSkladID) and both sides'
    ''' cost, margin and prices (SaSklad*, NaSklad*); an amount not kept is 0, a text empty.
    ''' </summary>
    Private Function IspisPrijenosnice(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim t As New DataTable("Prijenosnice")
        For Each k In {"RMZ_DOK", "RMZ_NAPOMENA", "RMS_SIFRA", "ART_NAZIV", "ART_KATBR", "ART_JM", "RMS_UNESENIBARKOD"}
            t.Columns.Add(k).DefaultValue = "" ' a text not kept is empty (the print reads ART_KATBR as a string)
        Next
        t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMS_ROK", GetType(Date)) : t.Columns.Add("SaSkladID", GetType(Integer)) : t.Columns.Add("RMS_ID", GetType(Integer))
        Dim iznosi = {"RMS_ULAZ", "RMS_FC", "RMS_ZAVISNI_NIV", "RMS_ULAZNV", "RMS_ULAZMARZAV", "RMS_ULAZVPV", "RMS_ULAZPOREZV", "RMS_ULAZMPV", "RMS_IZLAZNV", "RMS_IZLAZMARZAV",
                      "SaSkladNC", "SaSkladMarza", "SaSkladMarzaPosto", "NaSkladNC", "NaSkladMarza", "NaSkladMarzaPosto", "NaSkladVPC", "NaSkladMPC", "NaSkladPorez", "MASABRUTO", "MASANETO"}
        For Each k In iznosi
            t.Columns.Add(k, GetType(Decimal)).DefaultValue = 0D
        Next
        Dim iz = Function(r As DataRow, k As String) As Object
                     If r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) Then Return Nothing
                     Return r(k)
                 End Function
        Dim marzaPosto = Function(r As DataRow) If(r Is Nothing OrElse iz(r, "RMS_NC") Is Nothing OrElse CDec(r("RMS_NC")) = 0D OrElse iz(r, "RMS_MARZA") Is Nothing, 0D, Math.Round(CDec(r("RMS_MARZA")) / CDec(r("RMS_NC")) * 100D, 2))
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
            Dim artikli = Kept(firma, "Artikli", False)
            Dim art = If(artikli Is Nothing OrElse artikli.Tables.Count = 0, New DataTable(), artikli.Tables(0))
            Dim z = zag.Select("RMZ_ID = " & CInt(ulaz("RMZ_ID"))).FirstOrDefault()
            For Each s In sta.Select("RMZ_ID = " & CInt(ulaz("RMZ_ID")), "RMS_ID")
                Dim u = If(iz(s, "RMS_OTACID") Is Nothing, Nothing, sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(0)) = Convert.ToString(s("RMS_OTACID"))))
                Dim a = art.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(s("RMS_SIFRA")))
                Dim red = t.NewRow()
                For Each par In {Tuple.Create(z, "RMZ_DOK", "RMZ_DOK"), Tuple.Create(z, "RMZ_NAPOMENA", "RMZ_NAPOMENA"), Tuple.Create(z, "RMZ_DATDOK", "RMZ_DATDOK"), Tuple.Create(z, "SaSkladID", "RMZ_SKLADISTE"),
                                 Tuple.Create(s, "RMS_ID", "RMS_ID"), Tuple.Create(s, "RMS_SIFRA", "RMS_SIFRA"), Tuple.Create(s, "RMS_UNESENIBARKOD", "RMS_UNESENIBARKOD"), Tuple.Create(s, "RMS_ROK", "RMS_ROK"),
                                 Tuple.Create(a, "ART_NAZIV", "ART_NAZIV"), Tuple.Create(a, "ART_KATBR", "ART_KATBR"), Tuple.Create(a, "ART_JM", "ART_JM"),
                                 Tuple.Create(s, "RMS_IZLAZNV", "RMS_IZLAZNV"), Tuple.Create(s, "RMS_IZLAZMARZAV", "RMS_IZLAZMARZAV"), Tuple.Create(s, "SaSkladNC", "RMS_NC"), Tuple.Create(s, "SaSkladMarza", "RMS_MARZA"),
                                 Tuple.Create(If(u, s), "RMS_ULAZ", If(u Is Nothing, "RMS_IZLAZ", "RMS_ULAZ")), Tuple.Create(u, "RMS_FC", "RMS_FC"), Tuple.Create(u, "RMS_ZAVISNI_NIV", "RMS_ZAVISNI_NIV"),
                                 Tuple.Create(u, "RMS_ULAZNV", "RMS_ULAZNV"), Tuple.Create(u, "RMS_ULAZMARZAV", "RMS_ULAZMARZAV"), Tuple.Create(u, "RMS_ULAZVPV", "RMS_ULAZVPV"), Tuple.Create(u, "RMS_ULAZPOREZV", "RMS_ULAZPOREZV"),
                                 Tuple.Create(u, "RMS_ULAZMPV", "RMS_ULAZMPV"), Tuple.Create(u, "NaSkladNC", "RMS_NC"), Tuple.Create(u, "NaSkladMarza", "RMS_MARZA"), Tuple.Create(u, "NaSkladVPC", "RMS_VPC"),
                                 Tuple.Create(u, "NaSkladMPC", "RMS_MPC"), Tuple.Create(u, "NaSkladPorez", "RMS_POREZPOS")}
                    Dim v = iz(par.Item1, par.Item3)
                    If v IsNot Nothing AndAlso (t.Columns(par.Item2).DataType IsNot GetType(Date) OrElse TypeOf v Is Date) Then red(par.Item2) = v
                Next
                red("SaSkladMarzaPosto") = marzaPosto(s) : red("NaSkladMarzaPosto") = marzaPosto(u)
                t.Rows.Add(red)
            Next
        End SyncLock
        Poredaj(t, ulaz("xSort"), Function(k) k, "RMS_ID")
        Dim ds As New DataSet("Izvjestaji1")
        ds.Tables.Add(t)
        Return Odgovor(op, New Dictionary(Of String, Object) From {{"xDS", ds}, {"sOdgovor", ""}})
    End Function

    ''' <summary>The SQL sort sent encrypted (read with Desifrirano) as a sort of table t: each part by the column after its last
    ''' dot, named in t by kolona (Nothing or a column t lacks: passed over), then posljednja (the lines' own order) ascending.</summary>
    Friend Shared Function Redoslijed(poslano As Object, t As DataTable, kolona As Func(Of String, String), posljednja As String) As String
        Return String.Join(",", Desifrirano(poslano).Split(","c).Select(Function(d) d.Trim().Split(" "c)).Where(Function(d) d(0) <> "").
                                Select(Function(d) Tuple.Create(kolona(d(0).Substring(d(0).LastIndexOf("."c) + 1)), If(d.Length > 1 AndAlso d(d.Length - 1).ToUpperInvariant() = "DESC", "DESC", "ASC"))).
                                Where(Function(d) d.Item1 IsNot Nothing AndAlso t.Columns.Contains(d.Item1)).Select(Function(d) d.Item1 & " " & d.Item2).Concat({posljednja & " ASC"}))
    End Function

    ''' <summary>The rows of t put in the sort sent encrypted (Redoslijed; an invoice's print names the kept columns by IspisKolone).</summary>
    Friend Shared Sub Poredaj(t As DataTable, poslano As Object, kolona As Func(Of String, String), posljednja As String)
        t.DefaultView.Sort = Redoslijed(poslano, t, kolona, posljednja)
        Dim poredano = t.DefaultView.ToTable()
        t.Rows.Clear()
        For Each r As DataRow In poredano.Rows
            t.ImportRow(r)
        Next
    End Sub

    ''' <summary>An invoice's print column of a kept column the sort names (IspisKolone; the article's code is the line's).</summary>
    Friend Shared Function IspisnaKolona(k As String) As String
        Dim par = IspisKolone.FirstOrDefault(Function(x) x(1) = If(k = "ART_SIFRA", "RMS_SIFRA", k))
        Return If(par Is Nothing, Nothing, par(0))
    End Function

End Class
