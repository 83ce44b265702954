' Stand-in cloud server: the jobs of screens that no menu opens (JobsBezMenijaTests). The pro-formas to copy
' (CloudRM PopulateGridKopiranjePredracuna) are the kept wholesale pro-formas (kind 31) of the warehouse dated in the
' range, each with its partner's name, its lines' totals and its posted mark; their copy (KopiranjePredracuna_Kreiraj,
' NizZags "id,id") keeps each chosen header, under a new id and dated the new date, with its lines. An invoice's split
' (CloudRM5 CijepanjeDokumneta, StaNiz "id,id") copies its header under a new id and moves the named lines to it.
Partial Public Class Store

    ''' <summary>The answer of a job of a screen no menu opens, or Nothing for any other operation.</summary>
    Private Function BezMenija(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not ((op.Contract = "ICloudRM" AndAlso {"PopulateGridKopiranjePredracuna", "KopiranjePredracuna_Kreiraj"}.Contains(op.Name)) OrElse (op.Contract = "ICloudRM5" AndAlso op.Name = "CijepanjeDokumneta")) Then Return Nothing
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Dim zag = RobnaTabela(ds, "tblRMZag")
            Dim sta = RobnaTabela(ds, "tblRMSta")
            Dim stavke = Function(id As Object) sta.Rows.Cast(Of DataRow)().Where(Function(s) Convert.ToString(s("RMZ_ID")) = Convert.ToString(id)).ToList()
            If op.Name = "CijepanjeDokumneta" Then
                Dim izvor = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("RMZ_ID")) = Convert.ToString(ulaz("ZagID")))
                If izvor Is Nothing Then Return New Dictionary(Of String, Object) From {{"", 0}, {"sMessage", ""}}
                Dim novi = zag.NewRow()
                novi.ItemArray = izvor.ItemArray
                novi("RMZ_ID") = NajveciId(ds) + 1
                zag.Rows.Add(novi)
                Dim niz = CStr(ulaz("StaNiz")).Split(","c).Select(Function(x) x.Trim()).ToList()
                For Each s In stavke(izvor("RMZ_ID")).Where(Function(x) niz.Contains(Convert.ToString(x("RMS_ID"))))
                    s("RMZ_ID") = novi("RMZ_ID")
                Next
                Return New Dictionary(Of String, Object) From {{"", novi("RMZ_ID")}, {"sMessage", ""}}
            End If
            If op.Name = "KopiranjePredracuna_Kreiraj" Then
                For Each id In CStr(ulaz("NizZags")).Split(","c)
                    Dim izvor = zag.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("RMZ_ID")) = id.Trim())
                    If izvor Is Nothing Then Continue For
                    Dim novi = zag.NewRow()
                    novi.ItemArray = izvor.ItemArray
                    novi("RMZ_ID") = NajveciId(ds) + 1
                    novi("RMZ_DATDOK") = ulaz("NoviDatum")
                    zag.Rows.Add(novi)
                    For Each s In stavke(izvor("RMZ_ID"))
                        Dim kopija = sta.NewRow()
                        kopija.ItemArray = s.ItemArray
                        kopija("RMS_ID") = NajveciId(ds) + 1
                        kopija("RMZ_ID") = novi("RMZ_ID")
                        sta.Rows.Add(kopija)
                    Next
                Next
                Return New Dictionary(Of String, Object) From {{"", ""}}
            End If
            Dim od = CDate(ulaz("OdDatuma")).Date, [do] = CDate(ulaz("DoDatuma")).Date
            Dim partneri = Kept(firma, "Partneri", False)
            Dim t = zag.Clone()
            For Each k In {Tuple.Create("PARTNERNAZIV", GetType(String)), Tuple.Create("KNJIZENO", GetType(Boolean)), Tuple.Create("RMS_IZLAZVPV", GetType(Decimal)), Tuple.Create("RMS_IZLAZMPV", GetType(Decimal))}
                If Not t.Columns.Contains(k.Item1) Then t.Columns.Add(k.Item1, k.Item2)
            Next
            For Each r As DataRow In zag.Rows
                If Convert.ToString(r("RMZ_SKLADISTE")) <> Convert.ToString(ulaz("SkladID")) OrElse Convert.ToString(r("RMZ_VD")) <> "31" OrElse IsDBNull(r("RMZ_DATDOK")) Then Continue For
                If CDate(r("RMZ_DATDOK")).Date < od OrElse CDate(r("RMZ_DATDOK")).Date > [do] Then Continue For
                t.ImportRow(r)
                Dim red = t.Rows(t.Rows.Count - 1)
                Dim partner = If(partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(p) Convert.ToString(p("P_SIFRA")) = Convert.ToString(r("RMZ_PARTNER"))))
                If partner IsNot Nothing Then red("PARTNERNAZIV") = partner("P_NAZIV")
                red("KNJIZENO") = r("RMZ_KNJIZENO")
                red("RMS_IZLAZVPV") = stavke(r("RMZ_ID")).Sum(Function(s) If(IsDBNull(s("RMS_IZLAZVPV")), 0D, CDec(s("RMS_IZLAZVPV"))))
                red("RMS_IZLAZMPV") = stavke(r("RMZ_ID")).Sum(Function(s) If(IsDBNull(s("RMS_IZLAZMPV")), 0D, CDec(s("RMS_IZLAZMPV"))))
            Next
            Dim pogled As New DataSet("Robno")
            pogled.Tables.Add(t)
            Return Procitano(op, ulaz, pogled)
        End SyncLock
    End Function

End Class
