' Members of PotrosackaKarticaUnos that its code uses but does not declare.

Partial Public Class PotrosackaKarticaUnos

    ''' <summary>The card number written in hexadecimal (upper-case digits).</summary>
    Private Function dec2Hex(ByVal broj As Long) As String
        Return Hex(broj)
    End Function

End Class
