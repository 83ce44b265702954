Imports LineWin

' The program's own helper and cache classes (issue 8): one rule each, through the program's code.
Public Class ClassTests

    Private Shared Function Stavke() As DataTable
        Dim dt As New DataTable("Faktura")
        dt.Columns.Add("TIP_PRIMAOCA", GetType(String))
        dt.Columns.Add("KOL", GetType(Decimal))
        dt.Columns.Add("IZNOSSA", GetType(Decimal))
        dt.Rows.Add("PRAVNO", 2D, 10D)
        dt.Rows.Add("FIZICKO", 1D, 4D)
        dt.Rows.Add("PRAVNO", 3D, 5D)
        dt.Rows.Add("FIZICKO", 5D, 1D)
        Return dt
    End Function

    <Fact>
    Public Sub GroupBySumsEachGroupIntoOneRowUnderItsAlias()
        Dim dt As DataTable = New DataSetHelper().SelectGroupByInto("Tipovi", Stavke(), "TIP_PRIMAOCA,SUM(KOL) K,SUM(IZNOSSA) IZNOSSA", "KOL > 1", "TIP_PRIMAOCA")
        Assert.Equal("Tipovi", dt.TableName)
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal("FIZICKO", dt.Rows(0)("TIP_PRIMAOCA"))
        Assert.Equal(5D, dt.Rows(0)("K"))
        Assert.Equal("PRAVNO", dt.Rows(1)("TIP_PRIMAOCA"))
        Assert.Equal(5D, dt.Rows(1)("K"))
        Assert.Equal(15D, dt.Rows(1)("IZNOSSA"))
    End Sub

    <Fact>
    Public Sub SelectIntoCopiesTheFilteredRowsInSortOrder()
        Dim dt As DataTable = New DataSetHelper().SelectInto("PrometFakturaDT", Stavke(), "", "TIP_PRIMAOCA = 'PRAVNO'", "KOL DESC")
        Assert.Equal(3, dt.Columns.Count)
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(3D, dt.Rows(0)("KOL"))
    End Sub

End Class
