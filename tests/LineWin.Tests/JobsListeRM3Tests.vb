Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' More jobs whose list or sort the program sends its server encrypted (key & EncryptString(list, key)), run from the main
' window against the stand-in cloud server (stubs/CloudServer), which reads it with the program's own DecryptString.
Public Class JobsListeRM3Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Sub Ucitaj(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
    End Sub

    ' The calculation's KCV form (VP Kalkulacije -> btnPrintObrazacKCV_KCM, ObrazacKCV: its sort sent encrypted to
    ' PrintReportsKalkulacija) of JobsUpitiTests' calculation (A1 Mlijeko, A2 Hljeb in wholesale warehouse 1) with the lines
    ' sorted by name in the screen: Hljeb prints before Mlijeko.
    <Fact>
    Public Sub CalculationsKCVFormFollowsTheSortSent()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
                JobsInventureTests.Ucitana(k)
                Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso k.GVSta.RowCount = 2))
                k.GVSta.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().First(Function(c) c.FieldName = "ART_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(k.btnPrintObrazacKCV_KCM))
                Assert.Contains("Obrazac KCV", tekst)
                Assert.True(tekst.IndexOf("Hljeb") >= 0 AndAlso tekst.IndexOf("Hljeb") < tekst.IndexOf("Mlijeko"), tekst)
                ZatvoriPoruke(Sub() k.Close())
            End Using
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

    ''' <summary>The worker R1 and the payroll screen (PLA Obracun) with March saved: its line for R1.</summary>
    Private Shared Function Obracun(ByVal f As MainForm) As ObracunPlataForm
        JobsFUPlaTests.NapraviPartnera("R1", "Marko Markovic", 256, 2D)
        Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
        Klik(o.btnNovoZaglavlje)
        o.txtPLZ_GODINA.Text = "2026"
        o.lookupPLZ_MJESEC.EditValue = 3S
        o.cePLZ_OSNOV.EditValue = 500D
        o.cboVrstaIsplate.SelectedIndex = 0
        Klik(o.btnSnimiZaglavlje)
        Assert.Equal({"R1"}, Radnici(o))
        Return o
    End Function

    Private Shared Function Radnici(ByVal o As ObracunPlataForm) As String()
        Return CType(o.GCSta.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PLS_RADNIK"))).OrderBy(Function(x) x).ToArray()
    End Function

    ' Adding employees to a payroll (PLA Obracun, its options' "Dodavanje radnika": DodajRadnikeObracunu, the codes sent
    ' encrypted): with none checked nothing is added; R2 and R4 checked (of R1 to R4) get their lines, R3 none.
    <Fact>
    Public Sub PayrollAddsTheCheckedEmployeesOnly()
        Using f As New MainForm
            Dim o = Obracun(f)
            For Each r In {({"R2", "Ana Anic"}), ({"R3", "Ivo Ivic"}), ({"R4", "Eva Evic"})}
                JobsFUPlaTests.NapraviPartnera(r(0), r(1), 256, 1D)
            Next
            o.comboOpcije.SelectedIndex = 3
            Assert.Equal(4, o.gvDodajRadnike.RowCount)
            Klik(o.btnDodajZaposlene)
            Assert.Equal({"R1"}, Radnici(o))
            Dim izbor = CType(GetType(ObracunPlataForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o), GridCheckMarkSelection)
            For Each sifra In {"R2", "R4"}
                izbor.SelectRow(o.gvDodajRadnike.LocateByValue(0, o.colP_SIFRA_Vratiti, sifra), True)
            Next
            Klik(o.btnDodajZaposlene)
            Assert.Equal({"R1", "R2", "R4"}, Radnici(o))
            o.Close()
        End Using
    End Sub

    ' An allowance given to every employee (PLA Obracun, its options' "Naknade svim radnicima": classPlateDodaci's
    ' DodajNaknaduSvimRadnicima, its name sent encrypted): with none chosen nothing is given; Topli obrok,
    ' 100 fixed, shows by its name in R1's line editor. The panel's save gives the allowance when its kinds of allowance are
    ' visible (else the textile recalculation): the test's main window, never shown, counts as shown (Mono's is_visible).
    <Fact>
    Public Sub PayrollGivesTheChosenAllowanceByItsName()
        Using f As New MainForm
            GetType(Control).GetField("is_visible", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, True)
            Dim d = JobsFUPlaTests.Pokreni(Of PlateDodaciForm)(f, f.rpPLACE, f.btnPLADodaci)
            Klik(d.btnNovi)
            d.txtNaziv.Text = "Topli obrok" : d.txtKontoO.Text = "4300" : d.txtKontoT.Text = "5200"
            Klik(d.btnPrintaj)
            d.Close()
            Dim o = Obracun(f)
            o.comboOpcije.SelectedIndex = 1
            o.ceIznosNaknade.EditValue = 100D
            Klik(o.btnSnimiNaknade)
            o.LookUpNaknade.EditValue = CType(o.LookUpNaknade.Properties.DataSource, DataTable).Rows(0)("VM")
            Klik(o.btnSnimiNaknade)
            Klik(o.btnIzmjeniStavku)
            Dim s = f.MdiChildren.OfType(Of ObracunPlataSingleForm)().Single()
            Ucitaj(s)
            Assert.Equal({"Topli obrok|100"}, CType(s.GCCDodaci.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PLSD_NAZIV")) & "|" & CDec(r("PLSD_IZNOS")).ToString("0")).ToArray())
            s.Close()
            o.Close()
        End Using
    End Sub

End Class
