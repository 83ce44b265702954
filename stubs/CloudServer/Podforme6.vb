' Stand-in cloud server: the answers of the wholesale invoice screen's sub-dialogs, worked out from the kept rows.
' The output check (FaktureKontrolaIzlaza) and the pro-formas' status dialog: PromjeniStatusPredracuna keeps the status
' sent as the kept header's RMZ_ISPORUKA_STATUS (the column the status dialog sets on its caller's rows).
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme6(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "PromjeniStatusPredracuna"
                SyncLock _lock
                    Dim zag = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
                    For Each r In zag.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_ID") = Convert.ToString(ulaz("ZagID")))
                        r("RMZ_ISPORUKA_STATUS") = CShort(ulaz("status"))
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
        End Select
        Return Nothing
    End Function

End Class
