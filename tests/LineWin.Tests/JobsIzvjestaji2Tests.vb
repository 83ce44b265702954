Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' More goods reports of the VP, MP and PRO pages as the program runs them: a wholesale invoice is saved (and posted)
' through its own screens (JobsKnjizenjeTests' seed and helpers), or a receipt calculation and an invoice (JobsUpitiTests'
' seed and documents); the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps them and works the
' report out of them (Knjizenje.vb, IzvjestajiNalogaIProdaje.vb); the report's screen
' is opened from the ribbon, once given a mistake its code checks, and its grid or its printed rows are read. The
' licence flag GL_PRO is set by the tests and put back.
Public Class JobsIzvjestaji2Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly staroPRO As Integer

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staroPRO = GL_PRO
        GL_PRO = 1
        JobsKnjizenjeTests.Sifre()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_PRO = staroPRO
    End Sub

    ' The receipt calculation (A1 10, A2 20) and the invoice (A1 4, A2 10) of JobsUpitiTests, in warehouse 1: they need its
    ' seed (the articles' groups, the supplier), so the server is started anew with it.
    Private Sub UpitiDokumenti(Optional ByVal dokumenti As Boolean = True)
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsUpitiTests.Ucitaj()
        If dokumenti Then JobsUpitiTests.Dokumenti()
    End Sub

    ' The posting orders of the VP page: the invoice of K1 (A1 2 x 10, A2 3 x 5) posted on order 10-2 gives the kind 10
    ' and its order 2 of today; printing with no order chosen warns; with the order chosen the print lists the
    ' invoice's two lines with their purchase and retail values out.
    <Fact>
    Public Sub PostingOrdersListThePostedInvoiceAndPrintItsLines()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaVPFaktura(f)
            Dim n = JobsKnjizenjeTests.Pokreni(Of RMUpitnaNaloziForm)(f, f.rpVP, f.btnVPNaloziKnjizenja)
            Assert.True(SacekajDok(Function() n.GView.RowCount = 1 AndAlso n.gViewNalozi.RowCount = 1))
            Assert.Equal("10", CStr(n.GView.GetRowCellValue(0, n.colGKM_VN)))
            Assert.Equal("2", CStr(n.gViewNalozi.GetRowCellValue(0, n.colNALOG2)))
            Assert.Equal(Today, CDate(n.gViewNalozi.GetRowCellValue(0, n.colDATNALOG2)).Date)
            n.gViewNalozi.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            n.gViewNalozi.SelectRow(0)
            Dim redovi = JobsUpitiTests.Ispisano(n.btnPrintaj)
            ' Each line: warehouse, kind (21), document, code, name, value in at purchase and retail price, out at purchase (2 x 8, 3 x 4) and retail price (with 17 % tax); the group's name heads them.
            Dim iznos = Function(x As Decimal) FormatNumber(x, 2)
            Assert.Equal({"1|21|000001|A1|Mlijeko|" & iznos(0) & "|" & iznos(0) & "|" & iznos(16) & "|" & iznos(23.4D), "1|21|000001|A2|Hljeb|" & iznos(0) & "|" & iznos(0) & "|" & iznos(12) & "|" & iznos(17.55D)},
                         redovi.Where(Function(r) r.Length > 10 AndAlso {"A1", "A2"}.Contains(r(5))).Select(Function(r) String.Join("|", {r(1), r(2), r(3)}.Concat(r.Skip(5).Take(6)))).ToArray())
            Assert.Contains(redovi, Function(r) r.Contains("Usluge"))
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' The articles' sales of the VP page: an unknown buyer's code opens the partners' list, whose closing clears it;
    ' A1's posted invoice lines are the invoice to K1 (2 at 10); with no article named and the buyer K1 both lines come
    ' back; the unposted invoices have none.
    <Fact>
    Public Sub ArticleSalesListTheInvoicedLinesOfTheArticleAndBuyer()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaVPFaktura(f)
            Dim p = JobsKnjizenjeTests.Pokreni(Of RMProdajaArtiklaForm)(f, f.rpVP, f.btnVPProdajaArtikla)
            Dim hp = p.Handle
            p.txtPartner.Text = "X9"
            Assert.Equal(1, ZatvoriPoruke(Sub() JobsKnjizenjeTests.Unesi(p.txtPartner, "X9")))
            Assert.Equal("", p.txtPartner.Text)
            Dim osvjezi = Function() As String()
                              p.GControl.DataSource = Nothing
                              Klik(p.btnOsvjezi)
                              Assert.True(SacekajDok(Function() p.GControl.DataSource IsNot Nothing))
                              Return Enumerable.Range(0, p.GView.RowCount).Select(Function(i) String.Join("|", p.GView.GetRowCellValue(i, "ART_SIFRA"), p.GView.GetRowCellValue(i, "KUPAC"),
                                                                                                            CDec(p.GView.GetRowCellValue(i, "RMS_IZLAZ")).ToString("0.##"), CDec(p.GView.GetRowCellValue(i, "RMS_VPC")).ToString("0.##"))).ToArray()
                          End Function
            p.txtSifra.Text = "A1"
            Assert.Equal({"A1|Kupac d.o.o.|2|10"}, osvjezi())
            Assert.Equal("1", p.lblCount.Text)
            p.txtSifra.Text = ""
            JobsKnjizenjeTests.Unesi(p.txtPartner, "K1")
            Assert.Equal({"A1|Kupac d.o.o.|2|10", "A2|Kupac d.o.o.|3|5"}, osvjezi().OrderBy(Function(x) x).ToArray())
            p.rgKnjizeno.EditValue = 0S
            Assert.Empty(osvjezi())
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' The articles by producer of the VP page: with no article group ticked it warns; with the group of A1 and A2 ticked,
    ' this month at the retail price, the calculation's and the invoice's lines are summed per article under the (empty)
    ' producer, their group and cost centre.
    <Fact>
    Public Sub ArticlesByProducerSumTheInvoicedLines()
        UpitiDokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = JobsKnjizenjeTests.Pokreni(Of ArtikliPoProizvodjacu)(f, f.rpVP, f.btnVPArtikliPoProizvodjacu)
            Dim grupe = CType(GetType(ArtikliPoProizvodjacu).GetField("selektGrupa", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p), GridCheckMarkSelection)
            grupe.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            grupe.SelectRow(Enumerable.Range(0, p.gViewGrupe.RowCount).Single(Function(i) CStr(p.gViewGrupe.GetRowCellValue(i, "AGP_NAZIV")) = "Namirnice"), True)
            ' The options as a person ticks them (the hidden screen's radio groups show no choice): producers, cost centres, analytic, retail price.
            p.rgProizvUvoznik.SelectedIndex = 0 : p.rgObrJedPrimalac.SelectedIndex = 0 : p.rgSintAnalitika.SelectedIndex = 1
            p.rgCijene.EditValue = CByte(3)
            Dim redovi = JobsUpitiTests.Ispisano(p.btnPrintaj)
            ' Code, name, out, stock, value in and out at the retail price (A1 10 x 1.71 x 1.17 in, 4 x 2.00 x 1.17 out); the groups' headers.
            Dim iznos = Function(x As Decimal) FormatNumber(x, 2)
            Assert.Equal({"A1|Mlijeko|" & iznos(4) & "|" & iznos(6) & "|" & iznos(17.1D) & "|" & iznos(9.36D), "A2|Hljeb|" & iznos(10) & "|" & iznos(10) & "|" & iznos(17) & "|" & iznos(11.7D)},
                         redovi.Where(Function(r) r.Length = 10 AndAlso {"A1", "A2"}.Contains(r(0))).Select(Function(r) String.Join("|", r(0), r(1), r(3), r(4), r(5), r(6))).OrderBy(Function(x) x).ToArray())
            Assert.Contains(redovi, Function(r) r(0) = "Namirnice" AndAlso r(4) = iznos(34.1D) AndAlso r(5) = iznos(21.06D))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' Each page's item opens one screen with its page's warehouses (VP 1 and 4, MP 2, PRO 3): the articles by producer and
    ' the norm against the actual out; the posting orders are titled by their page.
    <Fact>
    Public Sub EachPagesItemsOpenTheirScreenForThePagesWarehouses()
        UpitiDokumenti(False)
        Using f As New MainForm
            Dim h = f.Handle
            Dim skladista = Function(v As DevExpress.XtraGrid.Views.Grid.GridView) String.Join(",", Enumerable.Range(0, v.RowCount).Select(Function(i) Convert.ToString(v.GetRowCellValue(i, "SKL_ID"))).OrderBy(Function(x) x))
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPArtikliPoProizvodjacu), CObj(f.btnVPNormativStvarno), CObj(f.btnVPNaloziKnjizenja), "1,4", 1594),
                             Tuple.Create(CObj(f.rpMP), CObj(f.btnMPArtikliPoProizvodjacu), CObj(f.btnMPNormativStvarno), CObj(f.btnMPNaloziKnjizenja), "2", 1595),
                             Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROArtikliPoProizvodjacu), CObj(f.btnPRONormativStvarno), CObj(f.btnPRONaloziKnjizenja), "3", 1596)}
                Dim a = JobsKnjizenjeTests.Pokreni(Of ArtikliPoProizvodjacu)(f, par.Item1, par.Item2)
                Assert.Equal(par.Item5, skladista(a.GView))
                ZatvoriPoruke(Sub() a.Close())
                a.Dispose()
                Dim n = JobsKnjizenjeTests.Pokreni(Of RMNormativStvarnoForm)(f, par.Item1, par.Item3)
                Assert.Equal(par.Item5, skladista(n.GView))
                ZatvoriPoruke(Sub() n.Close())
                n.Dispose()
                Dim o = JobsKnjizenjeTests.Pokreni(Of RMUpitnaNaloziForm)(f, par.Item1, par.Item4)
                Assert.Equal(LR(par.Item6, -1), o.Text)
                ZatvoriPoruke(Sub() o.Close())
                o.Dispose()
            Next
        End Using
    End Sub

    ' A wholesale invoice of K1 saved on the VP page (not posted): A1 2 x 10 with a 10 % discount, A2 3 x 5 without.
    Private Shared Sub FakturaSPopustom(ByVal f As MainForm)
        Dim fak = JobsKnjizenjeTests.Fakture(f)
        Klik(fak.btnNovoZaglavlje)
        JobsKnjizenjeTests.Odgovori(Sub()
                                        JobsKnjizenjeTests.Unesi(fak.txtKupac, "K1")
                                        JobsKnjizenjeTests.Unesi(fak.txtKontoPar, "2110")
                                        JobsKnjizenjeTests.Unesi(fak.txtObrJed, "1")
                                        Klik(fak.btnSnimiZag)
                                    End Sub)
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
        Klik(fak.btnNovaStavka)
        For Each s In {({"A1", 2D, 10D, 10D}), ({"A2", 3D, 5D, 0D})}
            JobsKnjizenjeTests.Odgovori(Sub()
                                            JobsKnjizenjeTests.Unesi(fak.txtSifra, CStr(s(0)))
                                            Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                                            fak.ceKolicina.EditValue = s(1)
                                            JobsKnjizenjeTests.Unesi(fak.ceKolicina, CStr(s(1)))
                                            fak.ceVPC.EditValue = s(2)
                                            JobsKnjizenjeTests.Unesi(fak.ceVPC, CStr(s(2)))
                                            fak.cePopustPos.EditValue = s(3)
                                            JobsKnjizenjeTests.NapustiPolje(fak.cePopustPos)
                                        End Sub)
            JobsKnjizenjeTests.Odgovori(Sub() Klik(fak.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
        Klik(fak.btnOtkaziSta)
        Sacekaj(10)
        ZatvoriPoruke(Sub() fak.Close())
    End Sub

    ' The discounts of the VP page: for last year (before the invoice) none; for this year the invoice's discounted line
    ' (A1, 10 %, to K1), not A2's undiscounted one; the MP page's item (no retail invoice) none.
    <Fact>
    Public Sub DiscountsListTheDiscountedInvoiceLinesOfThePagesWarehouses()
        Using f As New MainForm
            Dim h = f.Handle
            FakturaSPopustom(f)
            Dim p = JobsKnjizenjeTests.Pokreni(Of PopustiForm)(f, f.rpVP, f.btnVPPopusti)
            Dim redovi = Function() As String()
                             p.GControl.DataSource = Nothing
                             Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnOsvjezi)))
                             Return Enumerable.Range(0, p.GView.RowCount).Select(Function(i) String.Join("|", p.GView.GetRowCellValue(i, "RMS_SIFRA"), CDec(p.GView.GetRowCellValue(i, "RMS_POPUSTPOS")).ToString("0.##"),
                                                                                                           p.GView.GetRowCellValue(i, "P_NAZIV"))).ToArray()
                         End Function
            p.deOdDatuma.EditValue = New Date(Today.Year - 1, 1, 1)
            p.deDodatuma.EditValue = New Date(Today.Year - 1, 12, 31)
            Assert.Empty(redovi())
            p.deOdDatuma.EditValue = New Date(Today.Year, 1, 1)
            p.deDodatuma.EditValue = Today
            Assert.Equal({"A1|10|Kupac d.o.o."}, redovi())
            ZatvoriPoruke(Sub() p.Close())
            Dim m = JobsKnjizenjeTests.Pokreni(Of PopustiForm)(f, f.rpMP, f.btnMPPopusti)
            m.deOdDatuma.EditValue = New Date(Today.Year, 1, 1)
            Klik(m.btnOsvjezi)
            Assert.Equal(0, m.GView.RowCount)
            ZatvoriPoruke(Sub() m.Close())
        End Using
    End Sub

    ' The article info of the VP page: F2 (the months' sales and purchases) before any search opens nothing; for A1 with
    ' prices, after the receipt calculation (10 in) and the invoice (4 out), warehouse 1 shows the stock 6, 4 out and sold,
    ' today's 10 in and 4 out; its purchases are the calculation's line; F2 gives this month's 10 purchased, 4 sold.
    <Fact>
    Public Sub ArticleInfoShowsStockSalesPurchasesAndTheMonths()
        UpitiDokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim a = Otvori(Of RMArtikalInfoForm)(f, f.rpVP, f.btnVPArtikalInfo)
            ' The period as a person picks it: this year, as the screen's own default (1 January to "31/12/yyyy") would give.
            a.deOdDatuma.EditValue = New Date(Today.Year, 1, 1)
            a.deDodatuma.EditValue = New Date(Today.Year, 12, 31)
            GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(a, New Object() {EventArgs.Empty})
            Dim tipka = Sub() GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(a, New Object() {New KeyEventArgs(Keys.F2)})
            tipka()
            Assert.Empty(f.MdiChildren.OfType(Of RMArtikalInfoProdajaNabavkaMjeseci)())
            a.txtSifra.Text = "A1"
            a.rgSkladista.SelectedIndex = 1
            Klik(a.btnOsvjezi)
            Dim red = Function(v As DevExpress.XtraGrid.Views.Grid.GridView, kolone As String()) String.Join("|", kolone.Select(Function(k) If(TypeOf v.GetRowCellValue(0, k) Is Decimal, CDec(v.GetRowCellValue(0, k)).ToString("0.##", Globalization.CultureInfo.InvariantCulture), Convert.ToString(v.GetRowCellValue(0, k)))))
            ' Warehouse, code, stock before the year, stock, available, out, sold, in and out today; the price list's purchase, selling and retail prices.
            Assert.Equal(1, a.GView.RowCount)
            Assert.Equal("1|A1|0|6|6|4|4|10|4|1|1.71|2", red(a.GView, {"SKLADISTE", "ART_SIFRA", "POC", "STANJE", "RASPOLOZIVO", "IZLAZ", "PRODAJA", "DNEVNIULAZ", "DNEVNIIZLAZ", "NC", "VPC", "MPC"}))
            ' The purchase: warehouse, calculation 1 from D1, 10 at the invoice price 1.20.
            Assert.Equal(1, a.GViewNabavka.RowCount)
            Assert.Equal("1|1|D1|10|1.2", red(a.GViewNabavka, {"RMZ_SKLADISTE", "RMZ_DOK", "RMZ_PARTNER", "RMS_ULAZ", "RMS_FC"}))
            tipka()
            Dim m = f.MdiChildren.OfType(Of RMArtikalInfoProdajaNabavkaMjeseci)().Single()
            GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, New Object() {EventArgs.Empty})
            ' This month of this year: 10 purchased, 4 sold (last year's columns 0).
            Dim mjesec = Today.Month.ToString("00") & ":"
            Assert.Contains(mjesec & FormatNumber(0, 0).PadLeft(11) & "  " & FormatNumber(0, 0).PadLeft(11) & "      " & mjesec & FormatNumber(10, 0).PadLeft(11) & "  " & FormatNumber(4, 0).PadLeft(11), m.memoInfoArtikla.Text)
            m.Close()
            ZatvoriPoruke(Sub() a.Close())
        End Using
    End Sub

    ' The posting orders of the VP page, the invoice of K1 posted today: the year before picked in the year box (no order
    ' posted in it) lists no kind and no order.
    <Fact>
    Public Sub PostingOrdersOfAYearWithNoOrdersListNone()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaVPFaktura(f)
            Dim n = JobsKnjizenjeTests.Pokreni(Of RMUpitnaNaloziForm)(f, f.rpVP, f.btnVPNaloziKnjizenja)
            Assert.True(SacekajDok(Function() n.GView.RowCount = 1 AndAlso n.gViewNalozi.RowCount = 1))
            n.cboGodine.Properties.Items.Add(CStr(Today.Year - 1))
            n.cboGodine.SelectedIndex = n.cboGodine.Properties.Items.Count - 1
            Assert.Equal(0, n.GView.RowCount)
            Assert.Equal(0, n.gViewNalozi.RowCount)
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

End Class
