' Stand-in cloud server: the hotel's, real estate's, contracts' and travel orders' prints and lists.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Hotel2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Return Nothing
    End Function

End Class
