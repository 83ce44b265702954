Imports System.Reflection

' The program's module helpers (modPomocneFunkcije): number and date formatting, null handling, the
' service address and the language lookup. They are called by name so that this file builds while
' the modules are still kept out of the program's build (src/NotYetBuilt.props); a test then fails
' and says so.
Public Class ModuleTests

    Private Shared Function Zovi(ime As String, ParamArray args As Object()) As Object
        Dim modul As Type = GetType(LineWin.colDogadjaji).Assembly.GetType("LineWin.modPomocneFunkcije")
        Assert.True(modul IsNot Nothing AndAlso modul.GetMember(ime, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Length > 0,
                    "LineWin.modPomocneFunkcije." & ime & " is not in the program's build yet")
        Return modul.InvokeMember(ime, BindingFlags.InvokeMethod Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.OptionalParamBinding,
                                  Nothing, Nothing, args)
    End Function

    <Fact>
    Public Sub FMDecRoundsHalfAwayFromZeroAndTakesNullAsZero()
        Assert.Equal(2.35D, Zovi("FMDec", 2.345D, 2))
        Assert.Equal(-2.35D, Zovi("FMDec", -2.345D, 2))
        Assert.Equal(3D, Zovi("FMDec", 2.5D, 0))
        Assert.Equal(0D, Zovi("FMDec", DBNull.Value, 2))
    End Sub

    <Fact>
    Public Sub FMDTKeepsTheDateForShortDateAndCutsGeneralDateToTheSecond()
        Dim d As New Date(2024, 3, 9, 17, 45, 12, 345)
        Assert.Equal(New Date(2024, 3, 9), Zovi("FMDT", d, DateFormat.ShortDate))
        Assert.Equal(New Date(2024, 3, 9, 17, 45, 12), Zovi("FMDT", d, DateFormat.GeneralDate))
    End Sub

    <Fact>
    Public Sub NullHelpersTurnDBNullAndNothingIntoEmptyOrZero()
        Assert.Equal("", Zovi("NullToPrazno", DBNull.Value))
        Assert.Equal("", Zovi("NullToPrazno", New Object() {Nothing}))
        Assert.Equal("ab", Zovi("NullToPrazno", "ab"))
        Assert.Equal(0D, Zovi("NullToNula", DBNull.Value))
        Assert.Equal(1.5D, Zovi("NullToNula", "1,5"))
        Assert.Equal("E", Zovi("NullToNesto", DBNull.Value, "E"))
    End Sub

    <Fact>
    Public Sub ServiceAddressIsBuiltFromTheOneBaseAddress()
        ' No CloudBaseAddress in the test's configuration: the default points at this machine.
        Assert.Equal("http://127.0.0.1:8733/bl/CloudRM.svc", Zovi("Get_BL_Service_URI", "CloudRM"))
        Assert.Equal("http://127.0.0.1:8733/ba/CloudKorisnici.svc", Zovi("GetManagementURI", "CloudKorisnici"))
    End Sub

    <Fact>
    Public Sub LRReadsTheLanguageTableAndGivesBackTheKeyItDoesNotHold()
        Dim t As New DataTable("Tekst")
        t.Columns.Add("ID") : t.Columns.Add("TEKST")
        t.Rows.Add("56", "Izlaz")
        Dim ds As New DataSet("Jezik") : ds.Tables.Add(t)
        Dim ms As New IO.MemoryStream()
        ds.WriteXml(ms)

        Zovi("RefreshColJezici")
        Zovi("UcitajJezik", ms.ToArray())
        Assert.Equal("Izlaz", Zovi("LR", 56, -1))
        Assert.Equal("I&zlaz", Zovi("LR", 56, 1))
        Assert.Equal("Izlaz", Zovi("LR", "56", True))
        Assert.Equal("99999", Zovi("LR", 99999, -1))

        Zovi("UcitajJezik", New Byte() {})
        Assert.Equal("56", Zovi("LR", 56, -1))
    End Sub

End Class
