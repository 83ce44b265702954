Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' The retail and POS jobs that a licence option changes, run behind it: the stand-in licence server refuses, so each test
' grants its option itself (modMain's set of options) and takes it back; the main window opens the job, the stand-in cloud
' server (stubs/CloudServer) keeps what was saved. The till's seed is JobsPOSTests' (store 2, till 1, A1 2.00, A2 1.00), the
' invoice's JobsUpitiTests'.
Public Class JobsLicenca5Tests
    Implements IDisposable

    Private Const Kljuc As String = "Software\lorneTra\LineWin"
    Private server As CloudServer.Server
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

    ''' <summary>A bar command of the till as a person presses it (the stand-in bar item raises its ItemClick).</summary>
    Private Shared Sub Pritisni(ByVal stavka As DevExpress.XtraBars.BarItem)
        stavka.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(stavka, New Object() {Nothing})
    End Sub

    ' PotrosackeKartice, LoyaltyTabCO: MP "POS kasa", milk and two breads parked (U memoriju): the till is empty and its card
    ' button is the consumers' club's (rosy brown; with LoyaltyTabCO too, alice blue); taking the receipt back with one open
    ' is refused, with the till empty it brings the two lines back. Without the options the button is the cashback card's.
    <Fact>
    Public Sub ParkedReceiptComesBackAndTheCardButtonFollowsTheLoyaltyLicences()
        Assert.Equal(0, ZatvoriPoruke(Sub()
                                          JobsPOSTests.Ucitaj()
                                          InicijalizacijaPosKase()
                                      End Sub))
        Using f As New MainForm
            Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa)))
            GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
            Dim stavke = Function() CType(kasa.GCC.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA")) & "|" & CDec(r("RMS_IZLAZ")).ToString("0")).ToArray()
            JobsPOSTests.Unesi(kasa.txtSifra, "A1")
            kasa.ceKolicina.EditValue = 2D
            JobsPOSTests.Unesi(kasa.txtSifra, "A2")
            Assert.Equal(1, ZatvoriPoruke(Sub() Pritisni(kasa.btnIzMemorije)))
            JobsLicencaTests.SaLicencom("PotrosackeKartice",
                Sub()
                    Assert.Equal(0, ZatvoriPoruke(Sub() Pritisni(kasa.btnUMemoriju)))
                    Assert.Empty(stavke())
                    Assert.Equal({"Klub Potrošača", "RosyBrown"}, {kasa.btnLyonessReminder.Text, kasa.btnLyonessReminder.Appearance.BackColor.Name})
                    Assert.Equal(0, ZatvoriPoruke(Sub() Pritisni(kasa.btnIzMemorije)))
                    Assert.Equal({"A1|1", "A2|2"}, stavke())
                    Assert.Equal(FormatNumber(4D, 2), kasa.lblZbir.Text)
                    JobsLicencaTests.SaLicencom("LoyaltyTabCO", Sub() Pritisni(kasa.btnUMemoriju))
                    Assert.Equal({"Klub Potrošača", "AliceBlue"}, {kasa.btnLyonessReminder.Text, kasa.btnLyonessReminder.Appearance.BackColor.Name})
                End Sub)
            Pritisni(kasa.btnIzMemorije)
            Pritisni(kasa.btnUMemoriju)
            Assert.Equal({"Cashback Kartica", "White"}, {kasa.btnLyonessReminder.Text, kasa.btnLyonessReminder.Appearance.BackColor.Name})
            Pritisni(kasa.btnIzMemorije)
            kasa.Close()
        End Using
    End Sub

    ' CipeleSlobodno: VP Fakture, an invoice's serial numbers (cm_SerBr -> EvidencijaSerBrForm) after JobsUpitiTests' documents
    ' (K1's invoice of A1 4 and A2 10 from warehouse 1; no numbers in stock): a typed number not picked from the stock is refused
    ' without the option; with it S-1 goes on A1's line and S-2 twice on A2's and they are saved; the screen opened again lists
    ' each line's own.
    <Fact>
    Public Sub InvoicesTypedSerialNumbersAreTakenUnderCipeleSlobodno()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Dim staroRobno = GL_ROBNO
        GL_ROBNO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                Dim hf = fak.Handle
                JobsPOSTests.Ucitana(fak)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                Dim evidencija = Function() As EvidencijaSerBrForm
                                 fak.cm_SerBr.PerformClick()
                                 Dim e = f.MdiChildren.OfType(Of EvidencijaSerBrForm)().Single()
                                 Dim he = e.Handle
                                 JobsPOSTests.Ucitana(e)
                                 ' Its lines and its numbers come on two threads, in either order (the numbers show once a line is chosen).
                                 Assert.True(SacekajDok(Function() e.GVSta.RowCount = 2 AndAlso JobsPOSTests.Polje(Of DataTable)(e, "dtSerBr2") IsNot Nothing))
                                 Return e
                             End Function
                Dim s = evidencija()
                Dim linija = Sub(sifra As String) s.GVSta.FocusedRowHandle = s.GVSta.LocateByValue(0, s.colRMS_SIFRA, sifra)
                Dim unesi = Sub(sifra As String, serijski As String, kolicina As Decimal)
                                linija(sifra)
                                s.ceSerBrKol.EditValue = kolicina
                                JobsPOSTests.Unesi(s.txtSerBrSerijski, serijski)
                                Klik(s.btnSerBrPrenesi)
                            End Sub
                Assert.Equal(1, ZatvoriPoruke(Sub() unesi("A1", "S-1", 1D)))
                Assert.Equal(0, s.gvSerBr2.RowCount)
                JobsLicencaTests.SaLicencom("CipeleSlobodno",
                    Sub()
                        Assert.Equal(0, ZatvoriPoruke(Sub()
                                                          unesi("A1", "S-1", 1D)
                                                          unesi("A2", "S-2", 2D)
                                                      End Sub))
                        Klik(s.btnSnimi)
                    End Sub)
                Assert.True(s.IsDisposed)
                s = evidencija()
                For Each par In {({"A2", "S-2|2"}), ({"A1", "S-1|1"})}
                    linija(par(0))
                    Assert.Equal({par(1)}, Enumerable.Range(0, s.gvSerBr2.RowCount).Select(Function(i) CStr(s.gvSerBr2.GetRowCellValue(i, "SB_SERBR")) & "|" & CDec(s.gvSerBr2.GetRowCellValue(i, "SB_STANJE")).ToString("0")).ToArray())
                Next
                s.Close()
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_ROBNO = staroRobno
        End Try
    End Sub

    ' CipeleSlobodno, the same invoice: S-1 on A1's line, then S-2 typed twice on A2's (the second time adding to A2's own
    ' row, which its line's list shows first): A2's row holds the 2 typed, and A1's line keeps S-1 with its 1.
    <Fact>
    Public Sub SerialTypedAgainOnTheSecondLineLeavesTheFirstLinesRow()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Dim staroRobno = GL_ROBNO
        GL_ROBNO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                Dim hf = fak.Handle
                JobsPOSTests.Ucitana(fak)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                fak.cm_SerBr.PerformClick()
                Dim s = f.MdiChildren.OfType(Of EvidencijaSerBrForm)().Single()
                Dim he = s.Handle
                JobsPOSTests.Ucitana(s)
                Assert.True(SacekajDok(Function() s.GVSta.RowCount = 2 AndAlso JobsPOSTests.Polje(Of DataTable)(s, "dtSerBr2") IsNot Nothing))
                Dim linija = Sub(sifra As String) s.GVSta.FocusedRowHandle = s.GVSta.LocateByValue(0, s.colRMS_SIFRA, sifra)
                JobsLicencaTests.SaLicencom("CipeleSlobodno",
                    Sub()
                        For Each par In {({"A1", "S-1"}), ({"A2", "S-2"}), ({"A2", "S-2"})}
                            linija(par(0))
                            s.ceSerBrKol.EditValue = 1D
                            JobsPOSTests.Unesi(s.txtSerBrSerijski, par(1))
                            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(s.btnSerBrPrenesi)))
                        Next
                    End Sub)
                Dim redovi = Function() Enumerable.Range(0, s.gvSerBr2.RowCount).Select(Function(i) CStr(s.gvSerBr2.GetRowCellValue(i, "SB_SERBR")) & "|" & CDec(s.gvSerBr2.GetRowCellValue(i, "SB_STANJE")).ToString("0")).ToArray()
                Assert.Equal({"S-2|2"}, redovi())
                linija("A1")
                Assert.Equal({"S-1|1"}, redovi())
                ZatvoriPoruke(Sub() s.Close())
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_ROBNO = staroRobno
        End Try
    End Sub

End Class
