' Stand-in cloud server: the serial numbers of a goods document's lines (EvidencijaSerBrForm, EvidencijaSerBrPrenosnice, CloudRM).
' PopulateGridStaSerBr_Lokacija gives the header's lines (tblRMSta of ZagID) with their article's name and unit, _LokacijaDvaZag a
' transfer's receiving lines (of OtacZagID) so, each with RMS_ID2, the line of the sending header (ZagID) that points at it
' (RMS_OTACID); Serijski_Snimi_DT_ZagID keeps the numbers sent (family SerBr: those kept of the headers named, Zags, and of the
' kind, iTip, are replaced), Serijski_Snimi_SamoPrijenosnice_DT alike for the transfer's two headers (PolazniZag, DolazniZag);
' PregledSerijskihBrojeva gives table 0, the numbers of the kind (iNacin - 1) still in the warehouse (sklad_OdobrenjeID, for a
' transfer saSklad: in minus out per article and number, of the article zaSifru when one is sent), and table 1, the header's own
' numbers (zagID) with their line (SB_STAID); PregledSerijskihBrojevaZaPrijenosnice the same for a transfer.
Partial Public Class Store

    ''' <summary>The answer of a serial-number operation, or Nothing for any other operation.</summary>
    Private Function SerijskiBrojevi(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudRM" OrElse Not {"PopulateGridStaSerBr_Lokacija", "PopulateGridStaSerBr_LokacijaDvaZag", "Serijski_Snimi_DT_ZagID", "Serijski_Snimi_SamoPrijenosnice_DT",
                                                 "PregledSerijskihBrojeva", "PregledSerijskihBrojevaZaPrijenosnice"}.Contains(op.Name) Then Return Nothing
        Dim prijenos = op.Name.Contains("Prijenosnice") OrElse op.Name.EndsWith("DvaZag")
        Dim tekst = Function(r As DataRow, k As String) If(r.Table.Columns.Contains(k), Convert.ToString(r(k)), "")
        Dim broj = Function(r As DataRow, k As String) If(Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)) OrElse Convert.ToString(r(k)) = "", 0D, Convert.ToDecimal(r(k), Globalization.CultureInfo.InvariantCulture))
        Dim rok = Function(r As DataRow) If(tekst(r, "SB_ROK") = "", DBNull.Value, r("SB_ROK"))
        SyncLock _lock
            Select Case op.Name
                Case "PopulateGridStaSerBr_Lokacija", "PopulateGridStaSerBr_LokacijaDvaZag"
                    Dim sta = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta")
                    Dim t = sta.Clone() : t.TableName = "Stavke"
                    For Each k In {"ART_NAZIV", "ART_JM"}
                        If Not t.Columns.Contains(k) Then t.Columns.Add(k)
                    Next
                    If prijenos Then t.Columns.Add("RMS_ID2", GetType(Integer))
                    For Each s In sta.Rows.Cast(Of DataRow)().Where(Function(r) tekst(r, "RMZ_ID") = Convert.ToString(ulaz(If(prijenos, "OtacZagID", "ZagID"))))
                        t.ImportRow(s)
                        Dim a = Red(firma, "Artikli", "ART_SIFRA", s("RMS_SIFRA"))
                        If a IsNot Nothing Then t.Rows(t.Rows.Count - 1)("ART_NAZIV") = tekst(a, "ART_NAZIV") : t.Rows(t.Rows.Count - 1)("ART_JM") = tekst(a, "ART_JM")
                        Dim izlazna = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) prijenos AndAlso tekst(r, "RMZ_ID") = Convert.ToString(ulaz("ZagID")) AndAlso tekst(r, "RMS_OTACID") = tekst(s, "RMS_ID"))
                        If izlazna IsNot Nothing Then t.Rows(t.Rows.Count - 1)("RMS_ID2") = izlazna("RMS_ID")
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", t}, {"sMessage", ""}})
                Case "Serijski_Snimi_DT_ZagID", "Serijski_Snimi_SamoPrijenosnice_DT"
                    Dim poslano = CType(ulaz("DS"), DataSet).Tables(0)
                    Dim cuvano = Kept(firma, "SerBr", True)
                    If cuvano.Tables.Count = 0 Then cuvano.Tables.Add(poslano.Clone())
                    Dim t = cuvano.Tables(0)
                    Dim zaglavlja = Convert.ToString(If(prijenos, ulaz("PolazniZag") & "," & ulaz("DolazniZag"), ulaz("Zags"))).Split(","c).Select(Function(x) x.Trim()).ToList()
                    For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) zaglavlja.Contains(tekst(x, "SB_ZAGID")) AndAlso tekst(x, "SB_TIP") = Convert.ToString(ulaz("iTip"))).ToList()
                        t.Rows.Remove(r)
                    Next
                    For Each r As DataRow In poslano.Rows
                        ' By name: the numbers kept before (a seed) may have fewer columns or another order.
                        Dim n = t.NewRow()
                        For Each c As DataColumn In poslano.Columns
                            If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                            n(c.ColumnName) = r(c)
                        Next
                        t.Rows.Add(n)
                        If broj(n, "SB_ID") <= 0 Then n("SB_ID") = t.Rows.Cast(Of DataRow)().Select(Function(x) CInt(broj(x, "SB_ID"))).Max() + 1
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case Else
                    Dim ds As New DataSet("SerBr")
                    Dim skladiste = ds.Tables.Add("UlaziSerBr"), dokument = ds.Tables.Add("TekuciIzlazi")
                    For Each k In {"RMS_SIFRA", "SB_SERBR", "SB_GARANCIJAMJESECI", "SB_CT", "SB_STANJE", "SB_ROK"}
                        skladiste.Columns.Add(k, If(k = "SB_STANJE", GetType(Decimal), If(k = "SB_ROK", GetType(Date), GetType(String))))
                    Next
                    For Each k In {"SB_ID", "SB_SERBR", "SB_GARANCIJAMJESECI", "SB_CT", "SB_STANJE", "SB_STAID", "SB_ROK"}
                        dokument.Columns.Add(k, If(k = "SB_STANJE", GetType(Decimal), If(k = "SB_ROK", GetType(Date), If(k = "SB_ID" OrElse k = "SB_STAID", GetType(Integer), GetType(String)))))
                    Next
                    Dim tip = CStr(CInt(ulaz("iNacin")) - 1), sifra = Convert.ToString(ulaz("zaSifru"))
                    Dim cuvano = Kept(firma, "SerBr", False)
                    Dim redovi = If(cuvano Is Nothing OrElse cuvano.Tables.Count = 0, New List(Of DataRow), cuvano.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) tekst(x, "SB_TIP") = tip).ToList())
                    For Each g In redovi.Where(Function(x) tekst(x, "SB_SKLAD") = Convert.ToString(ulaz(If(prijenos, "saSklad", "sklad_OdobrenjeID"))) AndAlso (sifra = "" OrElse tekst(x, "SB_SIFRA") = sifra)).
                                         GroupBy(Function(x) tekst(x, "SB_SIFRA") & "|" & tekst(x, "SB_SERBR")).OrderBy(Function(x) x.Key)
                        Dim stanje = g.Sum(Function(x) broj(x, "SB_ULAZ") - broj(x, "SB_IZLAZ"))
                        If stanje > 0 Then skladiste.Rows.Add(tekst(g.First(), "SB_SIFRA"), tekst(g.First(), "SB_SERBR"), tekst(g.First(), "SB_GARANCIJAMJESECI"), tekst(g.First(), "SB_CT"), stanje, rok(g.First()))
                    Next
                    For Each r In redovi.Where(Function(x) tekst(x, "SB_ZAGID") = Convert.ToString(ulaz("zagID")))
                        dokument.Rows.Add(CInt(broj(r, "SB_ID")), tekst(r, "SB_SERBR"), tekst(r, "SB_GARANCIJAMJESECI"), tekst(r, "SB_CT"), broj(r, "SB_ULAZ") + broj(r, "SB_IZLAZ"), CInt(broj(r, "SB_STAID")), rok(r))
                    Next
                    If prijenos Then Return New Dictionary(Of String, Object) From {{"", ds}}
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"returnDS", ds}, {"sMessage", ""}})
            End Select
        End SyncLock
    End Function

End Class
