Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The wholesale invoice screen's sub-dialogs (issue "Every job works"): the invoice list is opened from the VP page's item,
' an invoice of two lines is made on it as a person makes it (JobsAlatiTests.Faktura), the dialog is opened from the
' screen's own menu item or label, and what it did is read back on the dialog or on the screen. Seeds and screen helpers
' are the siblings' (JobsKnjizenjeTests, JobsAlatiTests, JobsServisTests), called, not copied.
Public Class JobsPodforme6Tests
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

    ''' <summary>Runs the job on the main window with the licence of the production page (the invoice screen's), then puts it back.</summary>
    Private Shared Sub NaGlavnoj(ByVal posao As Action(Of MainForm))
        JobsKnjizenjeTests.Sifre()
        ' The barcodes, which the start loads with the articles (the output check looks a code up among them).
        classArtikal.QueueArtikalBarkodovi(1)
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                posao(f)
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ''' <summary>Leaves the field as a person leaves it (Leave).</summary>
    Private Shared Sub Napusti(ByVal c As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' The output check (invoice list's menu "Kontrola izlaza"): each line's code is scanned and its counted quantity entered;
    ' an unknown code is refused, a count that differs leaves "control finished" off; when both lines match, the finish
    ' sets the invoice's status 4, which the reopened list shows.
    <Fact>
    Public Sub OutputCheckFinishesWhenEachLinesCountMatchesAndSetsTheStatus()
        NaGlavnoj(Sub(f)
                      JobsAlatiTests.Faktura(f)
                      Dim fak = JobsKnjizenjeTests.Fakture(f)
                      Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                      fak.cm_KontrolaIzlaza.PerformClick()
                      Dim k = f.MdiChildren.OfType(Of FaktureKontrolaIzlaza)().Single()
                      If k.GCSta.DataSource Is Nothing Then JobsAlatiTests.Ucitaj(k)
                      Assert.False(k.btnKontrolaZavrsena.Enabled)
                      ' A code not on the invoice: the error, the field keeps the focus.
                      Dim ok = True
                      Assert.Equal(1, ZatvoriPoruke(Sub() ok = JobsAlatiTests.Unesi(k.txtSifraBarkod, "X9")))
                      Assert.False(ok)
                      ' A1 counted 1 of 2: not finished.
                      Assert.True(JobsAlatiTests.Unesi(k.txtSifraBarkod, "A1"))
                      Assert.Equal(2D, k.ceKolicina.Value)
                      k.ceKolicina.Value = 1D
                      Napusti(k.ceKolicina)
                      Assert.False(k.btnKontrolaZavrsena.Enabled)
                      ' Both lines counted as invoiced.
                      For Each s In {"A1", "A2"}
                          Assert.True(JobsAlatiTests.Unesi(k.txtSifraBarkod, s))
                          Napusti(k.ceKolicina)
                      Next
                      Assert.True(k.btnKontrolaZavrsena.Enabled)
                      Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnKontrolaZavrsena)))
                      Assert.True(k.IsDisposed)
                      ZatvoriPoruke(Sub() fak.Close())
                      fak = JobsKnjizenjeTests.Fakture(f)
                      Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                      Assert.Equal(4, CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ISPORUKA_STATUS)))
                      ZatvoriPoruke(Sub() fak.Close())
                  End Sub)
    End Sub

End Class
