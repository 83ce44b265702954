' Members of CjenDobavNewImportF that its code uses but does not declare.

Partial Public Class CjenDobavNewImportF

    ''' <summary>The text cut to at most duzina characters (the column limit of the price list).</summary>
    Private Function YXKrati(ByVal tekst As String, ByVal duzina As Integer) As String
        If tekst Is Nothing Then Return String.Empty
        If tekst.Length > duzina Then Return tekst.Substring(0, duzina)
        Return tekst
    End Function

End Class
