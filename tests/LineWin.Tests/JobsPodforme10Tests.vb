Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The general ledger journal's sub-dialogs (GK "Unos podataka" -> GKDnevniForm): the reposting rules (its item
' btnPreknjizavanje -> GKPreknjizavanje) and the split of a line over the cost units (its context menu's
' cm_RasporedTroskova -> GKRasporedTroskovaForm), against the stand-in cloud server (stubs/CloudServer, PodformeDnevnika.vb).
Public Class JobsPodforme10Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' Three cost units for the split.
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsPodforme10Seed")
        Directory.CreateDirectory(folder)
        ' Each entry such as "1 Uprava" is split at its space into OJ_ID and OJ_NAZIV, and every
        ' unit is written active, which gives the units 1, 2 and 3.
        File.WriteAllText(Path.Combine(folder, "ObrJed.xml"), "<ObrJed>" & String.Concat({"1 Uprava", "2 Prodaja", "3 Servis"}.Select(Function(o) "<tblObrJed><OJ_ID>" & o.Split(" "c)(0) & "</OJ_ID><OJ_NAZIV>" & o.Split(" "c)(1) & "</OJ_NAZIV><OJ_Aktivno>1</OJ_Aktivno></tblObrJed>")) & "</ObrJed>")
        ' The server listens on the port of the program's cloud address, so the program's calls
        ' reach this seed folder and the users file beside the tests.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    ' A rent of 1000 on unit 1 split 50/30/15 (95%: its amounts do not make the line's, refused, the dialog stays), then
    ' 50/30/20: the journal read again holds the line as 500, 300 and 200 on the units 1, 2 and 3.
    <Fact>
    Public Sub CostSplitOfAJournalLineOverThreeUnits()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"5510", "Troskovi zakupa", ""})
        classGKDnevni.cachoGKMaster_CreateStructure()
        ' Clone gives an empty table with the master's columns, so NewRow makes a row of that
        ' shape without touching the cached table.
        Dim n = classGKDnevni.cachoGKMaster.Clone().NewRow()
        ' GKM_ID −1 marks the row as new for the save.
        n("GKM_ID") = -1 : n("GKM_VN") = "10" : n("GKM_NALOG") = "1" : n("GKM_DATNALOG") = New Date(Now.Year, 3, 1) : n("GKM_GODINA") = CShort(Now.Year)
        n("GKM_KONTO") = "5510" : n("GKM_OBRJED") = "1" : n("GKM_OPIS") = "Zakup" : n("GKM_DATDOK") = New Date(Now.Year, 3, 1)
        n("GKM_DUGUJE") = 1000D : n("GKM_POTRAZUJE") = 0D : n("GKM_SALDO") = 1000D
        Dim poruka = ""
        ' The line is saved synchronously; an empty message afterwards means the save reported no
        ' error.
        Call New classSnimiGKDnevni(True, Drow_DS(n, False)).SnimiStakvuSync(poruka)
        Assert.Equal("", poruka)
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            ' The journal loads its rows after opening, so the test waits for the one line before
            ' focusing it.
            Assert.True(SacekajDok(Function() d.GView.RowCount = 1))
            d.GView.FocusedRowHandle = 0
            ' posto finds a unit's percent box by its tooltip "P" and its Tag, the unit id. It
            ' types the percent and raises LostFocus through reflection, so the dialog takes the
            ' value in as when a person leaves the box.
            Dim posto = Sub(r As GKRasporedTroskovaForm, oj As String, p As Decimal)
                            Dim t = r.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Single(Function(x) x.ToolTip = "P" AndAlso CStr(x.Tag) = oj)
                            t.Text = CStr(p)
                            GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t, New Object() {EventArgs.Empty})
                        End Sub
            ' UDijalogu opens the dialog from the journal line's context menu, runs the work on
            ' it, and is expected to report the dialog once.
            Assert.Equal(1, JobsServisTests.UDijalogu(Of GKRasporedTroskovaForm)(Sub() d.cm_RasporedTroskova.PerformClick(),
                                                                                   Sub(r)
                                                                                       ' 50 + 30 + 15 % of 1000 makes only 500 + 300 + 150
                                                                                       ' = 950, not the line's 1000.
                                                                                       posto(r, "1", 50) : posto(r, "2", 30) : posto(r, "3", 15)
                                                                                       Klik(r.btnSnimi)
                                                                                       Assert.False(r.IsDisposed)
                                                                                       posto(r, "3", 20)
                                                                                       Klik(r.btnSnimi)
                                                                                   End Sub))
            ' The saved split replaces the one line with three.
            Assert.True(SacekajDok(Function() d.GView.RowCount = 3))
            ' Each row becomes "unit:debit", sorted so the grid's order does not matter.
            Dim linije = Enumerable.Range(0, 3).Select(Function(i) d.GView.GetRowCellValue(i, d.colGKM_OBRJED) & ":" & CDec(d.GView.GetRowCellValue(i, d.colGKM_DUGUJE)).ToString("0")).OrderBy(Function(x) x)
            Assert.Equal({"1:500", "2:300", "3:200"}, linije)
            d.Close()
        End Using
    End Sub

    ' The journal's "reposting" (btnPreknjizavanje -> GKPreknjizavanje): two rules saved (5510 -> 1900, 5500 -> 1900 not
    ' active), a third without its target account warned of and not saved; the screen opened again lists the active one, and
    ' its option "all" both.
    <Fact>
    Public Sub RepostingRulesAreSavedAndOneWithoutItsTargetIsRefused()
        ' The three accounts must exist: 1900 as the target, and 5500 and 5510 as the sources.
        JobsGKUpitTests.Konta({"1900", "Unaprijed placeni troskovi", ""}, {"5500", "Troskovi osiguranja", ""}, {"5510", "Troskovi zakupa", ""})
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            ' otvori clicks the journal's bar item and returns the reposting form once it has
            ' loaded.
            Dim otvori = Function() As GKPreknjizavanje
                             JobsStalnaTests.KlikStavke(d.btnPreknjizavanje)
                             Return JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of GKPreknjizavanje)().Single())
                         End Function
            Dim p = otvori()
            Assert.Equal(0, p.GView.RowCount)
            ' Each triple is the source, the target and the count of messages expected. Only the
            ' last, with no target, expects one, and it is not saved.
            For Each par In {({"5510", "1900", "0"}), ({"5500", "1900", "0"}), ({"5500", "", "1"})}
                Klik(p.btnNovi)
                p.txtSaKonta.Text = par(0) : p.txtNaKonto.Text = par(1) : p.ceAktivno.Checked = par(0) = "5510"
                Assert.Equal(CInt(par(2)), ZatvoriPoruke(Sub() Klik(p.btnPreknjizi)))
                Sacekaj(2)
            Next
            Klik(p.btnIzlaz)
            p.Close()
            p = otvori()
            ' Reopened, the screen lists only the active rule, 5510; the third rule was never
            ' stored.
            Assert.Equal(1, p.GView.RowCount)
            ' Option 0 lists the inactive 5500 rule as well.
            p.cboOpcije.EditValue = 0S
            Dim pravila = Enumerable.Range(0, p.GView.RowCount).Select(Function(i) p.GView.GetRowCellValue(i, p.colPRE_SAKONTA) & ">" & p.GView.GetRowCellValue(i, p.colPRE_NAKONTO)).OrderBy(Function(x) x)
            Assert.Equal({"5500>1900", "5510>1900"}, pravila)
            p.Close()
            d.Close()
        End Using
    End Sub

End Class
