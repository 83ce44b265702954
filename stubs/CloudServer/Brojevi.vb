' Stand-in cloud server: new documents' next numbers. Each is one more than the largest number kept for the same company
' (and warehouse, kind, year or type where the operation names one), in the form its callers show: an article's code
' (CloudArtikli Artikli_DajSljedeciBroj, a Long over the numeric codes), a service order's issue slip (DajMiNoviBrojIzdatnice,
' kept as its order's RMZ_DOKPRATECI), a construction offer (DajMiNoviBrojPonude) and an auxiliary document
' (PomDok_DajNoviBroj) in six digits as their code's defaults ("000001", "000000"), a reversal (DajMiNoviBrojReversa) as a
' plain number (its code shows no form), and the travel orders (PutniNalozi_GetNextNalog, PutniIno_GetNextNalog,
' PutniVozila_I_Teratna_GetNextNalog: Tip 0 cars, 1 lorries) as "0001/" and this year, their code's own fallback.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function NoviBroj(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim u = Function(ime As String) Convert.ToString(ulaz(ime))
        ' A row of the year sent (Godina, or godinaDokumenta) by its date column.
        Dim uGodini = Function(r As DataRow, kolona As String) Not IsDBNull(r(kolona)) AndAlso CDate(r(kolona)).Year = CInt(ulaz(If(ulaz.ContainsKey("Godina"), "Godina", "godinaDokumenta")))
        Dim broj As Object
        Select Case op.Name
            Case "Artikli_DajSljedeciBroj"
                broj = NajveciBroj(firma, "Artikli", "ART_SIFRA", Function(r) True) + 1
            Case "DajMiNoviBrojIzdatnice"
                broj = (NajveciBroj(firma, "Robno", "RMZ_DOKPRATECI", Function(r) Tekst(r, "RMZ_SKLADISTE") = u("skladiste") AndAlso Tekst(r, "RMZ_VD") = u("VD") AndAlso uGodini(r, "RMZ_DATDOK")) + 1).ToString("000000")
            Case "DajMiNoviBrojPonude"
                broj = (NajveciBroj(firma, "Ponude", "PON_BROJ", Function(r) Tekst(r, "PON_SKLADISTE") = u("Skladiste") AndAlso uGodini(r, "PON_DATUM")) + 1).ToString("000000")
            Case "PomDok_DajNoviBroj"
                broj = (NajveciBroj(firma, "PomDok", "PZ_DOK", Function(r) uGodini(r, "PZ_DATDOK")) + 1).ToString("000000")
            Case "DajMiNoviBrojReversa"
                broj = CStr(NajveciBroj(firma, "Reversi", "REZ_DOK", Function(r) Tekst(r, "REZ_SKLADISTE") = u("skladiste") AndAlso uGodini(r, "REZ_DATDOK")) + 1)
            Case "PutniNalozi_GetNextNalog", "PutniIno_GetNextNalog", "PutniVozila_I_Teratna_GetNextNalog"
                Dim porodica = If(op.Name.StartsWith("PutniVozila"), If(u("Tip") = "1", "PutniTeretni", "PutniVozila"), op.Name.Split("_"c)(0))
                Dim kolona = If(porodica = "PutniNalozi", "PN_BROJ", If(porodica = "PutniIno", "PI_BROJ", "PV_BROJ"))
                Dim godina = "/" & Date.Now.Year
                broj = (NajveciBroj(firma, porodica, kolona, Function(r) Tekst(r, kolona).EndsWith(godina)) + 1).ToString("0000") & godina
            Case Else
                Return Nothing
        End Select
        Return New Dictionary(Of String, Object) From {{"", broj}}
    End Function

    ''' <summary>The largest whole number (what stands before a "/") in the column of a kept family's rows that pass; 0 when none.</summary>
    Private Function NajveciBroj(firma As String, porodica As String, kolona As String, uslov As Func(Of DataRow, Boolean)) As Long
        SyncLock _lock
            Dim ds = Kept(firma, porodica, False)
            Dim t = If(ds Is Nothing, Nothing, ds.Tables.Cast(Of DataTable)().FirstOrDefault(Function(x) x.Columns.Contains(kolona)))
            If t Is Nothing Then Return 0
            Dim m As Long = 0
            For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) x.RowState <> DataRowState.Deleted).Where(uslov)
                Dim n As Long
                If Long.TryParse(Tekst(r, kolona).Split("/"c)(0), n) Then m = Math.Max(m, n)
            Next
            Return m
        End SyncLock
    End Function

End Class
