' Stand-in cloud server: the periodic inventories, worked out from the goods documents kept in Roba.vb (family "Robno",
' tblRMZag / tblRMSta). InventuraPeriodicna_Nova (Roba.vb) keeps a periodic inventory as a header of kind 0 with a
' line per code; the list (PopulateGridInvPeriodicneZag: those of the warehouse and year), the years that have one
' (PopulateCBOGodinaInvPeriodicne) and the lines (PopulateGridInvPeriodicneSta: per code the previous stock (the
' previous periodic inventory's counted quantity, else the stock before the year), the calculations' inputs, the
' invoices' outputs, the other documents' inputs and outputs after it up to the inventory's day, the book stock from
' them, the counted quantity, the retail price of the warehouse's price list and the counted value); the save of the
' counted quantities (InventuraPeriodicna_SnimiSve) keeps them on the lines. The deletes remove an inventory (of its number,
' day and warehouse: InventuraPeriodicna_BrisiZag) with its lines, or one line of its id (InventuraPeriodicna_BrisiSta).
Partial Public Class Store

    ''' <summary>The answer of a periodic-inventory operation, or Nothing for any other operation.</summary>
    Private Function Inventure(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"PopulateGridInvPeriodicneZag", "PopulateGridInvPeriodicneSta", "PopulateCBOGodinaInvPeriodicne", "InventuraPeriodicna_SnimiSve", "InventuraPeriodicna_BrisiZag", "InventuraPeriodicna_BrisiSta"}.Contains(op.Name) Then Return Nothing
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(robno, "tblRMZag")
            Dim sta = RobnaTabela(robno, "tblRMSta")
            Dim polje = Function(r As DataRow, k As String) If(r IsNot Nothing AndAlso r.Table.Columns.Contains(k), r(k), DBNull.Value)
            Dim broj = Function(r As DataRow, k As String) If(IsDBNull(polje(r, k)), 0D, Convert.ToDecimal(polje(r, k)))
            Dim datum = Function(z As DataRow) If(IsDBNull(polje(z, "RMZ_DATDOK")), Date.MinValue, CDate(z("RMZ_DATDOK")).Date)
            ' The periodic inventories: the headers of kind 0 (InventuraPeriodicna_Nova).
            Dim periodicne = zag.Rows.Cast(Of DataRow)().Where(Function(z) Convert.ToString(polje(z, "RMZ_VD")) = "0").ToList()
            If Not sta.Columns.Contains("INV_STANJE") Then sta.Columns.Add("INV_STANJE", GetType(Decimal))
            Select Case op.Name
                Case "InventuraPeriodicna_SnimiSve"
                    For Each r As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        Dim s = sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(0)) = Convert.ToString(r("INV_ID")))
                        If s IsNot Nothing Then s("INV_STANJE") = If(IsDBNull(r("INV_STANJE")), 0D, Convert.ToDecimal(r("INV_STANJE")))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "InventuraPeriodicna_BrisiZag"
                    For Each z In periodicne.Where(Function(x) Convert.ToString(x("RMZ_DOK")) = Convert.ToString(ulaz("Dok")) AndAlso datum(x) = CDate(ulaz("DatDok")).Date AndAlso
                                                       Convert.ToString(x("RMZ_SKLADISTE")) = Convert.ToString(ulaz("Skladiste")))
                        For Each s In sta.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(z("RMZ_ID"))).ToList()
                            sta.Rows.Remove(s)
                        Next
                        zag.Rows.Remove(z)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "InventuraPeriodicna_BrisiSta"
                    Dim ids = periodicne.Select(Function(z) Convert.ToString(z("RMZ_ID"))).ToList()
                    For Each s In sta.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x(0)) = Convert.ToString(ulaz("ID")) AndAlso ids.Contains(Convert.ToString(x("RMZ_ID")))).ToList()
                        sta.Rows.Remove(s)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "PopulateCBOGodinaInvPeriodicne"
                    Dim t As New DataTable("Godine")
                    t.Columns.Add("DD", GetType(String)) : t.Columns.Add("Naziv", GetType(String))
                    For Each g In periodicne.Select(Function(z) datum(z).Year).Distinct().OrderByDescending(Function(x) x)
                        t.Rows.Add(CStr(g), CStr(g))
                    Next
                    Dim ds As New DataSet("Godine")
                    ds.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", ds}}
            End Select
            Dim skladiste = Convert.ToString(ulaz("Skladiste"))
            Dim iz = periodicne.Where(Function(z) Convert.ToString(z("RMZ_SKLADISTE")) = skladiste)
            Dim tabela As New DataTable("Inventure")
            For Each k In {"INV_ID", "INV_SKLADISTE"}
                tabela.Columns.Add(k, GetType(Integer))
            Next
            tabela.Columns.Add("INV_DOK", GetType(String)) : tabela.Columns.Add("INV_DATDOK", GetType(Date))
            If op.Name = "PopulateGridInvPeriodicneZag" Then
                For Each z In iz.Where(Function(x) datum(x).Year = CInt(ulaz("Godina"))).OrderBy(Function(x) datum(x)).ThenBy(Function(x) CInt(x("RMZ_ID")))
                    tabela.Rows.Add(z("RMZ_ID"), z("RMZ_SKLADISTE"), z("RMZ_DOK"), z("RMZ_DATDOK"))
                Next
            Else
                Dim h = iz.FirstOrDefault(Function(x) Convert.ToString(x("RMZ_DOK")) = Convert.ToString(ulaz("Dok")) AndAlso datum(x) = CDate(ulaz("DatDok")).Date)
                For Each k In {"INV_SIFRA", "ART_KATBR", "ART_NAZIV", "ART_JM", "ART_GRUPA"}
                    tabela.Columns.Add(k, GetType(String))
                Next
                For Each k In {"INV_PRETHODNOSTANJE", "INV_ULAZ", "INV_IZLAZ", "INV_OSTALIULAZ", "INV_OSTALIIZLAZ", "INV_KNJIGSTANJE", "INV_STANJE", "MPC", "INV_SALDO", "INV_Razlike", "INV_RazlikeSaldo"}
                    tabela.Columns.Add(k, GetType(Decimal))
                Next
                If h IsNot Nothing Then
                    Dim dan = datum(h)
                    ' The previous periodic inventory of the warehouse: its counted quantities start the period, else the stock before the year.
                    Dim prethodna = iz.Where(Function(x) datum(x) < dan).OrderByDescending(Function(x) datum(x)).ThenByDescending(Function(x) CInt(x("RMZ_ID"))).FirstOrDefault()
                    Dim od = If(prethodna Is Nothing, New Date(dan.Year, 1, 1), datum(prethodna).AddDays(1))
                    Dim zaglavlja = zag.Rows.Cast(Of DataRow)().Where(Function(z) Convert.ToString(z("RMZ_SKLADISTE")) = skladiste AndAlso Not IsDBNull(polje(z, "RMZ_VD")) AndAlso
                                                                          CInt(z("RMZ_VD")) <> 0 AndAlso CInt(z("RMZ_VD")) \ 10 <> 3).ToDictionary(Function(z) Convert.ToString(z("RMZ_ID")))
                    Dim kretanja = sta.Rows.Cast(Of DataRow)().Where(Function(s) zaglavlja.ContainsKey(Convert.ToString(s("RMZ_ID")))).ToList()
                    Dim vrsta = Function(s As DataRow) CInt(zaglavlja(Convert.ToString(s("RMZ_ID")))("RMZ_VD")) \ 10
                    Dim dana = Function(s As DataRow) datum(zaglavlja(Convert.ToString(s("RMZ_ID"))))
                    Dim artikli = Redovi(Kept(firma, "Artikli", False))
                    Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                    For Each s In sta.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(h("RMZ_ID"))).OrderBy(Function(x) CInt(x(0)))
                        Dim sifra = Convert.ToString(s("RMS_SIFRA"))
                        Dim a = artikli.FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = sifra)
                        Dim c = cijene.FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = skladiste AndAlso Convert.ToString(x("SKC_SIFRA")) = sifra)
                        Dim svoje = kretanja.Where(Function(x) Convert.ToString(x("RMS_SIFRA")) = sifra).ToList()
                        Dim prethodno As Decimal
                        If prethodna Is Nothing Then
                            prethodno = svoje.Where(Function(x) dana(x) < od).Sum(Function(x) broj(x, "RMS_ULAZ") - broj(x, "RMS_IZLAZ"))
                        Else
                            prethodno = broj(sta.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(prethodna("RMZ_ID")) AndAlso Convert.ToString(x("RMS_SIFRA")) = sifra), "INV_STANJE")
                        End If
                        Dim period = svoje.Where(Function(x) dana(x) >= od AndAlso dana(x) <= dan).ToList()
                        Dim ulazi = period.Where(Function(x) vrsta(x) = 6).Sum(Function(x) broj(x, "RMS_ULAZ")), ostaliUlazi = period.Where(Function(x) vrsta(x) <> 6).Sum(Function(x) broj(x, "RMS_ULAZ"))
                        Dim izlazi = period.Where(Function(x) vrsta(x) = 2).Sum(Function(x) broj(x, "RMS_IZLAZ")), ostaliIzlazi = period.Where(Function(x) vrsta(x) <> 2).Sum(Function(x) broj(x, "RMS_IZLAZ"))
                        Dim stanje = broj(s, "INV_STANJE"), mpc = broj(c, "SKC_CIJENASA")
                        tabela.Rows.Add(s(0), h("RMZ_SKLADISTE"), h("RMZ_DOK"), h("RMZ_DATDOK"), sifra, polje(a, "ART_KATBR"), polje(a, "ART_NAZIV"), polje(a, "ART_JM"), polje(a, "ART_GRUPA"),
                                        prethodno, ulazi, izlazi, ostaliUlazi, ostaliIzlazi, prethodno + ulazi + ostaliUlazi - izlazi - ostaliIzlazi, stanje, mpc, Math.Round(stanje * mpc, 2), 0D, 0D)
                    Next
                End If
            End If
            Dim paket As New DataSet("Inventure")
            paket.Tables.Add(tabela)
            Dim ms As New IO.MemoryStream()
            paket.WriteXml(ms, XmlWriteMode.WriteSchema)
            Return Odgovor(op, New Dictionary(Of String, Object) From {{"ImeFajla", ""}, {"Bajtovi", ms.ToArray()}, {"IsZip", False}})
        End SyncLock
    End Function

End Class
