' Stand-in cloud server: the prints of a goods document's lines whose sort the program sends encrypted (its
' key & EncryptString(sort, key), read with Store.Desifrirano): the labels of a document (CloudRM PrintReports, the
' labels' reports and the other documents' prints that read it; CloudRMServisi PrintLabele, the Zebra labels), the
' levelling's print (CloudRM Report_Nivelacija) and a calculation's (PrintReportsKalkulacija: the KCV/KCM forms, its lines
' numbered in RBR). One row a kept line of the header sent (tblRMSta RMZ_ID), in table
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
