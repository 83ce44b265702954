' Checks that colDogadjaji looks keys up regardless of case and refuses a key that repeats an
' existing one in another case.
Imports LineWin

' The keyed collections that the program fills (colDogadjaji and its siblings).
Public Class CollectionTests

    <Fact>
    Public Sub ColDogadjajiFindsByKeyAnyCaseAndRefusesARepeatedKey()
        Dim col As New colDogadjaji()
        col.Add(New clsJedanDogadjaj With {.Nalog = "GK-1", .UkupnoNaloga = 3}, "Nalog1")
        Assert.True(col.Contains("NALOG1"))
        Assert.False(col.Contains("Nalog2"))
        Assert.Equal(3, col("nalog1").UkupnoNaloga)
        ' The refused add throws and leaves the count at one.
        Assert.Throws(Of ArgumentException)(Sub() col.Add(New clsJedanDogadjaj(), "nalog1"))
        Assert.Equal(1, col.Count)
    End Sub

End Class
