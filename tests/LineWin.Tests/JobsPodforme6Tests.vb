Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The wholesale invoice screen's sub-dialogs (issue "Every job works"): the invoice list is opened from the VP page's item,
' an invoice of two lines is made on it as a person makes it (JobsAlatiTests.Faktura), the dialog is opened from the
' screen's own menu item or label, and what it did is read back on the dialog or on the screen. Seeds and screen helpers
' are the siblings' (JobsKnjizenjeTests, JobsAlatiTests, JobsServisTests), called, not copied.
Public Class JobsPodforme6Tests
    Implements IDisposable

    Private server As CloudServer.Server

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

    ''' <summary>Runs the call; the advance invoices' dialog it opens gets radnja (once), each other modal window the answer yes (else it is closed); gives how many of those.</summary>
    Private Shared Function SaAvansnim(ByVal poziv As Action, ByVal radnja As Action(Of FaktureSCHPregledForm)) As Integer
        Dim n = 0, uradjeno = False
        Dim greska As Exception = Nothing
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                                   If m Is Nothing OrElse (uradjeno AndAlso TypeOf m Is FaktureSCHPregledForm) Then Exit Sub
                                   If TypeOf m Is FaktureSCHPregledForm Then
                                       uradjeno = True
                                       Try
                                           radnja(CType(m, FaktureSCHPregledForm))
                                       Catch ex As Exception
                                           greska = ex
                                           m.Close()
                                       End Try
                                       Exit Sub
                                   End If
                                   n += 1
                                   Dim da = Dugme(m)
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        ' The header's background save answers the screen before the failure closes it.
        If greska IsNot Nothing Then Sacekaj(30) : Throw New Exception("U dijalogu: " & greska.Message, greska)
        Return n
    End Function

    ''' <summary>The message box's Yes button (Mono's names it by its text).</summary>
    Private Shared Function Dugme(ByVal c As Control) As Button
        For Each d As Control In c.Controls
            Dim b = If(TypeOf d Is Button AndAlso (CType(d, Button).DialogResult = DialogResult.Yes OrElse d.Text.Replace("&", "") = "Yes"), CType(d, Button), Dugme(d))
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>A new header of K1 saved on the invoice list, of the kind given (0 invoice, 1 advance invoice).</summary>
    Private Shared Sub NovoZaglavlje(ByVal fak As FaktureForm, ByVal vrsta As Integer, Optional ByVal radnja As Action(Of FaktureSCHPregledForm) = Nothing)
        Dim prije = fak.GVZag.RowCount
        Klik(fak.btnNovoZaglavlje)
        ZatvoriPoruke(Sub() JobsAlatiTests.Unesi(fak.txtKupac, "K1"))
        JobsAlatiTests.Unesi(fak.txtKontoPar, "2110")
        JobsAlatiTests.Unesi(fak.txtObrJed, "1")
        fak.ComboVrstaFakture.SelectedIndex = vrsta
        Dim pitanja = SaAvansnim(Sub() Klik(fak.btnSnimiZag), If(radnja, Sub(d) d.Close()))
        Assert.Equal(If(radnja Is Nothing, 0, 1), pitanja)
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount > prije AndAlso Enumerable.Range(0, fak.GVZag.RowCount).All(Function(i) CInt(fak.GVZag.GetRowCellValue(i, fak.colRMZ_ID)) > 0)))
        ' The save's background reads (the new header's lines) answer before the next header is begun.
        Sacekaj(10)
    End Sub

    ' The advance invoices offered on saving a buyer's new invoice (FaktureSCHPregledForm): K1's two advance invoices (the
    ' first with the two lines) are listed; accepting none checked closes the list and the invoice is saved as it is; on the
    ' next invoice the first advance invoice checked is reversed: a new advance invoice with father -14 and the lines
    ' negated, which the list shows, and the advance invoice is no longer offered.
    <Fact>
    Public Sub NewInvoiceOffersTheBuyersAdvanceInvoicesAndReversesTheCheckedOne()
        NaGlavnoj(Sub(f)
                      Dim fak = JobsKnjizenjeTests.Fakture(f)
                      ' An advance invoice with two lines (A1 2 x 10, A2 3 x 5), then a second one.
                      NovoZaglavlje(fak, 1)
                      Dim prva = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
                      Klik(fak.btnNovaStavka)
                      For Each st In {({"A1", 2D, 10D}), ({"A2", 3D, 5D})}
                          Assert.True(JobsAlatiTests.Unesi(fak.txtSifra, CStr(st(0))))
                          Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                          fak.ceKolicina.EditValue = st(1)
                          JobsAlatiTests.Unesi(fak.ceKolicina, CStr(st(1)))
                          fak.ceVPC.EditValue = st(2)
                          JobsAlatiTests.Unesi(fak.ceVPC, CStr(st(2)))
                          JobsKnjizenjeTests.Odgovori(Sub() Klik(fak.btnSnimiSta))
                      Next
                      Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2) AndAlso SacekajStavke(fak.GVSta))
                      Klik(fak.btnOtkaziSta)
                      NovoZaglavlje(fak, 1)
                      Assert.Equal(2, CInt(New classRMZag().PostojiLiAvansnaFaktura(1, "K1", Today)))
                      ' None checked: the list closes.
                      NovoZaglavlje(fak, 0, Sub(d)
                                                Assert.Equal(2, d.gView.RowCount)
                                                Klik(d.btnPrihvati)
                                            End Sub)
                      Assert.Equal(3, fak.GVZag.RowCount)
                      Assert.Equal(2, CInt(New classRMZag().PostojiLiAvansnaFaktura(1, "K1", Today)))
                      Dim iznos = 0D
                      NovoZaglavlje(fak, 0, Sub(d)
                                                Dim red = Enumerable.Range(0, d.gView.RowCount).First(Function(i) CInt(d.gView.GetRowCellValue(i, "ID")) = prva)
                                                iznos = CDec(d.gView.GetRowCellValue(red, "IZNOS"))
                                                JobsPOSTests.Polje(Of GridCheckMarkSelection)(d, "_selektiranO").SelectRow(red, True)
                                                Klik(d.btnPrihvati)
                                            End Sub)
                      Assert.Equal(40.95D, iznos)
                      Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 5))
                      Dim storno = Enumerable.Range(0, 5).Single(Function(i) CInt(fak.GVZag.GetRowCellValue(i, fak.colRMZ_OTAC_ID)) = -14)
                      Assert.Equal("Avansna faktura", fak.GVZag.GetRowCellValue(storno, fak.colRMZ_PodVD))
                      fak.GVZag.FocusedRowHandle = storno
                      Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                      Assert.Equal({-3D, -2D}, Enumerable.Range(0, 2).Select(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZ))).OrderBy(Function(x) x).ToArray())
                      Assert.Equal(1, CInt(New classRMZag().PostojiLiAvansnaFaktura(1, "K1", Today)))
                      ZatvoriPoruke(Sub() fak.Close())
                  End Sub)
    End Sub

    ' An invoice's lines from a calculation (the list's service "from calculations" -> ResponseForm): the warehouse's kept
    ' calculation K-1 of K1 (A1 10, A2 20; seeded as the calculations' screen keeps it) is listed; its lines shown; accepting
    ' none checked is warned and the dialog stays; both lines checked become the invoice's lines with the calculation's prices.
    <Fact>
    Public Sub InvoiceTakesTheCheckedLinesOfTheWarehousesCalculation()
        Dim folder = JobsKnjizenjeTests.Podaci()
        Dim ds As New DataSet("Robno")
        Dim zag = ds.Tables.Add("tblRMZag")
        For Each k In {"RMZ_ID", "RMZ_SKLADISTE", "RMZ_VD"}
            zag.Columns.Add(k, GetType(Integer))
        Next
        zag.Columns.Add("RMZ_DOK") : zag.Columns.Add("RMZ_DATDOK", GetType(Date)) : zag.Columns.Add("RMZ_PARTNER")
        zag.Rows.Add(900, 1, 61, "K-1", Today, "K1")
        Dim sta = ds.Tables.Add("tblRMSta")
        sta.Columns.Add("RMS_ID", GetType(Integer)) : sta.Columns.Add("RMZ_ID", GetType(Integer)) : sta.Columns.Add("RMS_SIFRA")
        For Each k In {"RMS_ULAZ", "RMS_NC", "RMS_VPC", "RMS_MPC"}
            sta.Columns.Add(k, GetType(Decimal))
        Next
        sta.Rows.Add(901, 900, "A1", 10D, 8D, 10D, 11.7D)
        sta.Rows.Add(902, 900, "A2", 20D, 4D, 5D, 5.85D)
        ds.WriteXml(IO.Path.Combine(folder, "Robno.xml"), XmlWriteMode.WriteSchema)
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        NaGlavnoj(Sub(f)
                      Dim fak = JobsKnjizenjeTests.Fakture(f)
                      NovoZaglavlje(fak, 0)
                      Dim poruke = JobsServisTests.UDijalogu(Of ResponseForm)(Sub() JobsDokumenti2Tests.KlikStavke(fak.btnSerisizKalkulacija),
                                                                            Sub(d)
                                                                                Assert.Equal(1, d.GView.RowCount)
                                                                                Assert.Equal("K-1|Kupac d.o.o.", d.GView.GetRowCellValue(0, "RMZ_DOK") & "|" & d.GView.GetRowCellValue(0, "P_NAZIV"))
                                                                                d.GView.FocusedRowHandle = 0
                                                                                Klik(d.btnPrihvati)
                                                                                Assert.True(SacekajDok(Function() d.GVSta.RowCount = 2))
                                                                                d.GVSta.ClearSelection()
                                                                                Klik(d.btnPrihvati)
                                                                                Assert.False(d.IsDisposed)
                                                                                d.GVSta.SelectRow(0) : d.GVSta.SelectRow(1)
                                                                                Klik(d.btnPrihvati)
                                                                            End Sub)
                      Assert.Equal(1, poruke)
                      Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                      Dim redovi = Enumerable.Range(0, 2).Select(Function(i) fak.GVSta.GetRowCellValue(i, fak.colRMS_SIFRA) & "|" & CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZ)) & "|" & CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZVPV)))
                      Assert.Equal({"A1|10|100", "A2|20|100"}, redovi.OrderBy(Function(x) x).ToArray())
                      ZatvoriPoruke(Sub() fak.Close())
                  End Sub)
    End Sub

    ' The output check: A1 counted as invoiced (2), then a quantity typed with the code box left empty is written to no
    ' line, so A2 counted as invoiced finishes the check.
    <Fact>
    Public Sub OutputCheckWritesAQuantityTypedWithoutACodeToNoLine()
        NaGlavnoj(Sub(f)
                      JobsAlatiTests.Faktura(f)
                      Dim fak = JobsKnjizenjeTests.Fakture(f)
                      Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                      fak.cm_KontrolaIzlaza.PerformClick()
                      Dim k = f.MdiChildren.OfType(Of FaktureKontrolaIzlaza)().Single()
                      If k.GCSta.DataSource Is Nothing Then JobsAlatiTests.Ucitaj(k)
                      Assert.True(JobsAlatiTests.Unesi(k.txtSifraBarkod, "A1"))
                      Napusti(k.ceKolicina)
                      k.ceKolicina.Value = 5D
                      Napusti(k.ceKolicina)
                      Assert.True(JobsAlatiTests.Unesi(k.txtSifraBarkod, "A2"))
                      Napusti(k.ceKolicina)
                      Assert.True(k.btnKontrolaZavrsena.Enabled)
                      ZatvoriPoruke(Sub() k.Close())
                      ZatvoriPoruke(Sub() fak.Close())
                  End Sub)
    End Sub

End Class
