Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' The retail till's fiscal printer and the MP page's shift turnover, as the program runs them: the ribbon click of
' MainForm opens the screen; the stand-in cloud server (stubs/CloudServer) keeps what was saved and the stand-in NSC
' printer (stubs/CloudServer/FiskalniUredjaj.vb) answers the till's receipt files.
Public Class JobsPOS2Tests
    Implements IDisposable

    Private Const Kljuc As String = "Software\lorneTra\LineWin"
    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staroPRO As Short

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsPOSTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staroPRO = GL_PRO
        GL_PRO = 1
        Using rk = Registry.CurrentUser.CreateSubKey(Kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_PRO = staroPRO
        Registry.CurrentUser.OpenSubKey(Kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
        Registry.CurrentUser.OpenSubKey(Kljuc, True)?.DeleteValue("ELPOSKasa", False)
        server.Stop()
    End Sub

    ' MP "POS kasa" with an NSC printer (FiskalnePostavke.xml as FiskalnePostavkeForm saves it: the printer and its
    ' folder): two sales, milk and two breads, then one bread; each is saved as the till's retail invoice and sent to
    ' the printer, whose reply (Odgovor.txt) the till reads: the printer's receipt numbers 1 and 2 go into the invoices.
    <Fact>
    Public Sub POSTillReadsTheFiscalPrintersReceiptNumberIntoEachSale()
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsPOS2NSC_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Dim postavke = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        Directory.CreateDirectory(Path.GetDirectoryName(postavke.Replace("\", Path.DirectorySeparatorChar)))
        Try
            Dim fisk As New DataTable("Fiskalni")
            fisk.Columns.Add("driver", GetType(Short))
            For Each k In {"model", "iosa", "outfolder", "infolder"}
                fisk.Columns.Add(k, GetType(String))
            Next
            fisk.Rows.Add(CShort(FiskalniPrinter.NSC), "F", "", folder, folder)
            fisk.WriteXml(postavke, XmlWriteMode.WriteSchema)
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              JobsPOSTests.Ucitaj()
                                              InicijalizacijaPosKase()
                                              InicijalizacijaFiskalnihUredjaja()
                                          End Sub))
            Assert.Equal(FiskalniPrinter.NSC, FiskVrstaG)
            Using uredjaj As New CloudServer.FiskalniUredjaj(folder, folder), f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                ' The reply is handed to the till's thread (Invoke): its handle is made first.
                Dim h = kasa.Handle
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa)))
                GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                Dim prodaj = Function(sifre As String(), kolicine As Decimal()) As Integer
                                 For i = 0 To sifre.Length - 1
                                     kasa.ceKolicina.EditValue = kolicine(i)
                                     JobsPOSTests.Unesi(kasa.txtSifra, sifre(i))
                                 Next
                                 Assert.Equal(0, ZatvoriPoruke(Sub() kasa.btnPrint.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.btnPrint, New Object() {Nothing})))
                                 Return JobsPOSTests.Polje(Of Integer)(kasa, "zagID")
                             End Function
                Dim bf = Function(zag As Integer) New classRMZag(zag).P26_RMZ_BF

                Dim prvi = prodaj({"A1", "A2"}, {1D, 2D})
                Assert.True(prvi > 0)
                Assert.True(SacekajDok(Function() bf(prvi) = "1"))
                Dim odgovor = File.ReadAllText(folder & "Odgovor.txt")
                Assert.Contains("A1 Mlijeko;2.00;1.000", odgovor)
                Assert.Contains("A2 Hljeb;1.00;2.000", odgovor)

                Dim drugi = prodaj({"A2"}, {1D})
                Assert.NotEqual(prvi, drugi)
                Assert.True(SacekajDok(Function() bf(drugi) = "2"))
                Assert.Equal("1", bf(prvi))
                kasa.Close()
            End Using
        Finally
            If File.Exists(postavke) Then File.Delete(postavke)
            InicijalizacijaFiskalnihUredjaja()
            Directory.Delete(folder, True)
        End Try
    End Sub

    ' MP "promet smjene" (shift turnover, a retail-only inquiry): the screen lists the retail store; choosing one till
    ' turns "only from the till" on and locks it, all tills unlock it.
    <Fact>
    Public Sub ShiftTurnoverListsTheRetailStoreAndLocksTheTillFilterOnOneTill()
        Assert.Equal(0, ZatvoriPoruke(AddressOf JobsPOSTests.Ucitaj))
        Using f As New MainForm
            Dim upit = Otvori(Of PrometSmjeneUpitna)(f, f.rpMP, f.btnMPPrometSmjene)
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(upit)))
            Assert.Equal(1, upit.GView.RowCount)
            Assert.Equal(2, CInt(upit.GView.GetRowCellValue(0, upit.colSKL_ID)))
            Assert.False(upit.ceSamoSaKase.Checked)
            upit.LookupKasa.EditValue = 1
            Assert.True(upit.ceSamoSaKase.Checked)
            Assert.False(upit.ceSamoSaKase.Enabled)
            upit.LookupKasa.EditValue = 255
            Assert.True(upit.ceSamoSaKase.Enabled)
            upit.Close()
        End Using
    End Sub

End Class
