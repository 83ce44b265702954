' Stand-in cloud server: the real-estate contracts' Eurostat (price index) entries (RealEurostatForm). The contracts it
' lists are the kept lease contracts (family Ugovori, as RealUgovoriForm saves them); a save keeps one entry (date,
' amount, applied on save) for each contract of its list (NizID, else the focused one, ID) as a row of tblEurostat of
' the family "Eurostat"; a contract's entries are those of its id. The construction norms' look-ups of a material or a
' machine (Norme_GetMat, Norme_GetMas) give its name as the material and machine lists keep it (families Materijal, Masine).
Partial Public Class Store

    ''' <summary>The answer of a Eurostat operation, or Nothing for any other operation.</summary>
    Private Function Servis(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudBuild" AndAlso (op.Name = "Norme_GetMat" OrElse op.Name = "Norme_GetMas") Then
            Dim pre = If(op.Name = "Norme_GetMat", "MAT_", "MAS_")
            SyncLock _lock
                Dim lista = Kept(firma, If(pre = "MAT_", "Materijal", "Masine"), False)
                Dim red = If(lista Is Nothing OrElse lista.Tables.Count = 0, Nothing, lista.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r(pre & "ID")) = Convert.ToString(ulaz("Sifra"))))
                Return New Dictionary(Of String, Object) From {{"", If(red Is Nothing, "", Convert.ToString(red(pre & "NAZIV")))}, {"sMessage", ""}}
            End SyncLock
        End If
        If op.Contract <> "ICloudReal" OrElse Not {"Eurostat_PopulateUgovori", "Eurostat_PopulateEurostat", "EuroStat_Snimi"}.Contains(op.Name) Then Return Nothing
        SyncLock _lock
            Dim ds = Kept(firma, "Eurostat", True)
            If Not ds.Tables.Contains("tblEurostat") Then
                Dim nova = ds.Tables.Add("tblEurostat")
                nova.Columns.Add("EU_ID", GetType(Integer)) : nova.Columns.Add("EU_UGOVORID", GetType(Integer)) : nova.Columns.Add("EU_DATUM", GetType(Date))
                nova.Columns.Add("EU_IZNOS", GetType(Decimal)) : nova.Columns.Add("EU_PRIMJENI", GetType(Boolean))
            End If
            Dim t = ds.Tables("tblEurostat")
            Dim pogled As New DataSet("Eurostat")
            Select Case op.Name
                Case "EuroStat_Snimi"
                    Dim ugovori = Convert.ToString(ulaz("NizID")).Split(","c).Where(Function(s) s <> "").ToList()
                    If ugovori.Count = 0 Then ugovori.Add(CStr(ulaz("ID")))
                    For Each u In ugovori
                        t.Rows.Add(NajveciId(ds) + 1, CInt(u), ulaz("Datum"), ulaz("Iznos"), ulaz("PrimjeniNaSave"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", ugovori.Count}, {"sMessage", ""}}
                Case "Eurostat_PopulateUgovori"
                    Dim u = Kept(firma, "Ugovori", False)
                    pogled.Tables.Add(If(u IsNot Nothing AndAlso u.Tables.Count > 0, u.Tables(0).Copy(), New DataTable("tblUgovori")))
                Case Else
                    Dim k = t.Clone()
                    For Each r In t.Select("EU_UGOVORID = " & CInt(ulaz("UgovoriID")))
                        k.ImportRow(r)
                    Next
                    pogled.Tables.Add(k)
            End Select
            Dim izlaz As New Dictionary(Of String, Object)
            If op.ReturnType IsNot Nothing Then izlaz("") = Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)
            For Each p In op.Params.Where(Function(x) x.IsByRef)
                izlaz(p.Name) = Napravi(p.Type, p.Name, pogled, VrstaOperacije.Citanje, Nothing, ulaz(p.Name))
            Next
            Return izlaz
        End SyncLock
    End Function

End Class
