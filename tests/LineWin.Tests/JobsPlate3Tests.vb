Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The attendance's jobs of the PLA page as the program runs them: two workers and the kind of work Redovan rad (a base)
' saved through the program, the attendance screen (btnPLAEvidencija) filling in the hours of all workers on a day and
' on all days of March 2026, and the new time sheet printed from it; the stand-in cloud server (stubs/CloudServer,
' Place.vb) keeps the entries and works the fill-in and the time sheet out of them.
Public Class JobsPlate3Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The workers R1, R2 and the base Redovan rad (hours, work) through its screen, then the attendance screen.</summary>
    Private Shared Function Evidencija(ByVal f As MainForm) As PlateEvidencijaForm
        JobsFUPlaTests.NapraviPartnera("R1", "Marko Markovic", 256)
        JobsFUPlaTests.NapraviPartnera("R2", "Ana Anic", 256)
        Dim os = JobsFUPlaTests.Pokreni(Of PlateOsnoviceForm)(f, f.rpPLACE, f.btnPLAOsnovice)
        Klik(os.btnNovi)
        os.txtNaziv.Text = "Redovan rad"
        os.cboVrsta.SelectedIndex = 0
        os.cboTipObracuna.SelectedIndex = 0
        Klik(os.btnPrintaj)
        os.Close()
        Return JobsFUPlaTests.Pokreni(Of PlateEvidencijaForm)(f, f.rpPLACE, f.btnPLAEvidencija)
    End Function

    ''' <summary>The entry editor for all workers on one day (its mode 2) of March 2026: the note and the time sheet column given.</summary>
    Private Shared Function SviNaDan(ByVal f As MainForm, ByVal ev As PlateEvidencijaForm, ByVal datum As Object, ByVal napomena As String, ByVal kolona As String) As Integer
        Klik(ev.btnNovi)
        Dim s = f.MdiChildren.OfType(Of PlateEvidencijaSingle)().Single(Function(x) Not x.IsDisposed)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
        s.cboGodina.EditValue = 2026S
        s.cboMjesec.EditValue = 803
        s.cboDio.EditValue = 1S
        s.cboVrstaRada.EditValue = CType(s.cboVrstaRada.Properties.DataSource, DataTable).Rows(0)("VM")
        s.rgVrsta.EditValue = 2S
        s.txtNapomena.Text = napomena
        s.cboKolona.EditValue = kolona
        s.deDatum.EditValue = datum
        Dim poruke = ZatvoriPoruke(Sub() Klik(s.btnSnimi))
        If Not s.IsDisposed Then s.Close()
        Return poruke
    End Function

    ''' <summary>The listed entries of the worker in the screen's list of employees (as he is chosen there).</summary>
    Private Shared Function Unosi(ByVal ev As PlateEvidencijaForm, ByVal radnik As Integer) As DataRow()
        ev.GVZaposleni.FocusedRowHandle = radnik
        Return CType(ev.GCEvidencija.DataSource, DataTable).Rows.Cast(Of DataRow).ToArray()
    End Function

    <Fact>
    Public Sub FillingInGivesAllWorkersTheDaysHoursAndTopsUpEveryDayOfTheMonth()
        Using f As New MainForm
            Dim ev = Evidencija(f)
            Assert.Equal(1, SviNaDan(f, ev, Nothing, "", ""))
            Assert.Equal(0, SviNaDan(f, ev, #3/10/2026#, "08:00-16:00", ""))
            For Each radnik In {0, 1}
                Assert.Equal(8D, CDec(Unosi(ev, radnik).Single()("EV_SATI")))
            Next
            ' "Dopuni sate (Dnevno)": every day of March for both, the 10th already full.
            ev.cboOpcije.EditValue = 6S
            For Each radnik In {0, 1}
                Dim r = Unosi(ev, radnik)
                Assert.Equal(31, r.Length)
                Assert.Equal(248D, r.Sum(Function(x) CDec(x("EV_SATI"))))
                Assert.Single(r, Function(x) CDate(x("EV_DATUM")) = #3/10/2026#)
            Next
            ev.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NewTimeSheetGivesEachWorkersDaysWithTheirHoursInTheEntriesColumns()
        Using f As New MainForm
            Dim ev = Evidencija(f)
            SviNaDan(f, ev, #3/10/2026#, "07:00-15:00", "")
            SviNaDan(f, ev, #3/11/2026#, "", "14")
            Dim prije = Application.OpenForms.Count
            GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ev.popEvidencijaNova, New Object() {Nothing})
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            For Each vrijeme In {"", "08:00-16:00"}
                Using r As New PLEvidencijaNovaReport(803, 2026, 1, vrijeme, 0)
                    Dim t = CType(r.DataSource, DataTable)
                    Assert.Equal({"R1", "R1", "R2", "R2"}, t.Rows.Cast(Of DataRow).Select(Function(x) CStr(x("RADNIK"))).ToArray())
                    Dim deseti = t.Rows(0), jedanaesti = t.Rows(1)
                    Assert.Equal("Marko Markovic", deseti("IME"))
                    Assert.Equal(10, CInt(deseti("RBR")))
                    Assert.Equal("8", deseti("UKUPNO"))
                    Assert.Equal(If(vrijeme = "", "07:00", "08:00"), deseti("POCETAK"))
                    ' The 11th's hours are overtime (column 14), not working time.
                    Assert.Equal("8", jedanaesti("N14"))
                    Assert.True(IsDBNull(jedanaesti("UKUPNO")))
                    Assert.Equal(8D, CDec(jedanaesti("SATI")))
                End Using
            Next
            ev.Close()
        End Using
    End Sub

End Class
