' Extends String with a check that the text parses as a Decimal.
Imports System.Runtime.CompilerServices

Module ModulExtenzija
    <Extension()>
    Function IsValidDecimal(s As String) As Boolean
        Dim value As Decimal
        Return Decimal.TryParse(s, value)
    End Function

End Module
