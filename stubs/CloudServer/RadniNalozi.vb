' Stand-in cloud server: the production work orders (RadniNalogForm). A work order's header is a goods-document header
' (Roba.vb) of its own parent (RMZ_OTAC_ID, its own id when new); its products come with the header's save (SaveZag,
' Tip 3/4, table "NP") and are kept as rows of tblRNProizvodi under that parent; its materials are goods-document
' lines (tblRMSta) of the header. The answers here read those rows back: the warehouse's order list with each order's
' products, the order with its products (LoadZagRN), the lines with the products they are for; and the order's prints
' (CloudRM Report_RadniNalog and _Zbirno, their sort sent encrypted and read with Store.Desifrirano; _Jedinicno,
' _TrebMaterijala: RMRadniNalogReport, RMNormativReport) from the same kept rows.
Partial Public Class Store

    Private Shared ReadOnly RadniNaloziOperacije As String() = {"PopulateGridRNZag", "PopulateGridRNSta", "PopulateLookupNaStavkamaRN", "LoadZagRN"}

    ''' <summary>Keeps the products a work order's save sends and gives the answer's text with the order's parent id.</summary>
    Private Shared Function ProizvodiNaloga(ds As DataSet, zaglavlje As DataRow, xDT As Object) As String
        Dim np = TryCast(xDT, DataTable)
        ' Only a work order (kind 95) sends its products there; an invoice's or receipt's table of that name is its payment methods.
        If np Is Nothing OrElse np.TableName <> "NP" OrElse Convert.ToString(zaglavlje("RMZ_VD")) <> "95" Then Return ""
        If IsDBNull(zaglavlje("RMZ_OTAC_ID")) OrElse CInt(zaglavlje("RMZ_OTAC_ID")) <= 0 Then zaglavlje("RMZ_OTAC_ID") = zaglavlje("RMZ_ID")
        Dim otac = CInt(zaglavlje("RMZ_OTAC_ID"))
        If Not ds.Tables.Contains("tblRNProizvodi") Then
            Dim nova = np.Clone()
            nova.TableName = "tblRNProizvodi"
            nova.PrimaryKey = Nothing
            nova.Columns.Add("RMZ_OTAC_ID", GetType(Integer))
            ds.Tables.Add(nova)
        End If
        Dim t = ds.Tables("tblRNProizvodi")
        For Each r In t.Select("RMZ_OTAC_ID = " & otac)
            t.Rows.Remove(r)
        Next
        For Each r As DataRow In np.Rows
            Dim n = t.NewRow()
            For Each c As DataColumn In np.Columns
                If t.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = r(c)
            Next
            If CInt(n("RMS_ID")) <= 0 Then n("RMS_ID") = NajveciId(ds) + 1
            n("RMZ_OTAC_ID") = otac
            t.Rows.Add(n)
        Next
        Return "OTAC_ID:" & otac & "#"
    End Function

    ''' <summary>The answer of a work-order read, or Nothing for any other operation.</summary>
    Private Function RadniNalog(op As Operacija, ds As DataSet, vrijednost As Func(Of String, Object)) As Dictionary(Of String, Object)
        If Not RadniNaloziOperacije.Contains(op.Name) Then Return Nothing
        Dim zag = RobnaTabela(ds, "tblRMZag")
        Dim proizvodi = If(ds.Tables("tblRNProizvodi"), New DataTable("tblRNProizvodi"))
        Dim otacId = Convert.ToString(If(vrijednost("OtacZagID"), vrijednost("ID")))
        ' The products of the order's parent, as the lookups read them (RMS_ID, NAZIV).
        Dim zaOca = Function() As DataTable
                        Dim p = proizvodi.Clone()
                        If Not p.Columns.Contains("NAZIV") Then p.Columns.Add("NAZIV")
                        If proizvodi.Columns.Contains("RMZ_OTAC_ID") Then
                            For Each r In proizvodi.Select("RMZ_OTAC_ID = " & Val(otacId))
                                p.ImportRow(r)
                            Next
                        End If
                        For Each r As DataRow In p.Rows
                            r("NAZIV") = r("RMS_SIFRA") & " - " & r("ART_NAZIV")
                        Next
                        Return p
                    End Function
        Dim pogled As New DataSet("Robno")
        Select Case op.Name
            Case "PopulateGridRNZag"
                Dim k = zag.Clone()
                For Each c In {"RMZ_SKLADISTE2", "SkladisteNaziv2", "Proizvodi", "STATUS"}
                    If Not k.Columns.Contains(c) Then k.Columns.Add(c, If(c = "RMZ_SKLADISTE2", GetType(Integer), GetType(String)))
                Next
                For Each r As DataRow In zag.Rows
                    If Convert.ToString(r("RMZ_SKLADISTE")) <> Convert.ToString(vrijednost("Konto")) OrElse Convert.ToString(r("RMZ_VD")) <> Convert.ToString(vrijednost("VD")) Then Continue For
                    k.ImportRow(r)
                    Dim n = k.Rows(k.Rows.Count - 1)
                    n("RMZ_SKLADISTE2") = r("RMZ_ISPORUKA_BROJ")
                    If proizvodi.Columns.Contains("RMZ_OTAC_ID") Then n("Proizvodi") = String.Join(",", proizvodi.Select("RMZ_OTAC_ID = " & CInt(r("RMZ_OTAC_ID"))).Select(Function(x) CStr(x("RMS_SIFRA"))))
                Next
                pogled.Tables.Add(k)
            Case "LoadZagRN"
                Dim k = zag.Clone()
                For Each r In zag.Select("RMZ_OTAC_ID = " & Val(otacId))
                    k.ImportRow(r)
                Next
                pogled.Tables.Add(k)
                pogled.Tables.Add(zaOca())
            Case "PopulateGridRNSta"
                Dim s = RobnaTabela(ds, "tblRMSta")
                Dim k = s.Clone()
                For Each r As DataRow In s.Rows
                    If Convert.ToString(r("RMZ_ID")) = Convert.ToString(vrijednost("ZagID")) Then k.ImportRow(r)
                Next
                pogled.Tables.Add(k)
                pogled.Tables.Add(zaOca())
            Case "PopulateLookupNaStavkamaRN"
                pogled.Tables.Add(zaOca())
        End Select
        Dim izlaz As New Dictionary(Of String, Object)
        If op.ReturnType IsNot Nothing Then izlaz("") = Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)
        For Each p In op.Params.Where(Function(x) x.IsByRef)
            izlaz(p.Name) = Napravi(p.Type, p.Name, pogled, VrstaOperacije.Citanje, Nothing, vrijednost(p.Name))
        Next
        Return izlaz
    End Function

    Private Shared ReadOnly IspisiNaloga As String() = {"Report_RadniNalog", "Report_RadniNalog_Zbirno", "Report_RadniNalog_Jedinicno", "Report_RadniNalog_TrebMaterijala"}

    ''' <summary>
    ''' A work order's print (table RobnoTablica), Nothing for any other operation: Report_RadniNalog the material lines of
    ''' the header sent (ZagID), _Jedinicno those of every header of the parent (OtacID) in the warehouse sent (Sklad1), one
    ''' by one, _Zbirno those of every header of the parent summed per article, each with the parent's products before
    ''' them (their kept quantity in, values its quantity times their prices); _TrebMaterijala the header's material lines
    ''' alone. Each row has its header's RMZ_ and its article's ART_ columns (ART_PAKOVANJE the article's packaging, ""
    ''' when none: nothing kept marks the rows the report groups first by "2007"); a material's quantity and values out
    ''' stand in RMS_ULAZ, RMS_ULAZNV, RMS_ULAZMPV, the report's only quantity and value columns. In the sort sent, else
    ''' by RMS_ID.
    ''' </summary>
    Private Function IspisRadnogNaloga(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudRM" OrElse Not IspisiNaloga.Contains(op.Name) Then Return Nothing
        Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture))
        Dim t As New DataTable("RobnoTablica")
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag"), sta = RobnaTabela(robno, "tblRMSta")
            Dim proizvodi = If(robno.Tables("tblRNProizvodi"), New DataTable())
            Dim artikli = Kept(firma, "Artikli", False)
            Dim art = If(artikli Is Nothing OrElse artikli.Tables.Count = 0, New DataTable(), artikli.Tables(0))
            ' The report writes its group's name into ART_PAKOVANJE: a text column (a kept line's copy is a number).
            t.Columns.Add("ART_PAKOVANJE")
            For Each izvor In {sta, zag, art, proizvodi}
                For Each c As DataColumn In izvor.Columns
                    If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                Next
            Next
            For Each k In {"RMS_ULAZ", "RMS_ULAZNV", "RMS_ULAZMPV", "RMS_NC", "RMS_MARZA", "RMS_MPC"}
                If Not t.Columns.Contains(k) Then t.Columns.Add(k, GetType(Decimal))
            Next
            Dim otac = Convert.ToString(ulaz("OtacID"))
            Dim jedan = op.Name = "Report_RadniNalog" OrElse op.Name = "Report_RadniNalog_TrebMaterijala"
            Dim zaglavlja = zag.Rows.Cast(Of DataRow)().Where(Function(z) If(jedan, Convert.ToString(z("RMZ_ID")) = Convert.ToString(ulaz("ZagID")),
                                                                  Convert.ToString(z("RMZ_OTAC_ID")) = otac AndAlso (op.Name = "Report_RadniNalog_Zbirno" OrElse Convert.ToString(z("RMZ_SKLADISTE")) = Convert.ToString(ulaz("Sklad1"))))).ToList()
            ' One row of a kept line or product s of header z: the article's, header's and its own columns (a line's own copy of
            ' the packaging passed over), its prices 0 when not kept.
            Dim red = Function(z As DataRow, s As DataRow) As DataRow
                          Dim n = t.NewRow()
                          Dim a = art.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(s("RMS_SIFRA")))
                          For Each izvor In {a, z, s}
                              If izvor Is Nothing Then Continue For
                              For Each c As DataColumn In izvor.Table.Columns
                                  If Not IsDBNull(izvor(c)) AndAlso Not (c.ColumnName = "ART_PAKOVANJE" AndAlso izvor Is s) Then n(c.ColumnName) = izvor(c)
                              Next
                          Next
                          If IsDBNull(n("ART_PAKOVANJE")) Then n("ART_PAKOVANJE") = ""
                          For Each k In {"RMS_NC", "RMS_MARZA", "RMS_MPC"}
                              n(k) = broj(s, k)
                          Next
                          Return n
                      End Function
            If op.Name <> "Report_RadniNalog_TrebMaterijala" AndAlso zaglavlja.Count > 0 AndAlso proizvodi.Columns.Contains("RMZ_OTAC_ID") Then
                For Each p In proizvodi.Select("RMZ_OTAC_ID = " & CInt(zaglavlja(0)("RMZ_OTAC_ID")), "RMS_ID")
                    Dim n = red(zaglavlja(0), p)
                    n("RMS_ULAZ") = broj(p, "RMS_ULAZ") : n("RMS_ULAZNV") = broj(p, "RMS_ULAZ") * broj(p, "RMS_NC") : n("RMS_ULAZMPV") = broj(p, "RMS_ULAZ") * broj(p, "RMS_MPC")
                    t.Rows.Add(n)
                Next
            End If
            Dim ids = zaglavlja.Select(Function(z) Convert.ToString(z("RMZ_ID"))).ToList()
            Dim materijal = sta.Rows.Cast(Of DataRow)().Where(Function(s) ids.Contains(Convert.ToString(s("RMZ_ID")))).OrderBy(Function(s) CInt(s("RMS_ID")))
            For Each g In materijal.GroupBy(Function(s) If(op.Name = "Report_RadniNalog_Zbirno", Convert.ToString(s("RMS_SIFRA")), Convert.ToString(s("RMS_ID"))))
                Dim s = g.First()
                Dim n = red(zaglavlja.First(Function(z) Convert.ToString(z("RMZ_ID")) = Convert.ToString(s("RMZ_ID"))), s)
                n("RMS_ULAZ") = g.Sum(Function(x) broj(x, "RMS_IZLAZ")) : n("RMS_ULAZNV") = g.Sum(Function(x) broj(x, "RMS_IZLAZNV")) : n("RMS_ULAZMPV") = g.Sum(Function(x) broj(x, "RMS_IZLAZMPV"))
                t.Rows.Add(n)
            Next
        End SyncLock
        Dim odgovor As New DataSet("Izvjestaji1")
        t.DefaultView.Sort = Redoslijed(If(ulaz.ContainsKey("xSort"), ulaz("xSort"), Nothing), t, Function(k) k, "RMS_ID")
        odgovor.Tables.Add(t.DefaultView.ToTable("RobnoTablica"))
        Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", odgovor, VrstaOperacije.Citanje, Nothing)}, {"sMessage", ""}}
    End Function

End Class
