' Stand-in cloud server: the auxiliary documents (PomocniDokumentiForm). Their headers and lines come as one-row tables
' (PomDok_SnimiZaglavlje / PomDok_SnimiStavku) and are kept as rows of tblPomZag / tblPomSta of the family "PomDok"
' (seed/PomDok.xml: their columns), a new one under a new id; the lists give the headers and a header's lines (ID).
Partial Public Class Store

    ''' <summary>The answer of an auxiliary-document operation, or Nothing for any other operation.</summary>
    Private Function PomocniDokument(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not {"PomDok_SnimiZaglavlje", "PomDok_SnimiStavku", "PomDok_PopulateGridZag", "PomDok_PopulateGridSta"}.Contains(op.Name) Then Return Nothing
        SyncLock _lock
            Dim ds = Kept(firma, "PomDok", True)
            Dim t = ds.Tables(If(op.Name.EndsWith("Zaglavlje") OrElse op.Name.EndsWith("Zag"), "tblPomZag", "tblPomSta"))
            Dim pogled As New DataSet("PomDok")
            Select Case op.Name
                Case "PomDok_SnimiZaglavlje", "PomDok_SnimiStavku"
                    Dim poslan = CType(ulaz("xDT"), DataTable).Rows(0)
                    Dim kljuc = t.Columns(0).ColumnName
                    Dim staro = CInt(poslan(kljuc))
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r(kljuc)) = staro)
                    If red Is Nothing Then
                        red = t.NewRow()
                        t.Rows.Add(red)
                    End If
                    For Each c As DataColumn In t.Columns
                        If poslan.Table.Columns.Contains(c.ColumnName) Then red(c) = poslan(c.ColumnName)
                    Next
                    If staro <= 0 Then red(kljuc) = NajveciId(ds) + 1
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"sMessage", ""}, {"oldID", staro}, {"NewID", red(kljuc)}})
                Case "PomDok_PopulateGridZag"
                    pogled.Tables.Add(t.Copy())
                Case Else
                    Dim k = t.Clone()
                    For Each r In t.Select("PZ_ID = " & CInt(ulaz("ID")))
                        k.ImportRow(r)
                    Next
                    pogled.Tables.Add(k)
            End Select
            Return Procitano(op, ulaz, pogled)
        End SyncLock
    End Function

End Class
