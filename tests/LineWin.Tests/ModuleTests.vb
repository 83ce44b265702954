' Pins down the module's helpers: decimal rounding, date truncation, null-to-default conversion,
' service address building and the language lookup. The lookup's state is loaded from DataSet XML
' and cleared by RefreshColJezici.
Imports LineWin

' The program's module helpers (modPomocneFunkcije): number and date formatting, null handling, the
' service address and the language lookup.
Public Class ModuleTests

    <Fact>
    Public Sub FMDecRoundsHalfAwayFromZeroAndTakesNullAsZero()
        Assert.Equal(2.35D, modPomocneFunkcije.FMDec(2.345D, 2))
        Assert.Equal(-2.35D, modPomocneFunkcije.FMDec(-2.345D, 2))
        ' Rounding 2.5 to 0 places gives 3, not the 2 of banker's rounding, so midpoints go away
        ' from zero.
        Assert.Equal(3D, modPomocneFunkcije.FMDec(2.5D, 0))
        Assert.Equal(0D, modPomocneFunkcije.FMDec(DBNull.Value, 2))
    End Sub

    <Fact>
    Public Sub FMDTKeepsTheDateForShortDateAndCutsGeneralDateToTheSecond()
        Dim d As New Date(2024, 3, 9, 17, 45, 12, 345)
        Assert.Equal(New Date(2024, 3, 9), modPomocneFunkcije.FMDT(d, DateFormat.ShortDate))
        ' With no format argument, the 345 ms are dropped and 17:45:12 stays.
        Assert.Equal(New Date(2024, 3, 9, 17, 45, 12), modPomocneFunkcije.FMDT(d))
    End Sub

    <Fact>
    Public Sub NullHelpersTurnDBNullAndNothingIntoEmptyOrZero()
        Assert.Equal("", modPomocneFunkcije.NullToPrazno(DBNull.Value))
        Assert.Equal("", modPomocneFunkcije.NullToPrazno(Nothing))
        Assert.Equal(0D, modPomocneFunkcije.NullToNula(DBNull.Value))
        ' The comma in "1,5" is read as the decimal separator, giving 1.5.
        Assert.Equal(1.5D, modPomocneFunkcije.NullToNula("1,5"))
        Assert.Equal("E", modPomocneFunkcije.NullToNesto(DBNull.Value, "E"))
    End Sub

    <Fact>
    Public Sub ServiceAddressIsBuiltFromTheOneBaseAddress()
        ' No CloudBaseAddress in the test's configuration: the default points at this machine.
        Assert.Equal("http://127.0.0.1:8733/bl/CloudRM.svc", modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))
        ' Management services sit under ba and business-logic ones under bl, both below the same
        ' base.
        Assert.Equal("http://127.0.0.1:8733/ba/CloudKorisnici.svc", modPomocneFunkcije.GetManagementURI("CloudKorisnici"))
    End Sub

    <Fact>
    Public Sub LRReadsTheLanguageTableAndGivesBackTheKeyItDoesNotHold()
        Dim t As New DataTable("Tekst")
        t.Columns.Add("ID") : t.Columns.Add("TEKST")
        t.Rows.Add("56", "Izlaz")
        Dim ds As New DataSet("Jezik") : ds.Tables.Add(t)
        Dim ms As New IO.MemoryStream()
        ds.WriteXml(ms)

        ' Clears any table an earlier test loaded, so the lookups below read only this XML.
        modPomocneFunkcije.RefreshColJezici()
        modPomocneFunkcije.UcitajJezik(ms.ToArray())
        Assert.Equal("Izlaz", modPomocneFunkcije.LR(56, -1))
        ' A second argument of 1 puts an ampersand before the character at index 1; -1 adds none.
        Assert.Equal("I&zlaz", modPomocneFunkcije.LR(56, 1))
        Assert.Equal("Izlaz", modPomocneFunkcije.LR("56", True))
        Assert.Equal("99999", modPomocneFunkcije.LR(99999, -1))

        modPomocneFunkcije.RefreshColJezici()
        ' After clearing, even a known key comes back as its own text.
        Assert.Equal("56", modPomocneFunkcije.LR(56))
    End Sub

End Class
