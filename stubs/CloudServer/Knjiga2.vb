' Stand-in cloud server: more of the ledger's reports, checks and actions.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Knjiga2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Return Nothing
    End Function

End Class
