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

    ''' <summary>The kept invoices' ids, oldest first, each given the fiscal receipt's number that the fiscal printing leaves on it (saved through the header's own save).</summary>
    Private Shared Function Fiskalizirane(ByVal fak As FaktureForm, ParamArray brojevi As String()) As List(Of Integer)
        Dim ids = Enumerable.Range(0, fak.GVZag.RowCount).Select(Function(i) CInt(fak.GVZag.GetRowCellValue(i, fak.colRMZ_ID))).OrderBy(Function(x) x).ToList()
        For i = 0 To brojevi.Length - 1
            Dim z As New classRMZag(ids(i))
            z.P26_RMZ_BF = brojevi(i)
            Dim poruka = ""
            Assert.Equal(0, ZatvoriPoruke(Sub() Call New classRMSnimiZagAsync(False, z, "", "") With {.oldID = ids(i), .iTip = 1}.SnimiZagSync(poruka)))
            Assert.Equal("", poruka)
        Next
        Return ids
    End Function

    ' The reversed receipt's pick (a new invoice's label "RF"): the buyer's fiscalized invoices of the warehouse; with no buyer
    ' the list is empty and accepting keeps the dialog open; for K1 both invoices, and the second one's fiscal number picked
    ' goes into the new invoice's RF field and makes it a complained invoice.
    <Fact>
    Public Sub ReversalPickListsTheBuyersFiscalizedInvoicesAndTakesTheChosenNumber()
        NaGlavnoj(Sub(f)
                      JobsAlatiTests.Faktura(f)
                      Dim fak = JobsKnjizenjeTests.Fakture(f)
                      ' A second invoice of K1 (its header).
                      Klik(fak.btnNovoZaglavlje)
                      Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub()
                                                                     JobsAlatiTests.Unesi(fak.txtKupac, "K1")
                                                                     JobsAlatiTests.Unesi(fak.txtKontoPar, "2110")
                                                                     JobsAlatiTests.Unesi(fak.txtObrJed, "1")
                                                                     Klik(fak.btnSnimiZag)
                                                                 End Sub)
                      Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVZag.GetRowCellValue(i, fak.colRMZ_ID)) > 0)), String.Join("/", poruke))
                      Fiskalizirane(fak, "101", "102")
                      Klik(fak.btnNovoZaglavlje)
                      Assert.Equal(0, JobsServisTests.UDijalogu(Of FaktureSCHPregledForm)(Sub() Klik(fak.lblRF),
                                                                                        Sub(d)
                                                                                            Assert.Equal(0, d.gView.RowCount)
                                                                                            Klik(d.btnPrihvati)
                                                                                            Assert.False(d.IsDisposed)
                                                                                            Klik(d.btnOtkazi)
                                                                                        End Sub))
                      Assert.Equal("", fak.txtRF.Text)
                      ZatvoriPoruke(Sub() JobsAlatiTests.Unesi(fak.txtKupac, "K1"))
                      JobsServisTests.UDijalogu(Of FaktureSCHPregledForm)(Sub() Klik(fak.lblRF),
                                                                        Sub(d)
                                                                            Assert.Equal({"101", "102"}, Enumerable.Range(0, d.gView.RowCount).Select(Function(i) CStr(d.gView.GetRowCellValue(i, "BrojFiskalnogIsjecka"))).ToArray())
                                                                            d.gView.FocusedRowHandle = 1
                                                                            Klik(d.btnPrihvati)
                                                                        End Sub)
                      Assert.Equal("102", fak.txtRF.Text)
                      Assert.Equal(2, fak.ComboVrstaFakture.SelectedIndex)
                      Klik(fak.btnOtkaziZag)
                      ZatvoriPoruke(Sub() fak.Close())
                  End Sub)
    End Sub

End Class
