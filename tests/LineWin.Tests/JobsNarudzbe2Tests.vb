Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The supplier orders' wizards beyond the line wizard: the consolidated order of the header wizard
' (NarudzbeDobavWizardZag) made from the customer orders, worked in its screen (NarudzbeDobavZbirna) and closed into a
' supplier order. Opened from MainForm's ribbon click against the stand-in cloud server (stubs/CloudServer,
' in-process on 127.0.0.1); the order wizards that propose lines (automatic, up to the maximum) from the documents
' JobsUpitiTests makes. Seeded as JobsUpitiTests (its articles' limits) with two ways of payment.
Public Class JobsNarudzbe2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        ' The orders' ways of payment, of a kind (NP_TIP) the invoices take none of by default (as JobsUpitiTests' invoice, without any).
        Dim placanja As New DataSet("NaciniPlacanja")
        Dim t = placanja.Tables.Add("tblNaciniPlacanja")
        For Each k In {"NP_ID", "NP_NAZIV", "NP_AKTIVNO", "NP_TIP"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "Gotovina", 1, 1) : t.Rows.Add(2, "Virman", 1, 2)
        placanja.WriteXml(Path.Combine(folder, "NaciniPlacanja.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' An MDI child the screen opened (Show on the hidden main window), its Load raised.
    Private Shared Function Otvorena(Of T As Form)(ByVal f As MainForm) As T
        Dim forma = f.MdiChildren.OfType(Of T)().Last()
        Dim h = forma.Handle
        JobsNarudzbeTests.Ucitana(forma)
        Return forma
    End Function

    ' Two customer orders of K1 on the VP page saved through the order screen: A1 2, A2 3 and A1 1, A2 4.
    Private Shared Sub Korpe()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsNarudzbeTests.Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            For Each n In {({2D, 3D}), ({1D, 4D})}
                Dim broj = nar.GVZag.RowCount + 1
                Klik(nar.btnNovoZaglavlje)
                JobsNarudzbeTests.Unesi(nar.txtKupac, "K1")
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
                Assert.True(SacekajDok(Function() nar.GVZag.RowCount = broj AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
                For i = 0 To 1
                    Klik(nar.btnNovaStavka)
                    Assert.True(JobsNarudzbeTests.Unesi(nar.txtSifra, {"A1", "A2"}(i)))
                    nar.ceKolicina.EditValue = n(i)
                    JobsNarudzbeTests.Unesi(nar.ceKolicina, CStr(n(i)))
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
                Next
                Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
            Next
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    Private Shared Function Kolicina(ByVal z As NarudzbeDobavZbirna, ByVal sifra As String, ByVal kolona As DevExpress.XtraGrid.Columns.GridColumn) As Decimal
        Return CDec(z.GVSta.GetRowCellValue(z.GVSta.LocateByValue(0, z.colNAS_SIFRA, sifra), kolona))
    End Function

    ' Two customer orders of K1 (A1 2, A2 3; A1 1, A2 4) are the header wizard's baskets: a new consolidated order without a
    ' checked basket is refused; from the first it has A1 2, A2 3; the second joins it (A1 3, A2 7). In its screen A1 is
    ' ordered from K1 (3 at 8.00) and the rest of A2 rejected; the overview by supplier lists K1's line; the order closes
    ' into the archive and a supplier order of K1 with A1 3 is in the supplier orders' list.
    <Fact>
    Public Sub ConsolidatedOrderOfTwoCustomerOrdersClosesIntoASupplierOrder()
        JobsUpitiTests.Ucitaj()
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        Korpe()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
            JobsDokumenti2Tests.KlikStavke(nar.btnNovoZagWizard)
            Dim w = Otvorena(Of NarudzbeDobavWizardZag)(f)
            Assert.Equal(2, w.GVZag.RowCount)
            Assert.Equal(0, w.GVAktivna.RowCount)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(w.btnNovaZbirna)))
            Dim korpe = CType(GetType(NarudzbeDobavWizardZag).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w), GridCheckMarkSelection)
            korpe.SelectRow(0, True)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnNovaZbirna)))
            Dim z = Otvorena(Of NarudzbeDobavZbirna)(f)
            Assert.Equal(2, z.GVSta.RowCount)
            Assert.Equal({2D, 3D}, {Kolicina(z, "A1", z.colNAS_KOLICINA), Kolicina(z, "A2", z.colNAS_KOLICINA)})
            ZatvoriPoruke(Sub() z.Close())
            ' The second basket joins the active order.
            Assert.Equal(1, w.GVZag.RowCount)
            Assert.Equal(1, w.GVAktivna.RowCount)
            korpe.ClearSelection()
            korpe.SelectRow(0, True)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(w.btnDodajUNarudzbu)))
            Assert.Equal(2, w.GVAktivna.RowCount)
            Klik(w.btnNastaviZbirnu)
            z = Otvorena(Of NarudzbeDobavZbirna)(f)
            Assert.Equal({3D, 7D}, {Kolicina(z, "A1", z.colNAS_KOLICINA), Kolicina(z, "A2", z.colNAS_KOLICINA)})
            ' A1 ordered from K1 (the supplier as the forced order's look-up gives it), the rest of A2 rejected.
            z.GVSta.FocusedRowHandle = z.GVSta.LocateByValue(0, z.colNAS_SIFRA, "A1")
            Klik(z.btnNasilnoNarucivanje)
            Assert.Equal(3D, CDec(z.ceKolicina.EditValue))
            z.lblDobavljac.Text = "K1"
            z.ceNC.EditValue = 8D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(z.btnSnimiCjen)))
            Assert.Equal(3D, Kolicina(z, "A1", z.colNAS_NARUCITI))
            z.GVSta.FocusedRowHandle = z.GVSta.LocateByValue(0, z.colNAS_SIFRA, "A2")
            Assert.Single(JobsNarudzbeTests.Tekstovi(Sub() z.cm3_OdbijSveKolicine.PerformClick()))
            ZatvoriPoruke(Sub() z.Close())
            Klik(w.btnNastaviZbirnu)
            z = Otvorena(Of NarudzbeDobavZbirna)(f)
            Assert.Equal({3D, 0D, 0D, 7D}, {Kolicina(z, "A1", z.colNAS_NARUCITI), Kolicina(z, "A1", z.colNAS_ODBIJENO), Kolicina(z, "A2", z.colNAS_NARUCITI), Kolicina(z, "A2", z.colNAS_ODBIJENO)})
            ZatvoriPoruke(Sub() z.Close())
            ' The overview by supplier.
            Klik(w.btnPregled)
            Dim p = Otvorena(Of NarudzbeDobavWizardPregled)(f)
            Assert.Equal({"K1"}, CType(p.lueDobavljac.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
            Klik(p.btnPrikazi)
            Assert.Equal(1, p.gvPregled.RowCount)
            Assert.Equal(24D, CDec(CType(p.gcPregled.DataSource, DataTable).Rows(0)("IZNOS")))
            ZatvoriPoruke(Sub() p.Close())
            ' Closed: no active order, one in the archive.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnZakljuciNarudzbu)))
            Assert.Equal(0, w.GVAktivna.RowCount)
            Assert.Equal("", w.lblCode.Text)
            Klik(w.btnArhiva)
            Dim a = Otvorena(Of NarudzbeZbirnaArhiva)(f)
            Assert.Equal(1, a.GVArhiva.RowCount)
            ZatvoriPoruke(Sub() a.Close())
            ZatvoriPoruke(Sub() w.Close())
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 1))
            Assert.Equal("K1", nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_PARTNER))
            Assert.Equal("A1", nar.GVSta.GetRowCellValue(0, nar.colRMS_SIFRA))
            Assert.Equal(3D, CDec(nar.GVSta.GetRowCellValue(0, nar.colRMS_POS_UDIOZAVODA)))
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The header wizard's second basket added to the active consolidated order leaves the list of baskets not yet in an
    ' order, as the first did when the order was made of it.
    <Fact>
    Public Sub BasketAddedToTheActiveOrderLeavesTheListOfBasketsToOrder()
        JobsUpitiTests.Ucitaj()
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        Korpe()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
            JobsDokumenti2Tests.KlikStavke(nar.btnNovoZagWizard)
            Dim w = Otvorena(Of NarudzbeDobavWizardZag)(f)
            Dim korpe = CType(GetType(NarudzbeDobavWizardZag).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w), GridCheckMarkSelection)
            korpe.SelectRow(0, True)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnNovaZbirna)))
            ZatvoriPoruke(Sub() Otvorena(Of NarudzbeDobavZbirna)(f).Close())
            Assert.Equal(1, w.GVZag.RowCount)
            korpe.ClearSelection()
            korpe.SelectRow(0, True)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(w.btnDodajUNarudzbu)))
            Assert.Equal(2, w.GVAktivna.RowCount)
            Assert.Equal(0, w.GVZag.RowCount)
            ZatvoriPoruke(Sub() w.Close())
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The supplier order's proposing wizards on an order of D1 in warehouse 1, after JobsUpitiTests' receipt from D1 (A1 10,
    ' A2 20) and invoice (A1 4, A2 10): up to the maximum (50) only below the minimum gives A1 44 (stock 6 under 10; A2's
    ' 10 is not under 5); the automatic order without a warehouse is refused, then for 30 days of today's sales at 100 %
    ' less the stock gives A1 114 (4 x 30 - 6) and A2 290 (10 x 30 - 10).
    <Fact>
    Public Sub UpToMaximumAndAutomaticOrdersProposeTheLinesFromStockAndSales()
        ' The invoice is made outside the archive zone, as JobsUpitiTests makes it (put back after).
        Dim staro = Tuple.Create(GL_ROBNO, GL_PRO)
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Using f As New MainForm
                Dim h = f.Handle
                Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
                Klik(nar.btnNovoZaglavlje)
                JobsNarudzbeTests.Unesi(nar.txtDobavljac, "D1")
                nar.LookUpSkladista.EditValue = 1
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
                Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
                Dim naruceno = Function(sifra As String) CDec(nar.GVSta.GetRowCellValue(nar.GVSta.LocateByValue(0, nar.colRMS_SIFRA, sifra), nar.colRMS_POS_UDIOZAVODA))
                JobsDokumenti2Tests.KlikStavke(nar.btnNaruzbaDoMax)
                Dim m = Otvorena(Of RMNarDobDoMaxUpitna)(f)
                m.ceSamoIspodMin.Checked = True
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(m.btnPrintaj)))
                Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 1))
                Assert.Equal(44D, naruceno("A1"))
                JobsDokumenti2Tests.KlikStavke(nar.btnAutoNarudzbe)
                Dim a = Otvorena(Of NarudzbeDobavAutoForm)(f)
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(a.btnKreiraj)))
                a.gvSkladista.SelectRow(a.gvSkladista.LocateByValue(0, a.gvSkladista.Columns("SKL_ID"), 1))
                a.dtOdDat.DateTime = Today
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnKreiraj)))
                Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2))
                Assert.Equal({114D, 290D}, {naruceno("A1"), naruceno("A2")})
                Sacekaj(5)
                ZatvoriPoruke(Sub() nar.Close())
            End Using
        Finally
            GL_ROBNO = staro.Item1 : GL_PRO = staro.Item2
        End Try
    End Sub

    ' The invoice's compact print (the print window's kind 12, RMFakturaJUR) of JobsUpitiTests' invoice to K1 (A1 4 x 2.00,
    ' A2 10 x 1.00): its report opens in a preview, with the invoice's two lines.
    <Fact>
    Public Sub CompactInvoicePrintShowsTheInvoicesLines()
        Dim staro = Tuple.Create(GL_ROBNO, GL_PRO)
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Dim id As Integer
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                h = fak.Handle
                JobsNarudzbeTests.Ucitana(fak)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
                id = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
                Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                p.rgVrstaDokumenta.EditValue = CShort(12)
                Dim prije = Application.OpenForms.Count
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnPrint)))
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                Application.OpenForms.Cast(Of Form)().Last().Close()
                p.Close()
                ZatvoriPoruke(Sub() fak.Close())
            End Using
            ' The report's data, as the print made it.
            Dim rpt As New RMFakturaJUR(Nothing, False, "", "", id)
            Dim t = CType(rpt.DataSource, DataSet).Tables("Faktura")
            Assert.Equal({"A1|4", "A2|10"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("ARTIKAL_SIFRA") & "|" & CDec(r("KOL")).ToString("0.##")).OrderBy(Function(x) x).ToArray())
        Finally
            GL_ROBNO = staro.Item1 : GL_PRO = staro.Item2
        End Try
    End Sub

    ' The compact and the full invoice's net print (ParNeto "2") of that invoice with its line A2 at a zero tax rate (gross price = net
    ' price 1.00): the line's tax base is its gross amount 10 x 1.00, not 0.
    <Fact>
    Public Sub CompactInvoiceNetPrintGivesAZeroRateLineItsGrossAmountAsBase()
        Dim staro = Tuple.Create(GL_ROBNO, GL_PRO)
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Dim id As Integer
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                h = fak.Handle
                JobsNarudzbeTests.Ucitana(fak)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                id = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
                ZatvoriPoruke(Sub() fak.Close())
            End Using
            Dim ds As New DataSet
            ds.Tables.Add(CType(New RMFakturaJUR(Nothing, False, "", "", id).DataSource, DataSet).Tables("Faktura").Copy())
            ds.Tables.Add("NP")
            Dim a2 = ds.Tables("Faktura").Select("ARTIKAL_SIFRA = 'A2'")(0)
            a2("POREZPOS") = 0D : a2("CIJENASA") = a2("CIJENABEZ")
            Dim t = CType(New RMFakturaJUR(ds, False, "", "", id, ParNeto:="2").DataSource, DataSet).Tables("Faktura")
            Assert.Equal(10D, CDec(t.Select("ARTIKAL_SIFRA = 'A2'")(0)("OSNOVICA")))
            t = CType(New RMFaktura(ds, False, "", "", id, ParNeto:="2").DataSource, DataSet).Tables("Faktura")
            Assert.Equal(10D, CDec(t.Select("ARTIKAL_SIFRA = 'A2'")(0)("OSNOVICA")))
        Finally
            GL_ROBNO = staro.Item1 : GL_PRO = staro.Item2
        End Try
    End Sub

End Class
