' Stand-in cloud server: the payment orders' sub-dialogs, worked out from the orders it keeps (Virmani). A new date for the
' chosen orders (Virmani_UpdateDatum) and the company's account as the payer's account of the chosen orders
' (Virmani_UpdateRacun, VI_RAC1 as VirmaniDobavForm fills it): the ids come comma-joined; an empty answer means done.
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme3(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim kolona As String
        Select Case op.Name
            Case "Virmani_UpdateDatum" : kolona = "VI_DATUM"
            Case "Virmani_UpdateRacun" : kolona = "VI_RAC1"
            Case Else : Return Nothing
        End Select
        Dim vrijednost = ulaz(If(kolona = "VI_DATUM", "Datum", "Racun"))
        Dim ids = Convert.ToString(ulaz("NizVirmana")).Split(","c).Select(Function(s) s.Trim()).ToList()
        SyncLock _lock
            Dim ds = Kept(firma, "Virmani", False)
            If ds IsNot Nothing Then
                For Each r As DataRow In ds.Tables(0).Rows
                    If ids.Contains(Convert.ToString(r("VI_VIRMANID"))) Then r(kolona) = vrijednost
                Next
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

End Class
