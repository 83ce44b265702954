' Module functions that the till screens call but no piece of modPomocneFunkcije declares.

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Characters in one printed line of the till's fiscal device: for a DOS printer the third
    ''' field of FiskInG (default 40), as the DOS receipt reads it; for the other fiscal devices 34,
    ''' the width the payment screen uses for fiscal ports. JeLiAB tells a Tring device of sign "AB"
    ''' (Favourite Plus); no width of its own is known for it, so it gets the same width.
    ''' </summary>
    Friend Function SirinaFiskalnogUredjaja_F(ByVal JeLiAB As Boolean) As Short
        If FiskVrstaG <> FiskalniPrinter.DOS Then Return 34
        Dim arrFISK_IN As String() = FiskInG.Split("#"c)
        Dim sirina As Short
        If arrFISK_IN.Length > 2 AndAlso Short.TryParse(arrFISK_IN(2), sirina) Then Return sirina
        Return 40
    End Function

End Module
