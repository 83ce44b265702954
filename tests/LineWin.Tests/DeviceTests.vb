Imports System.IO
Imports System.Reflection
Imports LineWin
Imports Microsoft.Win32

' POS and fiscal devices: a till receipt reaching the fiscal printer's file, and the
' till's printer choice offering the printers registered for OPOS (the POS for .NET stand-in).
Public Class DeviceTests

    ' Mono's registry keeps key names in lower case, so the test's printer has a lower-case name.

    ''' <summary>
    ''' The items of a till sale as the till's grid holds them, with the fiscal settings pointing at
    ''' Folder.
    ''' </summary>
    Private Shared Function ProdajaNaKasi(ByVal Folder As String) As DataTable
        gDTFikalni = New DataTable("Fiskalni")
        gDTFikalni.Columns.Add("driver", GetType(Short))
        gDTFikalni.Columns.Add("model", GetType(String))
        gDTFikalni.Columns.Add("iosa", GetType(String))
        gDTFikalni.Columns.Add("outfolder", GetType(String))
        gDTFikalni.Columns.Add("infolder", GetType(String))
        gDTFikalni.Rows.Add(2S, "F", DBNull.Value, Folder, Folder)

        Dim dt As New DataTable("POSKasa")
        dt.Columns.Add("RMS_SIFRA", GetType(String))
        dt.Columns.Add("ART_NAZIV", GetType(String))
        dt.Columns.Add("RMS_IZLAZ", GetType(Decimal))
        dt.Columns.Add("RMS_MPC", GetType(Decimal))
        dt.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
        dt.Columns.Add("RMS_TARIFA", GetType(String))
        dt.Columns.Add("ART_POS_PLUKASE", GetType(String))
        dt.Rows.Add("1001", "Kafa", 2D, 11.7D, 23.4D, "E", "11")
        dt.Rows.Add("2002", "Mlijeko", 1D, 2.35D, 2.35D, "E", "12")
        Return dt
    End Function

    <Fact>
    Public Sub TillReceiptReachesTheFiscalPrinterFileWithItsItemsAndTotal()
        Dim folder As String = Path.Combine(Path.GetTempPath, "LineWinFiskalni" & Guid.NewGuid.ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Try
            Dim stavke As DataTable = ProdajaNaKasi(folder)
            Dim np As New DataTable("NP")
            np.Columns.Add("TIP", GetType(Short))
            np.Columns.Add("UPLATA", GetType(Decimal))
            np.Rows.Add(0S, 25.75D)
            Dim poruka As String = ""

            Using nsc As New classNSCtxt
                nsc.PrintRacunaPOS(New KupacPrimalacStrukturaPOS, "", stavke, np, "F", "MP-17/2026", "", poruka)
            End Using

            Assert.Equal("", poruka)
            Dim linije As String() = File.ReadAllLines(folder & "Prodaja.txt")
            Assert.Equal("48,1,______,_,__;1;;MP-17/2026", linije(0))
            Dim stopa As String = NamjestiTarifuNSC_Peldetix("E")
            Assert.Equal("49,1,______,_,__;1001 Kafa;11.70;2.000;" & stopa & ";0.00;11", linije(1))
            Assert.Equal("49,1,______,_,__;2002 Mlijeko;2.35;1.000;" & stopa & ";0.00;12", linije(2))
            Assert.Equal("53,1,______,_,__;0;25.75;", linije(3))
            Assert.Equal("56,1,______,_,__;", linije(4))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub TillPrinterChoiceOffersThePrintersRegisteredForOpos()
        Const KLJUC As String = "SOFTWARE\OLEforRetail\ServiceOPOS\POSPrinter\"
        Using key = Registry.LocalMachine.CreateSubKey(KLJUC & "0kasatest")
            key.SetValue("", "KasaTestServiceObject")
        End Using
        Try
            Using f As New TouchPOSPomPrinteri
                f.myPozivalac = "POS"
                f.Show()
                Dim klik As MethodInfo = GetType(TouchPOSPomPrinteri).GetMethod("btnPOS1_Click", BindingFlags.NonPublic Or BindingFlags.Instance)
                klik.Invoke(f, New Object() {Nothing, EventArgs.Empty})
                Assert.Equal("0kasatest", f.txtPOS1.Text)
            End Using
        Finally
            Registry.LocalMachine.DeleteSubKeyTree(KLJUC & "0kasatest", False)
        End Try
    End Sub

    ' Cash taken out of the till on a Tremol printer (classPeldetixXML.CashOut, as POSForm and FiskalnePostavkeForm call it
    ' for a negative amount) asks the printer's server for a withdrawal, not for a deposit.
    <Fact>
    Public Sub PeldetixCashOutAsksTheServerForAWithdrawal()
        Dim folder As String = Path.Combine(Path.GetTempPath, "LineWinFiskalni" & Guid.NewGuid.ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Try
            Using peldetix As New classPeldetixXML(folder)
                peldetix.CashOut(-50D)
            End Using
            Dim naredba As String = File.ReadAllText(folder & "cash_out.xml")
            Assert.Contains("Command=""CashOut""", naredba)
            Assert.DoesNotContain("CashIn", naredba)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    ' A till receipt on a Tremol printer of a model other than "f" whose quantity does not fit its five characters stops
    ' with its message, and leaves no cut-off receipt (items, no payment) in Prodaja.xml for the printer's server.
    <Fact>
    Public Sub PeldetixReceiptWithATooLongQuantityLeavesNoReceiptForThePrinter()
        Dim folder As String = Path.Combine(Path.GetTempPath, "LineWinFiskalni" & Guid.NewGuid.ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Try
            Dim stavke As DataTable = ProdajaNaKasi(folder)
            gDTFikalni.Rows(0)("model") = "Z"
            stavke.Columns.Add("RMS_POPUSTPOS", GetType(Decimal))
            stavke.Rows(1)("RMS_IZLAZ") = 120000D
            Dim np As New DataTable("NP")
            np.Columns.Add("TIP", GetType(Short))
            np.Columns.Add("UPLATA", GetType(Decimal))
            np.Rows.Add(0S, 25.75D)
            Dim poruka As String = ""

            Using peldetix As New classPeldetixXML(folder)
                Assert.False(peldetix.PrintRacunPOS(New KupacPrimalacStrukturaPOS, "", stavke, np, "MP-18/2026", "", poruka))
            End Using

            Assert.Equal("Dužina količine je veća od 5 karaktera", poruka)
            Assert.False(File.Exists(folder & "Prodaja.xml"))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
