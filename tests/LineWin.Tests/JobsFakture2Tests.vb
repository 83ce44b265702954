Imports System.Windows.Forms
Imports LineWin

' The wholesale invoice screen (ribbon btnVPFakture -> FaktureForm) beyond its first save (issue "Every job works"): the
' header of a saved invoice is changed through the screen's own button, and lines are added after that. Seeds and screen
' helpers are the siblings' (JobsKnjizenjeTests, JobsAlatiTests), called, not copied.
Public Class JobsFakture2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' A saved invoice of K1 with two lines (JobsAlatiTests.Faktura): its header opened again (btnIzmjeniZaglavlje) shows the
    ' buyer's account; without a number the save is refused; a new note, date and driver are saved; a third line entered by its code
    ' after that is taken; a new screen reads the changed header and the three lines back, and saves the header as read.
    <Fact>
    Public Sub SavedInvoicesHeaderChangeKeepsTheBuyersAccountAndTakesANewLine()
        JobsKnjizenjeTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Dim datum = Today.AddDays(If(Today.DayOfYear > 1, -1, 1))
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsAlatiTests.Faktura(f)
                Dim fak = JobsKnjizenjeTests.Fakture(f)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2) AndAlso JobsAlatiTests.SacekajFakturu(fak))
                Klik(fak.btnIzmjeniZaglavlje)
                Assert.False(fak.SCC.Enabled)
                Assert.Equal("2110", fak.txtKontoPar.Text)
                ' The number emptied: refused.
                fak.txtBroj.Text = ""
                Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() Klik(fak.btnSnimiZag)).Count)
                Assert.False(fak.SCC.Enabled)
                fak.txtBroj.Text = "000001"
                fak.txtNapomena.Text = "Isporuka u petak"
                fak.deDatum.EditValue = datum
                JobsAlatiTests.Unesi(fak.txtVozac, "K1")
                Dim poruke = JobsAlatiTests.Odgovori(Sub() Klik(fak.btnSnimiZag))
                Assert.True(poruke.Count = 0, String.Join("/", poruke))
                Assert.True(fak.SCC.Enabled)
                Sacekaj(10)
                Assert.True(JobsAlatiTests.SacekajFakturu(fak))
                ' A third line by its code after the header's change (A2 is on the invoice already: the question whether to add it again, answered yes).
                Klik(fak.btnNovaStavka)
                Dim uzeto = False
                poruke = JobsAlatiTests.Odgovori(Sub() uzeto = JobsAlatiTests.Unesi(fak.txtSifra, "A2"))
                Assert.True(uzeto)
                Assert.Contains(LR(1502, -1), Assert.Single(poruke))
                Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                fak.ceKolicina.EditValue = 4D
                JobsAlatiTests.Unesi(fak.ceKolicina, "4")
                fak.ceVPC.EditValue = 6D
                JobsAlatiTests.Unesi(fak.ceVPC, "6")
                poruke = JobsAlatiTests.Odgovori(Sub() Klik(fak.btnSnimiSta))
                Assert.DoesNotContain(poruke, Function(p) p.Contains(LR(177, -1)))
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 3 AndAlso Enumerable.Range(0, 3).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)), String.Join("/", poruke))
                Klik(fak.btnOtkaziSta)
                Sacekaj(10)
                Assert.True(JobsAlatiTests.SacekajFakturu(fak))
                ZatvoriPoruke(Sub() fak.Close())
                fak = JobsKnjizenjeTests.Fakture(f)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 3) AndAlso JobsAlatiTests.SacekajFakturu(fak))
                Assert.Equal(59D, Enumerable.Range(0, 3).Sum(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZVPV))))
                ' The saved header as its button reads it from the server.
                Klik(fak.btnIzmjeniZaglavlje)
                Assert.Equal({"Isporuka u petak", "2110", "K1", "K1"}, {fak.txtNapomena.Text, fak.txtKontoPar.Text, fak.txtKupac.Text, fak.txtVozac.Text})
                Assert.Equal(datum, CDate(fak.deDatum.EditValue).Date)
                ' Saved again as it was read (account and driver with their codes): taken.
                poruke = JobsAlatiTests.Odgovori(Sub() Klik(fak.btnSnimiZag))
                Assert.True(poruke.Count = 0, String.Join("/", poruke))
                Sacekaj(10)
                Assert.True(JobsAlatiTests.SacekajFakturu(fak))
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

End Class
