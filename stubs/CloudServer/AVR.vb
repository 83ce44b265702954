' Stand-in cloud server: the accruals and deferrals (ALAVRManagerForm, CloudGK AVR_*), worked out from the kept ledger
' lines (family GKStavke). An item is a line that the journal's AVR/PVR menu (GKDnevniForm cm_AVR/cm_PVR, GKSingleForm's
' flex fields) marked: GKM_GALRANIA "AVR" (kind 1) or "PVR" (kind 2), GKM_GALRANIA2 its number of installments ("rate"),
' GKM_PROTUKONTO its counter account. Its amount is the grid's GKM_DUGUJE; RAZGRANICENO is what the postings moved off it
' (the credits of its account linked to it by GKM_VEZNIID), OSTALO the rest. A posting (AVR_Knjizi) makes one order: per
' item with something left and a counter account, one installment (the amount over the installments, the last one the
' rest) credited to the item's account and debited to the counter account (GKSingleForm's counter-account rule: the same
' amount on the other side). A release (AVR_Razduzi) takes the item off the list (kept under AVRRazduzeno). The journal's
' read of one line (LoadStavku), where the AVR/PVR menu's edit starts, and its next order number (GetZadnjiNalog), which the
' posting's order type offers, are answered here from the same kept lines.
Partial Public Class Store

    ''' <summary>The answer of an AVR/PVR operation, or Nothing for any other operation.</summary>
    Private Function AVR(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudGK" OrElse Not (op.Name.StartsWith("AVR_") OrElse op.Name = "LoadStavku" OrElse op.Name = "GetZadnjiNalog") Then Return Nothing
        SyncLock _lock
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            If op.Name = "GetZadnjiNalog" Then
                ' The journal's next order number, which the posting's order type offers (ALAVRManagerForm's, as GKSingleForm's,
                ' LookUpVN_Validating): one more than the largest of the kind in the year, six digits as the program's offline answer.
                Dim broj = 0
                For Each r In gk.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "GKM_VN") = Convert.ToString(ulaz("vrstaNaloga")) AndAlso CDate(x("GKM_DATNALOG")).Year = CInt(ulaz("gUserGodina")))
                    Dim n As Integer
                    If Integer.TryParse(Tekst(r, "GKM_NALOG"), n) Then broj = Math.Max(broj, n)
                Next
                Return New Dictionary(Of String, Object) From {{"", (broj + 1).ToString("000000")}, {"sMessage", ""}}
            End If
            If op.Name = "LoadStavku" Then
                ' The journal's read of one line, where the AVR/PVR menu's edit (GKSingleForm.LoadFields) starts: the kept line of
                ' that id, with VEZNIDOK the document of the line it is linked to (GKM_VEZNIID), which the screen's link label shows.
                Dim t = gk.Clone()
                t.Columns.Add("VEZNIDOK")
                For Each r In gk.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "GKM_ID") = Convert.ToString(ulaz("stavkaID")))
                    t.ImportRow(r)
                    t.Rows(0)("VEZNIDOK") = Tekst(gk.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Tekst(x, "GKM_ID") = Tekst(r, "GKM_VEZNIID")), "GKM_DOK")
                Next
                Return New Dictionary(Of String, Object) From {{"", t}, {"sMessage", ""}}
            End If
            Dim razduzeni = Kept(firma, "AVRRazduzeno", True)
            If razduzeni.Tables.Count = 0 Then razduzeni.Tables.Add("AVRRazduzeno").Columns.Add("GKM_ID", GetType(Integer))
            Dim zatvoreni = razduzeni.Tables(0)
            Select Case op.Name
                Case "AVR_Razduzi"
                    zatvoreni.Rows.Add(CInt(ulaz("ID")))
                    Return New Dictionary(Of String, Object) From {{"", ""}}
                Case "AVR_PopulateGRID", "AVR_Knjizi"
                    Dim oznaka = If(CInt(ulaz(If(op.Name = "AVR_Knjizi", "AVRPVR", "AVR_PVR"))) = 2, "PVR", "AVR")
                    Dim stavke = gk.Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "GKM_GALRANIA").Trim().ToUpper() = oznaka AndAlso
                                                                    Not zatvoreni.Rows.Cast(Of DataRow)().Any(Function(z) CInt(z(0)) = CInt(r("GKM_ID")))).ToList()
                    Dim rasporedi = Function(r As DataRow) gk.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "GKM_VEZNIID") = Tekst(r, "GKM_ID") AndAlso x IsNot r AndAlso Tekst(x, "GKM_KONTO") = Tekst(r, "GKM_KONTO") AndAlso Iznos(x, "GKM_POTRAZUJE") <> 0).ToList()
                    Dim rata = Function(r As DataRow) Math.Max(1, CInt(Val(Tekst(r, "GKM_GALRANIA2"))))
                    If op.Name = "AVR_PopulateGRID" Then
                        Dim t As New DataTable("AVR")
                        For Each k In {"GKM_ID:I", "GKM_KONTO", "GKM_PARTNER", "GKM_DOK", "GKM_DATDOK:T", "GKM_DUGUJE:D", "RAZGRANICENO:D", "OSTALO:D", "GKM_GALRANIA2:I", "GKM_OPIS", "GKM_PROTUKONTO", "GKM_OBRJED"}
                            Dim d = k.Split(":"c)
                            t.Columns.Add(d(0), If(d.Length = 1, GetType(String), If(d(1) = "I", GetType(Integer), If(d(1) = "T", GetType(Date), GetType(Decimal)))))
                        Next
                        For Each r In stavke
                            Dim razgraniceno = rasporedi(r).Sum(Function(x) Iznos(x, "GKM_POTRAZUJE"))
                            t.Rows.Add(r("GKM_ID"), r("GKM_KONTO"), r("GKM_PARTNER"), r("GKM_DOK"), r("GKM_DATDOK"), Iznos(r, "GKM_DUGUJE"), razgraniceno, Iznos(r, "GKM_DUGUJE") - razgraniceno, rata(r), r("GKM_OPIS"), r("GKM_PROTUKONTO"), r("GKM_OBRJED"))
                        Next
                        Dim ds As New DataSet("Grid")
                        ds.Tables.Add(t)
                        Return New Dictionary(Of String, Object) From {{"", ds}}
                    End If
                    ' The rows the screen sent (its grid, filtered or not) name the items; their amounts come from the kept lines.
                    Dim poslani = CType(ulaz("DS"), DataSet).Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Tekst(r, "GKM_ID")).ToList()
                    Dim datum = CDate(ulaz("DATNALOG"))
                    Dim sljedeci = gk.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("GKM_ID"))).DefaultIfEmpty(0).Max()
                    For Each r In stavke.Where(Function(x) poslani.Contains(Tekst(x, "GKM_ID")) AndAlso Tekst(x, "GKM_PROTUKONTO") <> "")
                        Dim dosad = rasporedi(r)
                        Dim ostalo = Iznos(r, "GKM_DUGUJE") - dosad.Sum(Function(x) Iznos(x, "GKM_POTRAZUJE"))
                        If ostalo <= 0 Then Continue For
                        Dim iznosRate = If(dosad.Count + 1 >= rata(r), ostalo, Math.Min(ostalo, Math.Round(Iznos(r, "GKM_DUGUJE") / rata(r), 2)))
                        For Each strana In {({Tekst(r, "GKM_KONTO"), "0", CStr(iznosRate)}), ({Tekst(r, "GKM_PROTUKONTO"), CStr(iznosRate), "0"})}
                            Dim n = gk.NewRow()
                            n.ItemArray = r.ItemArray
                            sljedeci += 1
                            Dim k = Red(firma, "Konta", "K_KONTO", strana(0))
                            n("GKM_ID") = sljedeci : n("GKM_VN") = Convert.ToString(ulaz("VN")) : n("GKM_NALOG") = Convert.ToString(ulaz("Nalog")) : n("GKM_DATNALOG") = datum : n("GKM_GODINA") = CShort(datum.Year)
                            n("GKM_KONTO") = strana(0) : n("K_OPISKONTA") = Tekst(k, "K_OPISKONTA") : n("K_TIPKONTA") = Tekst(k, "K_TIPKONTA") : n("GKM_PROTUKONTO") = "" : n("PROTUKONTO") = ""
                            n("GKM_DATDOK") = datum : n("GKM_DPO") = datum : n("GKM_DUGUJE") = CDec(strana(1)) : n("GKM_POTRAZUJE") = CDec(strana(2)) : n("GKM_SALDO") = CDec(strana(1)) - CDec(strana(2))
                            n("GKM_GALRANIA") = "" : n("GKM_GALRANIA2") = "" : n("GKM_VEZNIID") = r("GKM_ID") : n("GKM_KNJIZENO") = True : n("GKM_DATUM_VRIJEME") = Date.Now
                            n("GKM_PDVKNJIGA") = 0 : n("GKM_PDVOSNOVICAULAZ") = 0D : n("GKM_PDVOSNOVICAIZLAZ") = 0D : n("GKM_PDVIZNOS") = 0D
                            gk.Rows.Add(n)
                        Next
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ""}}
            End Select
        End SyncLock
        Return Nothing
    End Function

End Class
