' Stand-in cloud server: the invoices', orders' and deliveries' prints, checks and actions.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Fakture(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Return Nothing
    End Function

End Class
