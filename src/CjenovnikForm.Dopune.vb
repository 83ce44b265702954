' Members of CjenovnikForm that its code uses but none of its pieces declares.

Partial Public Class CjenovnikForm

    ''' <summary>An empty editor value (Nothing, DBNull or empty text) as Nothing, anything else as it is.</summary>
    Private Function PraznoToNothing(ByVal vrijednost As Object) As Object
        If vrijednost Is Nothing OrElse IsDBNull(vrijednost) OrElse vrijednost.ToString = "" Then Return Nothing
        Return vrijednost
    End Function

End Class
