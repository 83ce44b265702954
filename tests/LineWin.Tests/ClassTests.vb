' Runs the program's helper and cache classes on small in-memory tables built inside each test,
' checking one rule per test. The warehouse and partner tests assign the shared caches
' classSklad.cacheSklad and classPartneri.cachePartneri directly. The lookups then read those
' tables, and the tables stay in the caches after the test.
Imports LineWin

' The program's own helper and cache classes: one rule each, through the program's code.
Public Class ClassTests

    ''' <summary>
    ''' Four invoice lines, two per recipient type, with values chosen so that the filters and sums
    ''' below give distinct results.
    ''' </summary>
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
        ' KOL > 1 drops only the FIZICKO line with KOL 1. FIZICKO then sums to K 5 and IZNOSSA 1,
        ' and PRAVNO to K 2+3=5 and IZNOSSA 10+5=15. The groups come out in TIP_PRIMAOCA order,
        ' FIZICKO first, and SUM(KOL) lands under its alias K.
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
        ' An empty field list copies all three columns. The filter keeps the two PRAVNO lines, and
        ' KOL DESC puts KOL 3 before KOL 2.
        Dim dt As DataTable = New DataSetHelper().SelectInto("PrometFakturaDT", Stavke(), "", "TIP_PRIMAOCA = 'PRAVNO'", "KOL DESC")
        Assert.Equal(3, dt.Columns.Count)
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(3D, dt.Rows(0)("KOL"))
    End Sub

    <Fact>
    Public Sub Fefo3CodeCarriesTheExpiryDateAndTheStatusFollowsTheDocumentDates()
        ' The five-character code grows to eleven characters, and GetDateFromString reads the date
        ' back; a plain code gives Nothing.
        Dim sifra As String = clsFEFO3.SetDateToSifra("12345", New Date(2027, 3, 9))
        Assert.Equal(11, sifra.Length)
        Assert.Equal(New Date(2027, 3, 9), clsFEFO3.GetDateFromString(sifra))
        Assert.Equal(Nothing, clsFEFO3.GetDateFromString("12345"))
        ' Past its date on the document date: blocked; only on the accompanying document's date: asked.
        Assert.Equal(2, clsFEFO3.StatusStavke(sifra, New Date(2027, 3, 10), New Date(2027, 3, 1), New Date(2027, 3, 9), 6))
        Assert.Equal(1, clsFEFO3.StatusStavke(sifra, New Date(2027, 3, 1), New Date(2027, 3, 10), New Date(2027, 3, 9), 6))
        ' Both document dates fall before the 9 March expiry, so the status is 0.
        Assert.Equal(0, clsFEFO3.StatusStavke(sifra, New Date(2027, 3, 1), New Date(2027, 3, 2), New Date(2027, 3, 9), 6))
    End Sub

    <Fact>
    Public Sub CheckMarkSelectionKeepsTheMarkedRowsInOrder()
        Dim dt As New DataTable("Stavke")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Rows.Add(10)
        dt.Rows.Add(20)
        dt.Rows.Add(30)
        Dim grid As New DevExpress.XtraGrid.GridControl()
        Dim view As New DevExpress.XtraGrid.Views.Grid.GridView()
        grid.MainView = view
        grid.DataSource = dt
        Dim sel As New GridCheckMarkSelection(view, False)

        ' Marking row 2 a second time adds no entry, so the count is 2, and the order of marking
        ' puts ID 30 at position 0.
        sel.SelectRow(2, True)
        sel.SelectRow(0, True)
        sel.SelectRow(2, True)
        Assert.Equal(2, sel.SelectedCount)
        Assert.Equal(30, CType(sel.GetSelectedRow(0), DataRowView)("ID"))
        Assert.True(sel.IsRowSelected(0))
        Assert.False(sel.IsRowSelected(1))
        sel.SelectRow(2, False)
        Assert.Equal(1, sel.SelectedCount)
        sel.ClearSelection()
        Assert.Equal(0, sel.SelectedCount)
    End Sub
    <Fact>
    Public Sub YearRowFilterKeepsOnlyThatYearsDates()
        Dim dt As New DataTable("tblGKMaster")
        dt.Columns.Add("GKM_DATNALOG", GetType(Date))
        dt.Rows.Add(New Date(2023, 12, 31))
        dt.Rows.Add(New Date(2024, 1, 1))
        dt.Rows.Add(New Date(2024, 12, 31, 23, 0, 0))
        dt.Rows.Add(New Date(2025, 1, 1))
        ' Only 1 January and 31 December 23:00 of 2024 match, so the filter covers the last day
        ' including its time and leaves out both neighbouring New Year dates.
        Assert.Equal(2, dt.Select(RowFilterGodina("GKM_DATNALOG", 2024)).Length)
    End Sub

    <Fact>
    Public Sub TypedReportDataSetsComeWithTheirTablesAndTypedRows()
        Dim ds As New RMIzvjestaji()
        Assert.True(ds.Tables.Contains("Faktura"))
        Assert.True(ds.Tables.Contains("Garancija"))
        ' NewRow returns the typed FakturaRow, whose DOK property writes the column that is read
        ' back by name.
        Dim red As RMIzvjestaji.FakturaRow = CType(ds.Tables("Faktura").NewRow(), RMIzvjestaji.FakturaRow)
        red.DOK = "F-1"
        ds.Tables("Faktura").Rows.Add(red)
        Assert.Equal("F-1", ds.Tables("Faktura").Rows(0)("DOK"))
        Assert.True(New DS_UCD().Tables.Contains("DTSpedicija"))
    End Sub

    <Fact>
    Public Sub VisitDistanceIsTheGreatCircleDistanceShownInMetresOrKilometres()
        ' One degree of longitude on the equator is about 111.2 km, so GetDistance gives
        ' kilometres. formatDistanceBetween takes metres: 850 shows in metres and about 111200 in
        ' kilometres.
        Dim km As Double = LocationHelper.GetDistance(New DevExpress.XtraMap.GeoPoint(0, 0), New DevExpress.XtraMap.GeoPoint(0, 1))
        Assert.InRange(km, 111.1, 111.3)
        Assert.EndsWith(" m", LocationHelper.formatDistanceBetween(850))
        Assert.EndsWith(" km", LocationHelper.formatDistanceBetween(km * 1000))
    End Sub


    <Fact>
    Public Sub WarehouseLookupKeepsActiveWarehousesOfTheKindAndLeavesOneOut()
        Dim dt As New DataTable("tblSklad")
        dt.Columns.Add("SKL_ID", GetType(Integer))
        dt.Columns.Add("SKL_NAZIV", GetType(String))
        dt.Columns.Add("SKL_VRSTA_SKLADISTA", GetType(Byte))
        dt.Columns.Add("SKL_AKTIVNO", GetType(Boolean))
        dt.Rows.Add(1, "VP 1", 1, True)
        dt.Rows.Add(2, "MP 1", 2, True)
        dt.Rows.Add(3, "VP 2", 1, True)
        dt.Rows.Add(4, "VP stari", 1, False)
        dt.PrimaryKey = New DataColumn() {dt.Columns("SKL_ID")}
        classSklad.cacheSklad = dt

        ' The active kind-1 warehouses are 1 and 3, and leaving out 3 keeps only 1. Kind 0 with -1
        ' gives all three active warehouses.
        Dim lookup As DataTable = classSklad.PopulateLookupSklad(1, 3)
        Assert.Equal(1, lookup.Rows.Count)
        Assert.Equal(1, lookup.Rows(0)("SKL_ID"))
        Assert.Equal(3, classSklad.PopulateLookupSklad(0, -1).Rows.Count)
        Assert.Equal(3, classSklad.PopulateGridSklad(False, 1).Count)
    End Sub

    <Fact>
    Public Sub PartnerLookupWithoutEmployeesLeavesOutTypeAndInactive()
        Dim dt As New DataTable("tblPartneri")
        dt.Columns.Add("P_SIFRA", GetType(String))
        dt.Columns.Add("P_NAZIV", GetType(String))
        dt.Columns.Add("P_TIP", GetType(String))
        dt.Columns.Add("P_AKTIVNO", GetType(Boolean))
        dt.Columns.Add("P_UPOZORENJE", GetType(String))
        dt.Rows.Add("K1", "Kupac", "254", True, "")
        dt.Rows.Add("R1", "Radnik", "256", True, "")
        dt.Rows.Add("K2", "Stari kupac", "255", False, "")
        dt.PrimaryKey = New DataColumn() {dt.Columns("P_SIFRA")}
        classPartneri.cachePartneri = dt

        ' K2 is inactive and R1 has type 256, so only K1 remains, under the column name Sifra.
        Dim kupci As DataTable = classPartneri.PopulateLookupLINQ_KratkiBezZaposlenih()
        Assert.Equal(1, kupci.Rows.Count)
        Assert.Equal("K1", kupci.Rows(0)("Sifra"))
        ' The constructor finds R1 by code even though the lookup leaves it out; with True, the
        ' inactive K2 gives an empty name.
        Assert.Equal("Radnik", New classPartneri("R1").Naziv)
        Assert.Equal("", New classPartneri("K2", True).Naziv)
    End Sub


End Class
