Imports System.Windows.Forms
Imports LineWin

' The accruals and deferrals manager (ALAVR "AVR/PVR" -> ALAVRManagerForm) as a person runs it: two prepaid costs posted
' through the journal's own entry and marked AVR with their installments and counter accounts from the journal's AVR menu,
' listed by the manager, posted one installment each into an order that the journal and the accounts' turnover show, and
' released from the list only when confirmed (the stand-in server's AVR.vb works the list out from the kept lines).
Public Class JobsAVRTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Order 10-1 of the journal's entry screen: 1900 debit 1200 (POL-1) and 600 (ZAK-2), 4320 credit 1800.</summary>
    Private Shared Sub Nalog(ByVal f As MainForm, ByVal d As GKDnevniForm)
        Klik(d.btnNovi)
        Dim s = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
        s.LookUpVN.EditValue = "10"
        JobsGKExportTests.Potvrdi(s.LookUpVN)
        s.txtBrojNaloga.Text = "1"
        s.deDatumNaloga.EditValue = New Date(Now.Year, 1, 15)
        For Each stavka In {({"1900", "POL-1", "1200", "0"}), ({"1900", "ZAK-2", "600", "0"}), ({"4320", "R-77", "0", "1800"})}
            JobsAlatiTests.Unesi(s.txtKonto, stavka(0))
            s.txtDokument.Text = stavka(1)
            s.deDatumDok.EditValue = New Date(Now.Year, 1, 15)
            s.MruOpisKnjizenja.Text = "Unaprijed " & stavka(1)
            s.ceDuguje.EditValue = CDec(stavka(2))
            s.cePotrazuje.EditValue = CDec(stavka(3))
            Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimi))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Sacekaj(5)
        Next
        s.Close()
    End Sub

    <Fact>
    Public Sub AVRListsTwoMarkedLinesPostsOneInstallmentEachAndReleasesOnlyWhenConfirmed()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"1900", "Unaprijed placeni troskovi", ""}, {"4320", "Dobavljaci u zemlji", "153"}, {"5500", "Troskovi osiguranja", ""}, {"5510", "Troskovi zakupa", ""})
        ' The journal's table as the main window's start (its exchange) builds it.
        classGKDnevni.cachoGKMaster_CreateStructure()
        Dim pro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim d = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                Nalog(f, d)
                d.Close()
                Sacekaj(10)
                d = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1 AndAlso d.GView.RowCount = 3))
                ' The journal's AVR menu on each prepaid line: its installments and its counter account.
                For Each avr In {({"POL-1", "12", "5500"}), ({"ZAK-2", "6", "5510"})}
                    d.GView.FocusedRowHandle = d.GView.LocateByValue(0, "GKM_DOK", avr(0))
                    d.cm_AVR.PerformClick()
                    Dim s = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
                    Assert.Equal("AVR", s.MRUGalrania1.EditValue)
                    s.txtGalrania2.Text = avr(1)
                    JobsAlatiTests.Unesi(s.txtProtukonto, avr(2))
                    Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimi))
                    Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                    Assert.True(SacekajDok(Function() s.IsDisposed))
                    Sacekaj(5)
                Next
                d.Close()

                Dim a = JobsAlatiTests.Pokreni(Of ALAVRManagerForm)(f, f.rpALATI, f.ALAVR)
                Assert.Equal(2, a.GView.RowCount)
                Dim pol = a.GView.LocateByValue(0, "GKM_DOK", "POL-1")
                Assert.Equal(1200D, CDec(a.GView.GetRowCellValue(pol, "OSTALO")))
                Assert.Equal(12, CInt(a.GView.GetRowCellValue(pol, "GKM_GALRANIA2")))
                Assert.Equal("5500", a.GView.GetRowCellValue(pol, "GKM_PROTUKONTO"))
                ' The PVR side holds none of them.
                a.rgAVRPVR.EditValue = 2S
                Assert.Equal(0, a.GView.RowCount)
                a.rgAVRPVR.EditValue = 1S
                Assert.Equal(2, a.GView.RowCount)

                ' The order's type gives the next number; without a number the posting is refused.
                a.LookUpVN.EditValue = "10"
                JobsGKExportTests.Potvrdi(a.LookUpVN)
                Dim broj = a.txtBrojNaloga.Text
                Assert.NotEqual("", broj)
                a.txtBrojNaloga.Text = ""
                Dim upozorenja = JobsAlatiTests.TekstoviPoruka(Sub() Klik(a.btnKnjizi))
                Assert.Contains("Nedostaje Broj Naloga", Assert.Single(upozorenja))
                Assert.False(a.IsDisposed)
                a.txtBrojNaloga.Text = broj
                upozorenja = JobsAlatiTests.TekstoviPoruka(Sub() Klik(a.btnKnjizi))
                Assert.True(upozorenja.Count = 0, String.Join(Environment.NewLine, upozorenja))
                Assert.True(a.IsDisposed)

                ' One installment of each: 100 of 1200 over 12, 100 of 600 over 6.
                a = JobsAlatiTests.Pokreni(Of ALAVRManagerForm)(f, f.rpALATI, f.ALAVR)
                pol = a.GView.LocateByValue(0, "GKM_DOK", "POL-1")
                Dim zak = a.GView.LocateByValue(0, "GKM_DOK", "ZAK-2")
                Assert.Equal(100D, CDec(a.GView.GetRowCellValue(pol, "RAZGRANICENO")))
                Assert.Equal(1100D, CDec(a.GView.GetRowCellValue(pol, "OSTALO")))
                Assert.Equal(500D, CDec(a.GView.GetRowCellValue(zak, "OSTALO")))
                Assert.Equal(2, classGKDnevni.PopulateTreeListView(0, 0, 0).Rows.Count)
                Using r As New PrometReport("PrometKonta", 0, 0, "", Now)
                    Dim promet = CType(r.DataSource, DataSet).Tables("Promet")
                    Assert.Equal(1600D, CDec(promet.Select("KONTO = '1900'")(0)("SALDO")))
                    Assert.Equal(100D, CDec(promet.Select("KONTO = '5500'")(0)("SALDO")))
                    Assert.Equal(100D, CDec(promet.Select("KONTO = '5510'")(0)("SALDO")))
                End Using

                ' Delete on the lease: No keeps it, Yes releases it.
                a.GView.FocusedRowHandle = zak
                Assert.Equal(1, ZatvoriPoruke(Sub() JobsDokumenti2Tests.Tipka(a.GView, Keys.Delete)))
                Assert.Equal(2, a.GView.RowCount)
                Assert.Equal(1, JobsHotelTests.Da(Sub() JobsDokumenti2Tests.Tipka(a.GView, Keys.Delete)))
                Assert.Equal(1, a.GView.RowCount)
                Assert.Equal("POL-1", a.GView.GetRowCellValue(0, "GKM_DOK"))
                Klik(a.btnIzlaz)
                Assert.True(a.IsDisposed)
            End Using
        Finally
            GL_PRO = pro
        End Try
    End Sub

End Class
