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

    ' A transfer's calculation (VP Prijenosnice -> btnPrintKalkulacijaPrijenosnica, RMPrijenosnicaKalkReport: its sort sent
    ' encrypted to PRI_PrintIzvjestaje) from warehouse 1 to 4: with no lines nothing prints; A1 Mlijeko 3 and A2 Hljeb 4 sorted
    ' by name print Hljeb first; under Braravik each line's catalogue column is its description in the issuing warehouse's
    ' prices (SKC_OPIS: A1 "Opis 1", A2 "Opis 2") and the lines go by it, Mlijeko first.
    <Fact>
    Public Sub TransfersCalculationFollowsTheSortSentAndUnderBraravikTheDescriptions()
        server.Stop()
        Dim folder = JobsUpitiTests.Podaci()
        Dim ds As New DataSet("SkladCijene_Stream")
        Dim t = ds.Tables.Add("tblSkladCijene")
        For Each k In {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA", "SKC_OPIS"}
            t.Columns.Add(k)
        Next
        For Each s In {1, 4}
            t.Rows.Add(s, "A1", "1.00", "1.71", "2.00", "true", "true", "0", "Opis 1") : t.Rows.Add(s, "A2", "0.50", "0.85", "1.00", "true", "true", "0", "Opis 2")
        Next
        ds.WriteXml(Path.Combine(folder, "SkladCijene_Stream.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        Try
            JobsUpitiTests.Ucitaj()
            Using f As New MainForm
                Dim h = f.Handle
                Dim p = Otvori(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
                JobsInventureTests.Ucitana(p)
                Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
                Klik(p.btnNovoZaglavlje)
                p.txtBroj.Text = "1"
                p.deDatum.EditValue = Today
                p.cboKonto2.EditValue = 4S
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
                Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colRMZ_ID)) > 0))
                Dim prije = Application.OpenForms.Count
                ZatvoriPoruke(Sub() JobsStalnaTests.KlikStavke(p.btnPrintKalkulacijaPrijenosnica))
                Assert.Equal(prije, Application.OpenForms.Count)
                ZatvoriPoruke(Sub() Klik(p.btnNovaStavka))
                For Each s In {({"A1", 3D}), ({"A2", 4D})}
                    JobsPodformeTests.RM("Unesi", p.txtSifra, CStr(s(0)))
                    p.ceKolicina.EditValue = s(1)
                    JobsPodformeTests.RM("Unesi", p.ceKolicina, CStr(s(1)))
                    ' The issuing warehouse has no stock of it: the screen asks whether to move more than the stock (yes).
                    JobsStalnaTests.Odgovori(DialogResult.Yes, Sub() Klik(p.btnSnimiSta))
                Next
                Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(p.GVSta.GetRowCellValue(i, p.colRMS_ID)) > 0)))
                ZatvoriPoruke(Sub() Klik(p.btnOtkaziSta))
                p.GVSta.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().First(Function(c) c.FieldName = "ART_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(p.btnPrintKalkulacijaPrijenosnica))
                Assert.True(tekst.IndexOf("Hljeb") >= 0 AndAlso tekst.IndexOf("Hljeb") < tekst.IndexOf("Mlijeko"), tekst)
                JobsLicencaTests.SaLicencom("Braravik", Sub()
                                           tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(p.btnPrintKalkulacijaPrijenosnica))
                                       End Sub)
                Assert.True(tekst.IndexOf("Opis 1") >= 0 AndAlso tekst.IndexOf("Mlijeko") >= 0 AndAlso tekst.IndexOf("Mlijeko") < tekst.IndexOf("Hljeb") AndAlso tekst.IndexOf("Opis 2") >= 0, tekst)
                ZatvoriPoruke(Sub() p.Close())
            End Using
        Finally
            GL_ROBNO = 0
        End Try
    End Sub

End Class
