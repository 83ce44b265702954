''' <summary>
''' FEFO method 3 (GetFirma.PracenjeFEFO = 3): an article tracked by expiry date gets an
''' 11-character code, its 5-character code followed by the expiry date as six digits, year,
''' month and day (yyMMdd, the order of an expiry date on a GS1 label, which the callers read the
''' code as).
''' </summary>
Public Class clsFEFO3

    Private Const FormatRoka As String = "yyMMdd"

    ''' <summary>
    ''' The expiry date carried in an 11-character code; Nothing when the code carries none.
    ''' </summary>
    Friend Shared Function GetDateFromString(ByVal Sifra As String) As Date
        Dim Rok As Date = Nothing
        If Sifra IsNot Nothing AndAlso Sifra.Length = 11 Then
            Date.TryParseExact(Sifra.Substring(5, 6), FormatRoka, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Rok)
        End If
        Return Rok
    End Function

    ''' <summary>
    ''' The same date as text in the short date format (the RMS_ROK columns and P32_RMS_ROK are
    ''' strings); an empty string when the code carries no date.
    ''' </summary>
    Friend Shared Function GetDateFromStringAsFormatString(ByVal Sifra As String) As String
        Dim Rok As Date = GetDateFromString(Sifra)
        If Rok = Nothing Then Return ""
        Return Rok.ToShortDateString
    End Function

    ''' <summary>
    ''' The 11-character code of an article (its first 5 characters) with the given expiry date.
    ''' </summary>
    Friend Shared Function SetDateToSifra(ByVal Sifra As String, ByVal Rok As Date) As String
        Dim Osnovna As String = Sifra
        If Osnovna.Length > 5 Then Osnovna = Osnovna.Substring(0, 5)
        Return Osnovna & Rok.ToString(FormatRoka, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Status of an expiry-dated item on a document: 0 the item is within its date, 1 it is past
    ''' its date on the accompanying document's date (the user may confirm it), 2 it is past its
    ''' date on the document date. VrstaDokumenta is the kind of document by its first digit (5
    ''' transfer, 6 receipt), as the callers pass it.
    ''' </summary>
    Friend Shared Function StatusStavke(ByVal Sifra As String, ByVal DatDok As Date, ByVal DatPrateci As Date, ByVal Rok As Date, ByVal VrstaDokumenta As Integer) As Integer
        If Rok.Date < DatDok.Date Then Return 2
        If DatPrateci <> Nothing AndAlso Rok.Date < DatPrateci.Date Then Return 1
        Return 0
    End Function

End Class
