' Stand-in cloud server: the calculations', transfers', inventories' and prices' reports, checks and actions.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Robno2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Return Nothing
    End Function

End Class
