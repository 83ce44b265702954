Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The supplier orders' wizards beyond the line wizard (issue 19): the consolidated order of the header wizard
' (NarudzbeDobavWizardZag) made from the customer orders, worked in its screen (NarudzbeDobavZbirna) and closed into a
' supplier order. Opened from MainForm's ribbon click against the stand-in cloud server (stubs/CloudServer,
' in-process on 127.0.0.1), seeded and signed in as JobsNarudzbeTests.
Public Class JobsNarudzbe2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsNarudzbeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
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
        JobsNarudzbeTests.Sifre()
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

End Class
