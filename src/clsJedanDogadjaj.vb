''' <summary>
''' Plain data holder pairing a Nalog string with an UkupnoNaloga count.
''' </summary>
Public Class clsJedanDogadjaj

    Public Property Nalog As String
    Public Property UkupnoNaloga As Integer

End Class
