' Stand-in cloud server: the general ledger journal's split of a line over the cost units (GKDnevniForm's
' cm_RasporedTroskova -> GKRasporedTroskovaForm, CloudGK.GKRasporedTroskova): the kept line (GKStavke, GKM_ID = ID) is
' split into one line per unit sent (DS: OBRJED, POSTO), each with the amount the dialog shows for it (Iznos x POSTO / 100,
' to 2 places) on the side sent (DP "D" debit, else credit); the first unit keeps the line, the others are copies under the
' next ids. The split marked Storno (isStorno) is not worked out: what it does is named nowhere.
' The journal's reposting rules (btnPreknjizavanje -> GKPreknjizavanje): their list (Preknjizavanje_PopulateGrid) has the
' columns the screen's grid and save name (PRE_ID, PRE_SAKONTA, PRE_NAKONTO, PRE_AKTIVNO) while none is kept, and gives
' only the active ones for Filter 1 (the screen's default filter PRE_AKTIVNO<>0), all for 0; saves and deletes are kept
' as any other family's. The reposting itself (Preknjizavanje_Preknjizi_SaPorukom) is not worked out: named nowhere.
Partial Public Class Store

    ''' <summary>The answer of the journal line's split over the cost units and of the reposting rules' list, or Nothing for any other operation.</summary>
    Private Function Podforme10(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract = "ICloudGK" AndAlso op.Name = "Preknjizavanje_PopulateGrid" Then
            SyncLock _lock
                Dim ds = Kept(firma, "Preknjizavanje", True)
                If ds.Tables.Count = 0 Then ds.Tables.Add("tblPreknjizavanje")
                For Each k In {"PRE_ID", "PRE_SAKONTA", "PRE_NAKONTO", "PRE_AKTIVNO"}
                    If Not ds.Tables(0).Columns.Contains(k) Then ds.Tables(0).Columns.Add(k, If(k = "PRE_ID", GetType(Integer), If(k = "PRE_AKTIVNO", GetType(Boolean), GetType(String))))
                Next
                Dim odgovor = ds.Copy()
                If Convert.ToString(ulaz("Filter")) = "1" Then
                    For Each r In odgovor.Tables(0).Select("PRE_AKTIVNO = False") : r.Delete() : Next
                    odgovor.AcceptChanges()
                End If
                Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
            End SyncLock
        End If
        If op.Contract <> "ICloudGK" OrElse op.Name <> "GKRasporedTroskova" OrElse True.Equals(ulaz("isStorno")) Then Return Nothing
        SyncLock _lock
            Dim gk = Kept(firma, "GKStavke", True).Tables(0)
            Dim linija = gk.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("GKM_ID")) = Convert.ToString(ulaz("ID")))
            If linija Is Nothing Then Return New Dictionary(Of String, Object) From {{"", "Stavka " & Convert.ToString(ulaz("ID")) & " ne postoji"}}
            Dim sljedeci = gk.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("GKM_ID"))).Max()
            Dim iznos = CDec(ulaz("Iznos")), duguje = Convert.ToString(ulaz("DP")) = "D"
            Dim red = linija
            For Each j As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                If red Is Nothing Then
                    red = gk.NewRow() : red.ItemArray = linija.ItemArray
                    sljedeci += 1 : red("GKM_ID") = sljedeci
                    gk.Rows.Add(red)
                End If
                Dim dio = Math.Round(iznos * CDec(j("POSTO")) / 100D, 2)
                red("GKM_OBRJED") = j("OBRJED")
                red("GKM_DUGUJE") = If(duguje, dio, 0D) : red("GKM_POTRAZUJE") = If(duguje, 0D, dio) : red("GKM_SALDO") = If(duguje, dio, -dio)
                red = Nothing
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

End Class
