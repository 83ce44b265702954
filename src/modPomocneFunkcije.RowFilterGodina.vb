' Pomocne funkcije za filtere nad kesiranim tablicama.
Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Uslov RowFiltera (DataView/Select) da je datum u koloni u zadanoj godini:
    ''' "(Kolona &gt;= #01/01/2024# AND Kolona &lt; #01/01/2025#)".
    ''' </summary>
    Friend Function RowFilterGodina(ByVal Kolona As String, ByVal Godina As Short) As String
        Return String.Format(Globalization.CultureInfo.InvariantCulture, "({0} >= #01/01/{1:0000}# AND {0} < #01/01/{2:0000}#)", Kolona, Godina, Godina + 1)
    End Function

End Module
