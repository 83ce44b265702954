' Stand-in cloud server: the tills', CRM's and tools' lists, checks and actions.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Kasa(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Return Nothing
    End Function

End Class
