' Stand-in cloud server: the File Maker import (CloudAlati Servis_Import_FileMaker, ALImportFileMaker). The sheet comes as
' DataSet "DSS" table "ExportPodataka" with the columns the form's help names; rows of one Docnumber and Doctype are one
' document, a line each. Doctype 0 is kept as a service invoice (kind 21, warehouse 1, as FUFaktureForm keeps it: Robno
' tblRMZag/tblRMSta, line amounts as its wholesale calculation: net = quantity x Pricewovat less Discount percent, VAT =
' net x Tax percent), with its first row's Cash and Creditcard as payments (FaktureNPUplate, as FaktureNP_SnimiNP keeps
' them); Doctype 1 as an incoming invoice (UF_Snimi's family UF: Docnumber its invoice number, the lines' net, the gross
' and VAT). The header's partner, dates and payments are its first row's; Relationdoc is named by nothing that is kept.
' A Doctype other than 0/1 or a date that does not read is answered with a text naming the line, and nothing is kept.
Imports System.Globalization

Partial Public Class Store

    ''' <summary>The answer of Servis_Import_FileMaker, or Nothing for any other operation.</summary>
    Private Function ImportFileMaker(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name <> "Servis_Import_FileMaker" Then Return Nothing
        Dim t = CType(ulaz("DS"), DataSet).Tables("ExportPodataka")
        Dim polje = Function(r As DataRow, k As String) If(t.Columns.Contains(k), Convert.ToString(r(k)).Trim(), "")
        Dim broj = Function(r As DataRow, k As String, pretpostavka As Decimal) As Decimal
                       Dim d As Decimal
                       If Decimal.TryParse(polje(r, k), NumberStyles.Any, CultureInfo.CurrentCulture, d) OrElse Decimal.TryParse(polje(r, k), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
                       Return pretpostavka
                   End Function
        Dim datum = Function(s As String) As Date?
                        Dim d As Date
                        If Date.TryParseExact(s, {"dd.MM.yyyy", "d.M.yyyy", "dd.MM.yyyy HH:mm:ss", "yyyy-MM-dd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d.Date
                        Dim oa As Double
                        If Double.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, oa) Then Return Date.FromOADate(oa).Date
                        Return Nothing
                    End Function
        Dim greske As String = ""
        For i = 0 To t.Rows.Count - 1
            If polje(t.Rows(i), "Doctype") <> "0" AndAlso polje(t.Rows(i), "Doctype") <> "1" Then greske &= " - nepoznat Doctype u liniji " & (i + 2) & vbCrLf
            For Each k In {"Docdate", "Docduedate"}
                If Not datum(polje(t.Rows(i), k)).HasValue Then greske &= " - neispravan " & k & " u liniji " & (i + 2) & vbCrLf
            Next
        Next
        If greske <> "" Then Return New Dictionary(Of String, Object) From {{"", "Import File Maker: " & vbCrLf & greske}}
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(ds, "tblRMZag"), sta = RobnaTabela(ds, "tblRMSta")
            Dim postavi = Sub(r As DataRow, k As String, v As Object)
                              If r.Table.Columns.Contains(k) Then r(k) = Convert.ChangeType(v, r.Table.Columns(k).DataType, CultureInfo.InvariantCulture)
                          End Sub
            For Each grupa In t.Rows.Cast(Of DataRow)().GroupBy(Function(r) polje(r, "Doctype") & "|" & polje(r, "Docnumber"))
                Dim prvi = grupa.First()
                Dim partner = polje(prvi, "Customercode")
                ' Each line: code, quantity, net and gross price, discount percent and its amount, VAT percent, net, VAT, gross.
                Dim stavke = grupa.Select(Function(r)
                                                 Dim kol = broj(r, "Quantity", 1D)
                                                 Dim bez = Math.Round(kol * broj(r, "Pricewovat", 0D), 2)
                                                 Dim popust = Math.Round(bez * broj(r, "Discount", 0D) / 100D, 2)
                                                 Dim porez = Math.Round((bez - popust) * broj(r, "Tax", 0D) / 100D, 2)
                                                 Return New With {.Red = r, .Kol = kol, .Popust = popust, .Neto = bez - popust, .Porez = porez}
                                             End Function).ToList()
                If polje(prvi, "Doctype") = "1" Then
                    Dim dsSta As New DataSet("UlazneFakture")
                    Dim s = dsSta.Tables.Add("Stavke")
                    s.Columns.Add("RMS_ID", GetType(Integer)) : s.Columns.Add("SIFRA") : s.Columns.Add("KOL", GetType(Decimal)) : s.Columns.Add("NAZIV") : s.Columns.Add("IZNOS", GetType(Decimal))
                    For Each x In stavke
                        s.Rows.Add(-1, polje(x.Red, "Servicecode"), x.Kol, Tekst(Red(firma, "Artikli", "ART_SIFRA", polje(x.Red, "Servicecode")), "ART_NAZIV"), x.Neto)
                    Next
                    SnimiUlaznuFakturu(firma, New Dictionary(Of String, Object) From {
                        {"ZagID", -1}, {"DokBrojKalk", ""}, {"DatDok", datum(polje(prvi, "Docdate")).Value}, {"PomDok", polje(prvi, "Docnumber")}, {"Partner", partner},
                        {"IznosSAPDV", stavke.Sum(Function(x) x.Neto + x.Porez)}, {"PDVDa", stavke.Sum(Function(x) x.Porez)}, {"PDVNe", 0D}, {"ObrJed", ""},
                        {"DPO", datum(polje(prvi, "Docduedate")).Value}, {"Oznaka", ""}, {"Narudzba", ""}, {"DSSTA", dsSta}})
                    Continue For
                End If
                Dim z = zag.NewRow()
                Dim id = NajveciId(ds) + 1
                For Each p In {({"RMZ_ID", id}), ({"RMZ_SKLADISTE", 1}), ({"RMZ_DOK", polje(prvi, "Docnumber")}), ({"RMZ_DATDOK", datum(polje(prvi, "Docdate")).Value}),
                               ({"RMZ_DPO", datum(polje(prvi, "Docduedate")).Value}), ({"RMZ_VD", 21}), ({"RMZ_PARTNER", partner}),
                               ({"PARTNERNAZIV", Tekst(Red(firma, "Partneri", "P_SIFRA", partner), "P_NAZIV")}), ({"RMZ_OTAC_ID", 0}), ({"RMZ_KNJIZENO", 0}), ({"RMZ_ISPORUKA_STATUS", 0})}
                    postavi(z, CStr(p(0)), p(1))
                Next
                zag.Rows.Add(z)
                For Each x In stavke
                    Dim artikal = Red(firma, "Artikli", "ART_SIFRA", polje(x.Red, "Servicecode"))
                    Dim n = sta.NewRow()
                    For Each p In {({"RMS_ID", NajveciId(ds) + 1}), ({"RMZ_ID", id}), ({"RMS_SIFRA", polje(x.Red, "Servicecode")}), ({"ART_NAZIV", Tekst(artikal, "ART_NAZIV")}),
                                   ({"ART_JM", Tekst(artikal, "ART_JM")}), ({"RMS_TARIFA", Tekst(artikal, "ART_TARIFA")}), ({"RMS_ULAZ", 0D}), ({"RMS_IZLAZ", x.Kol}),
                                   ({"RMS_VPC", broj(x.Red, "Pricewovat", 0D)}), ({"RMS_MPC", broj(x.Red, "Pricewithvat", 0D)}), ({"RMS_POPUSTPOS", broj(x.Red, "Discount", 0D)}),
                                   ({"RMS_POPUSTV", x.Popust}), ({"RMS_POREZPOS", broj(x.Red, "Tax", 0D)}), ({"RMS_POREZ", If(x.Kol = 0D, 0D, x.Porez / x.Kol)}),
                                   ({"RMS_IZLAZVPV", x.Neto}), ({"RMS_IZLAZPOREZV", x.Porez}), ({"RMS_IZLAZMPV", x.Neto + x.Porez}), ({"RMS_DODATNIOPIS", polje(x.Red, "Remarks")})}
                        postavi(n, CStr(p(0)), p(1))
                    Next
                    sta.Rows.Add(n)
                Next
                Dim uplate = Kept(firma, "FaktureNPUplate", True)
                If uplate.Tables.Count = 0 Then uplate.Tables.Add("Uplate").Columns.Add("ZagID", GetType(Integer)) : uplate.Tables(0).Columns.Add("RMZ_UPLATA", GetType(Decimal))
                For Each k In {"Cash", "Creditcard"}
                    If broj(prvi, k, 0D) <> 0D Then uplate.Tables(0).Rows.Add(id, broj(prvi, k, 0D))
                Next
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

End Class
