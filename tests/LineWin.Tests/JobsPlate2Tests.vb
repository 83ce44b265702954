' Drives the payroll screens of MainForm end to end against a CloudServer.Server that each test
' gets new and that is stopped on dispose. RadniciIOsnovica makes the workers and one base through
' the base screen, and ObracunSaOsnovicom builds on it. A saved March header there makes one line
' per worker, and the base's 184 hours are then given to every line. The tests read those lines
' from the grid, from the line editor opened as an MDI child, and again from the server through
' classPlateSTA. Other tests check the statistics pivots, the employees list, attendance entries
' and saved statistics definitions. Protected form methods such as OnLoad and OnMouseClick are
' called through reflection to run what a shown screen would run.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The payroll's lines as the program makes them (PLA page): two workers (R1 coefficient 2, R2 coefficient 1.5) and an
' hours base saved through the program, a March payroll (value of a coefficient 500, fund 184 hours, the FBiH rates)
' whose save gives each worker a line, and the base of 184 hours given to all of them; the stand-in cloud server
' (stubs/CloudServer, Place.vb) works the lines out, keeps what the line editor sends and makes the statistics of them.
Public Class JobsPlate2Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts its own server here and stops
    ''' it in Dispose.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The workers (and a company) and the base Redovan rad (hours, work) through its screen.</summary>
    Private Shared Sub RadniciIOsnovica(ByVal f As MainForm)
        ' R1 and R2 get the coefficients 2 and 1.5 that the gross is worked out from; B1 gets none
        ' and is not a worker, so the payroll makes no line for it.
        JobsFUPlaTests.NapraviPartnera("R1", "Marko Markovic", 256, 2D)
        JobsFUPlaTests.NapraviPartnera("R2", "Ana Anic", 256, 1.5D)
        JobsFUPlaTests.NapraviPartnera("B1", "Banka d.d.", 254)
        ' Pokreni opens the base screen from the PLA ribbon page through its button, as the menu
        ' would.
        Dim os = JobsFUPlaTests.Pokreni(Of PlateOsnoviceForm)(f, f.rpPLACE, f.btnPLAOsnovice)
        Klik(os.btnNovi)
        os.txtNaziv.Text = "Redovan rad"
        ' The first entry of each combo is chosen; the payroll later relies on this base being
        ' paid by hours.
        os.cboVrsta.SelectedIndex = 0
        os.cboTipObracuna.SelectedIndex = 0
        ' btnPrintaj is the button that stores the new base here; ObracunSaOsnovicom then finds it
        ' as the first row of the base lookup.
        Klik(os.btnPrintaj)
        os.Close()
    End Sub

    ''' <summary>The workers and the base, then the payroll screen with March saved and the base given to all workers.</summary>
    Private Shared Function ObracunSaOsnovicom(ByVal f As MainForm) As ObracunPlataForm
        RadniciIOsnovica(f)
        Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
        Klik(o.btnNovoZaglavlje)
        o.txtPLZ_GODINA.Text = "2026"
        ' The month is given as a Short, the type the lookup's EditValue holds.
        o.lookupPLZ_MJESEC.EditValue = 3S
        o.cePLZ_OSNOV.EditValue = 500D
        o.cboVrstaIsplate.SelectedIndex = 0
        ' Saving the header is what makes one line for each worker; the lines have no hours yet.
        Klik(o.btnSnimiZaglavlje)
        Dim osnovice = CType(o.LookUpOsnovice.Properties.DataSource, DataTable)
        ' Redovan rad is the only base, so the first row's VM is its key.
        o.LookUpOsnovice.EditValue = osnovice.Rows(0)("VM")
        ' The 184 hours equal the header's fund, so each gross comes to coefficient × 500, e.g. R1
        ' 500 × 2 × 184 / 184 = 1000.
        o.ceIznosOsnovice.EditValue = 184D
        Klik(o.btnSnimiOsnovice)
        Return o
    End Function

    ''' <summary>
    ''' Single throws when a worker has no line or more than one, so every call also checks that
    ''' there is exactly one line per worker.
    ''' </summary>
    Private Shared Function Linija(ByVal dt As DataTable, ByVal radnik As String) As DataRow
        Return dt.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("PLS_RADNIK")) = radnik)
    End Function

    <Fact>
    Public Sub PayrollLinesAreMadeForTheWorkersWorkedOutFromTheBaseAndADeductionIsAddedInTheLineEditor()
        Using f As New MainForm
            Dim o = ObracunSaOsnovicom(f)
            Dim stavke = CType(o.GCSta.DataSource, DataTable)
            ' The workers are sorted before comparing, so the grid's order does not matter.
            Assert.Equal({"R1", "R2"}, stavke.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PLS_RADNIK"))).OrderBy(Function(x) x).ToArray())
            Dim r1 = Linija(stavke, "R1")
            Assert.Equal("Marko Markovic", r1("RADNIK"))
            ' 184 hours of 500 x 2 / 184; PIO 17 %, health 12.5 %, unemployment 1.5 %, tax 10 % of the income.
            Assert.Equal(1000D, CDec(r1("PLS_BRUTO")))
            ' R1 has contributions of 17 + 12.5 + 1.5 = 31 % of 1000 = 310, an income of 690 and a
            ' tax of 69, which leaves a net of 621.
            Assert.Equal(170D, CDec(r1("PLS_PIOR_IZNOS")))
            Assert.Equal(621D, CDec(r1("PLS_NETO")))
            ' R2's gross is 500 × 1.5 = 750.
            Assert.Equal(750D, CDec(Linija(stavke, "R2")("PLS_BRUTO")))

            ' R2's line is focused by its index in the grid's table before the editor opens on it.
            o.GVSta.FocusedRowHandle = stavke.Rows.IndexOf(Linija(stavke, "R2"))
            Klik(o.btnIzmjeniStavku)
            Dim s = f.MdiChildren.OfType(Of ObracunPlataSingleForm)().Single()
            ' OnLoad is protected, so reflection calls it to raise Load and run the editor's
            ' loading code.
            GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
            ' The text is read as a decimal and formatted in the invariant culture, so the check
            ' does not depend on the decimal separator. R2: 750 less 31 % is 517.50, and less 10 %
            ' tax that leaves 465.75.
            Assert.Equal("465.75", CDec(s.txtNeto.Text).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            Klik(s.btnNovaObustava)
            s.txtNazivOsnovice.Text = "Sindikat"
            s.ceStopa_ili_Iznos.EditValue = 20D
            s.txtBrojRacuna.Text = "1610000012345678"
            ' The first save has the account but no reference number; exactly one message is
            ' expected, and the reference is filled in before the save that follows.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimiOsnovice)))
            s.txtPozivNaBroj.Text = "99"
            Klik(s.btnSnimiOsnovice)
            Klik(s.btnSnimiRadnik)
            ' Saving the worker closes or hides the editor; the wait ends on either.
            Assert.True(SacekajDok(Function() s.IsDisposed OrElse Not s.Visible))
            Dim zag = CInt(o.GVObracuni.GetFocusedRowCellValue(o.colPLZ_IDzag))
            ' The lines are read again from the server for the focused header, so the checks see
            ' what was stored and not the grid in memory.
            Dim ponovo = classPlateSTA.PopulateGrid(zag)
            Dim r2 = Linija(ponovo, "R2")
            Assert.Equal(20D, CDec(r2("PLS_OBUSTAVE")))
            ' The cash is the net less the deduction, 465.75 − 20 = 445.75, while NETO_DODACI
            ' keeps the 465.75.
            Assert.Equal(445.75D, CDec(r2("PLS_CASH")))
            Assert.Equal(465.75D, CDec(r2("NETO_DODACI")))
            Dim ucitana = classPlateSTA.LoadSta(CInt(r2("PLS_ID")))
            ' The fourth table of the loaded line holds its deductions, and the second its base
            ' amounts; R2's single base amount is its 750 gross.
            Assert.Equal("Sindikat", ucitana.Tables(3).Rows.Cast(Of DataRow).Single()("PLO_OPIS"))
            Assert.Equal(750D, CDec(ucitana.Tables(1).Rows.Cast(Of DataRow).Single()("PLSO_IZNOS")))
            o.Close()
        End Using
    End Sub

    ' The line editor's net label, right-clicked, works the tax out of the net at the line's rate: R2's net 465.75 is what
    ' 10 % tax leaves of its income 517.50, so the tax stays 51.75 (465.75 x 10 / 90).
    <Fact>
    Public Sub LineEditorsNetLabelWorksTheTaxOutOfTheNetAtTheLinesRate()
        Using f As New MainForm
            Dim o = ObracunSaOsnovicom(f)
            Dim stavke = CType(o.GCSta.DataSource, DataTable)
            o.GVSta.FocusedRowHandle = stavke.Rows.IndexOf(Linija(stavke, "R2"))
            Klik(o.btnIzmjeniStavku)
            Dim s = f.MdiChildren.OfType(Of ObracunPlataSingleForm)().Single()
            GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
            ' The line's tax rate of 10 % is loaded from the payroll.
            Assert.Equal(10D, CDec(s.cePorezPosto.EditValue))
            ' Reflection raises a right-button click on the net label, as a person's right-click
            ' would.
            GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.lblNETO, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)})
            Assert.Equal("465.75", CDec(s.txtNeto.Text).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            Assert.Equal("51.75", CDec(s.txtPorezIznos.Text).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            s.Close()
            o.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PayrollStatisticsGiveEachLineAndEachBaseOfTheKeptPayroll()
        Using f As New MainForm
            ObracunSaOsnovicom(f).Close()
            Dim st = JobsFUPlaTests.Pokreni(Of PlateStatistikaForm)(f, f.rpPLACE, f.btnPLAStatistika)
            ' Reading Handle creates the tab control's window before the page switches. Moving to
            ' page 1 and back to 0 selects the first page anew, and its pivot's data is read after
            ' that.
            Dim h = st.XtraTabControl1.Handle
            st.XtraTabControl1.SelectedTabPageIndex = 1
            st.XtraTabControl1.SelectedTabPageIndex = 0
            Dim kadrovska = CType(st.PivotGrid.DataSource, DataTable)
            Assert.Equal({"Ana Anic", "Marko Markovic"}, kadrovska.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ZAPOSLENI"))).OrderBy(Function(x) x).ToArray())
            Dim marko = kadrovska.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("SIFRA")) = "R1")
            Assert.Equal(3, CInt(marko("MJESEC")))
            Assert.Equal(1000D, CDec(marko("BRUTO")))
            ' The employer's PIO 6 %, health 4 %, unemployment 0.5 % of the gross.
            Assert.Equal(105D, CDec(marko("DOPRINOSIF")))
            Dim osnovice = CType(st.PivotOsnovice.DataSource, DataTable)
            ' There is one row for each worker's line, both on the base Redovan rad; their gross
            ' adds up to 1000 + 750 = 1750.
            Assert.Equal(2, osnovice.Rows.Count)
            Assert.All(osnovice.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("Redovan rad", r("OSNOVICA")))
            Assert.Equal(1750D, osnovice.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("BRUTO"))))
            st.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EmployeesItemListsOnlyTheWorkers()
        ' The two partners differ only in the third argument of the helper, and the list is
        ' expected to hold R1 alone.
        JobsFUPlaTests.NapraviPartnera("R1", "Marko Markovic", 256)
        JobsFUPlaTests.NapraviPartnera("K1", "Kupac d.o.o.", 254)
        Using f As New MainForm
            KlikniMeni(f, f.rpPLACE, f.btnPLAZaposleni)
            Dim p = Application.OpenForms.OfType(Of PartneriForm)().Single()
            ' The list's data source is set after the form opens, so the test waits for it before
            ' reading.
            Assert.True(SacekajDok(Function() p.GCC.DataSource IsNot Nothing))
            Dim lista = CType(p.GCC.DataSource, DataView)
            Assert.Equal({"R1"}, lista.Cast(Of DataRowView).Select(Function(r) CStr(r("P_SIFRA"))).ToArray())
            p.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AttendanceEntriesOfTwoWorkersAreSavedAndListedForTheirPeriodAndWorker()
        Using f As New MainForm
            RadniciIOsnovica(f)
            Dim ev = JobsFUPlaTests.Pokreni(Of PlateEvidencijaForm)(f, f.rpPLACE, f.btnPLAEvidencija)
            For Each par In {({"R1", "8"}), ({"R2", "6"})}
                Klik(ev.btnNovi)
                ' Editors of earlier passes that are already disposed are skipped, so Single finds
                ' the one just opened.
                Dim s = f.MdiChildren.OfType(Of PlateEvidencijaSingle)().Single(Function(x) Not x.IsDisposed)
                GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
                s.cboGodina.EditValue = 2026S
                s.cboMjesec.EditValue = 803
                s.cboDio.EditValue = 1S
                s.cboRadnik.EditValue = par(0)
                s.cboVrstaRada.EditValue = CType(s.cboVrstaRada.Properties.DataSource, DataTable).Rows(0)("VM")
                s.ceSati.EditValue = CDec(par(1))
                ' R1's first save, dated in April and not March, is expected to raise one message
                ' and leave the editor open; the March date set next then saves.
                If par(0) = "R1" Then
                    s.deDatum.EditValue = #4/10/2026#
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                End If
                s.deDatum.EditValue = #3/10/2026#
                Klik(s.btnSnimi)
                Assert.True(SacekajDok(Function() s.IsDisposed))
            Next
            ev.Close()
            ev = JobsFUPlaTests.Pokreni(Of PlateEvidencijaForm)(f, f.rpPLACE, f.btnPLAEvidencija)
            Dim period = CType(ev.gcPeriod.DataSource, DataTable)
            ' Both entries share one period row, with the month value they were saved under.
            Assert.Equal(1, period.Rows.Count)
            Assert.Equal(803, CInt(period.Rows(0)("EV_MJESEC")))
            Assert.Equal(2, CType(ev.GCZaposleni.DataSource, DataView).Count)
            ' Row handles 0 and 1 of the employees grid are Marko and then Ana; focusing one lists
            ' only that worker's single entry.
            For Each par In {Tuple.Create(0, "Marko Markovic", 8D), Tuple.Create(1, "Ana Anic", 6D)}
                ev.GVZaposleni.FocusedRowHandle = par.Item1
                Dim unosi = CType(ev.GCEvidencija.DataSource, DataTable)
                Assert.Equal(par.Item2, unosi.Rows.Cast(Of DataRow).Single()("Radnik"))
                Assert.Equal(par.Item3, CDec(unosi.Rows(0)("EV_SATI")))
                Assert.Equal("Redovan rad", unosi.Rows(0)("VrstaRada"))
            Next
            ev.Close()
        End Using
    End Sub

    ' The payroll statistics' definitions (PLA Statistika, the staff tab): a new layout saved under the name a person types
    ' in the input box is listed and chosen, so saving it again keeps it under its id (no name is asked again); the
    ' screen opened anew lists that one definition.
    <Fact>
    Public Sub PayrollStatisticsDefinitionSavedTwiceStaysOne()
        Using f As New MainForm
            Dim st = JobsFUPlaTests.Pokreni(Of PlateStatistikaForm)(f, f.rpPLACE, f.btnPLAStatistika)
            Assert.Equal(1, JobsIzvjestajiTests.Imenovano("Kadrovi", Sub() Klik(st.btnSnimi1)))
            Assert.Equal(0, JobsIzvjestajiTests.Imenovano("Kadrovi", Sub() Klik(st.btnSnimi1)))
            st.Close()
            st = JobsFUPlaTests.Pokreni(Of PlateStatistikaForm)(f, f.rpPLACE, f.btnPLAStatistika)
            ' Rows with STA_ID 0 are left out, so only saved definitions are compared.
            Assert.Equal({"Kadrovi"}, CType(st.LookUpKadrovska.Properties.DataSource, DataView).Cast(Of DataRowView)().Where(Function(r) CInt(r("STA_ID")) <> 0).Select(Function(r) CStr(r("STA_NAZIV"))).ToArray())
            st.Close()
        End Using
    End Sub

End Class
