Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The sub-dialogs that the documents' screens open from their own buttons and menus: each host screen is
' opened from its ribbon item, the dialog from the host, and what the dialog did is read back on the host or in the
' server's kept rows. The seeds, code lists and screen helpers are JobsFaktureTests' and JobsRMTests' own (called, not copied).
Public Class JobsPodformeTests
    Implements IDisposable

    Private server As CloudServer.Server

    Private Shared Function Fakture(ByVal ime As String, ParamArray ByVal args As Object()) As Object
        Return GetType(JobsFaktureTests).GetMethod(ime, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, args)
    End Function

    Friend Shared Function RM(ByVal ime As String, ParamArray ByVal args As Object()) As Object
        Return GetType(JobsRMTests).GetMethod(ime, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, args)
    End Function

    ''' <summary>The server again with the goods documents' seed of JobsRMTests (suppliers, accounts, four warehouses' prices), loaded.</summary>
    Private Sub RobnoSjeme()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, CStr(RM("Podaci")), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        RM("Ucitaj")
    End Sub

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, CStr(Fakture("Podaci")), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Sub KlikBar(ByVal b As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {Nothing})
    End Sub

    ''' <summary>Runs the call that shows a modal dialog of type T and does the work on it once it is open.</summary>
    Friend Shared Sub UDijalogu(Of T As Form)(ByVal poziv As Action, ByVal rad As Action(Of T))
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    Dim d = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                    If d Is Nothing Then Exit Sub
                                    tm.Stop()
                                    rad(d)
                                End Sub
            tm.Start()
            poziv()
        End Using
    End Sub

    ''' <summary>A new wholesale invoice to buyer K1 on the invoice screen, saved; gives its id.</summary>
    Private Shared Function NovaFaktura(ByVal fak As FaktureForm) As Integer
        Klik(fak.btnNovoZaglavlje)
        ZatvoriPoruke(Sub() Fakture("Unesi", fak.txtKupac, "K1"))
        Fakture("Unesi", fak.txtKontoPar, "2110")
        Fakture("Unesi", fak.txtObrJed, "1")
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
        Return CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
    End Function

    ''' <summary>The calculations' screen of the VP page with a new receipt from supplier D1 saved (as JobsRMTests makes it); prijeSnimanja sets more of the header before its save.</summary>
    Friend Shared Function NovaKalkulacija(ByVal f As MainForm, Optional ByVal prijeSnimanja As Action(Of KalkulacijeForm) = Nothing) As KalkulacijeForm
        Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
        RM("Ucitana", k)
        Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
        Klik(k.btnNovoZaglavlje)
        RM("Unesi", k.txtDobavljac, "D1")
        RM("Unesi", k.txtKontoPar, "4320")
        RM("Unesi", k.txtKontoUlazniPDV, "2700")
        RM("Unesi", k.txtFakturaDobav, "F-17")
        k.txtBroj.Text = "1"
        k.deDatumFaktura.EditValue = Today
        k.ceNetoFaktVrijednostEUR.EditValue = 117D
        If prijeSnimanja IsNot Nothing Then prijeSnimanja(k)
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
        Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0))
        Return k
    End Function

    ' An invoice's lines added several at once, then its instalment plan. The invoice list's "add several lines" opens the
    ' warehouse's price list; the two codes given a quantity come as two lines of the invoice at their price list's prices. The plan of the reopened invoice (its total 40.95) refuses a count of
    ' instalments that is no number, then makes three monthly instalments of the total.
    <Fact>
    Public Sub InvoiceTakesSeveralLinesAtOnceAndItsInstalmentPlan()
        Fakture("Sifre")
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = CType(Fakture("Otvorena", f, f.rpVP, f.btnVPFakture), FaktureForm)
                NovaFaktura(fak)
                KlikBar(fak.btnDodavanjeViseStavki)
                Dim vise = Application.OpenForms.OfType(Of FaktureDodavanjeViseStavki)().Single()
                Assert.True(SacekajDok(Function() vise.GV.RowCount = 2))
                For i = 0 To vise.GV.RowCount - 1
                    vise.GV.SetRowCellValue(i, vise.colKOLICINA, If(CStr(vise.GV.GetRowCellValue(i, vise.colART_SIFRA)) = "A1", 2D, 3D))
                Next
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(vise.btnNastavi)))
                Assert.True(vise.IsDisposed)
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                Assert.Equal(35D, Enumerable.Range(0, 2).Sum(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZVPV))))
                Assert.Equal(40.95D, Enumerable.Range(0, 2).Sum(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZMPV))))
                ZatvoriPoruke(Sub() fak.Close())
            End Using
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = CType(Fakture("Otvorena", f, f.rpVP, f.btnVPFakture), FaktureForm)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                fak.cm_OtplatniPlan.PerformClick()
                Dim plan = Application.OpenForms.OfType(Of FaktureOtplatniForm)().Single()
                Assert.Equal(FormatNumber(40.95, 2), plan.txtMPV.Text)
                Assert.Equal(0, plan.GView.RowCount)
                plan.txtBrojRata.Text = "tri"
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(plan.btnKreiraj)))
                Assert.Equal(0, plan.GView.RowCount)
                plan.txtBrojRata.Text = "3"
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(plan.btnKreiraj)))
                Assert.Equal(3, plan.GView.RowCount)
                Assert.Equal({13.65D, 13.65D, 13.65D}, Enumerable.Range(0, 3).Select(Function(i) CDec(plan.GView.GetRowCellValue(i, plan.colFAO_RATA))).ToArray())
                Assert.Equal(CDate(plan.deDatumPrveRate.EditValue).AddMonths(2), CDate(plan.GView.GetRowCellValue(2, plan.colFAO_DATUM)))
                plan.Close()
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' A line's discounts (its discount button): of the four slots, 10 % without a name (named "Osnovni"), "Akcija" 5 % and
    ' "Sezona" with no amount (left out); the line takes the total 14.5 % (1 - 0.90 * 0.95) and is saved at 2 x 10 less it.
    <Fact>
    Public Sub InvoiceLineTakesItsDiscountsFromTheDiscountsDialog()
        Fakture("Sifre")
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = CType(Fakture("Otvorena", f, f.rpVP, f.btnVPFakture), FaktureForm)
                NovaFaktura(fak)
                Klik(fak.btnNovaStavka)
                Assert.True(CBool(Fakture("Unesi", fak.txtSifra, "A1")))
                Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                fak.ceKolicina.EditValue = 2D
                Fakture("Unesi", fak.ceKolicina, "2")
                fak.ceVPC.EditValue = 10D
                Fakture("Unesi", fak.ceVPC, "10")
                UDijalogu(Of FakturePopustiForm)(Sub() Klik(fak.btnPopustOpis),
                                                 Sub(d)
                                                     d.cePopust1.EditValue = 10D
                                                     d.txtPopust2.Text = "Akcija" : d.cePopust2.EditValue = 5D
                                                     d.txtPopust3.Text = "Sezona"
                                                     Klik(d.btnPrenesi)
                                                 End Sub)
                Assert.Equal(14.5D, CDec(fak.cePopustPos.EditValue))
                Assert.Equal("Osnovni + Akcija", fak.txtPopustOpis.Text)
                Fakture("Tekstovi", CType(Sub() Klik(fak.btnSnimiSta), Action))
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 1 AndAlso CInt(fak.GVSta.GetRowCellValue(0, fak.colRMS_ID)) > 0))
                Assert.Equal(14.5D, CDec(fak.GVSta.GetRowCellValue(0, fak.colRMS_POPUSTPOS)))
                Assert.Equal(17.1D, CDec(fak.GVSta.GetRowCellValue(0, fak.colRMS_IZLAZVPV)))
                Klik(fak.btnOtkaziSta)
                Sacekaj(10)
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' A calculation's price check (its ribbon item): a receipt in wholesale warehouse 1 with A1 at the list's selling price
    ' and A2 above it; the check shows each line's invoice price against the list's purchase price and its selling prices
    ' against the list's, and its "changed VPC" filter keeps only A2, whose retail calculation (KalkMPSvi, its MP button)
    ' at a 20 % margin gives 1.17 with tax (the company's stock decimals none: VPC 1) and becomes warehouse 2's price.
    <Fact>
    Public Sub CalculationsPriceCheckShowsItsLinesAgainstThePriceList()
        RobnoSjeme()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = NovaKalkulacija(f)
                ' No lines yet: the check has nothing to show and does not open.
                KlikBar(k.btnKontrolaCijena)
                Assert.Empty(f.MdiChildren.OfType(Of RMKontrolaCijenaForm)())
                ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                For Each st In {({"A1", 10D, 1.2D, 1.71D}), ({"A2", 20D, 0.6D, 0.9D})}
                    RM("Unesi", k.txtSifraA, st(0))
                    For Each p In {Tuple.Create(CObj(k.ceKolicinaA), st(1)), Tuple.Create(CObj(k.ceFCA), st(2)), Tuple.Create(CObj(k.ceVPCA), st(3))}
                        Dim polje As Object = p.Item1
                        polje.EditValue = p.Item2
                        RM("Unesi", polje, CStr(p.Item2))
                    Next
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiSta)))
                Next
                Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(k.GVSta.GetRowCellValue(i, "RMS_ID")) > 0)))
                ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                KlikBar(k.btnKontrolaCijena)
                Dim kc = f.MdiChildren.OfType(Of RMKontrolaCijenaForm)().Single()
                RM("Ucitana", kc)
                Assert.True(SacekajDok(Function() kc.gView.RowCount = 2))
                Dim red = Function(sifra As String) kc.gView.LocateByValue(0, kc.gView.Columns("RMS_SIFRA"), sifra)
                Assert.Equal({0.2D, 0D}, {CDec(kc.gView.GetRowCellValue(red("A1"), kc.colRazlikaNC)), CDec(kc.gView.GetRowCellValue(red("A1"), kc.colRazlikaVPC))})
                Assert.Equal({0.1D, 0.05D}, {CDec(kc.gView.GetRowCellValue(red("A2"), kc.colRazlikaNC)), CDec(kc.gView.GetRowCellValue(red("A2"), kc.colRazlikaVPC))})
                kc.chkVPCRazlicit.Checked = True
                Assert.Equal(1, kc.gView.RowCount)
                Assert.Equal("A2", kc.gView.GetRowCellValue(0, "RMS_SIFRA"))
                ' The retail calculation of the lines left (A2, base its VPC 0.90, tariff 17 %): warehouse 2 at a margin of 20 %.
                Klik(kc.cmdMP)
                Dim svi = f.MdiChildren.OfType(Of KalkMPSvi)().Single()
                RM("Ucitana", svi)
                Assert.True(SacekajDok(Function() svi.GView.RowCount = 1))
                svi.GView.FocusedRowHandle = 0
                svi.GView.SetRowCellValue(0, svi.colKMP_MAR_POSTO, 20D)
                Assert.Equal(1.17D, CDec(svi.GView.GetRowCellValue(0, svi.colKMP_MPC)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(svi.btnSnimi)))
                kc.Close()
                Sacekaj(10)
                ZatvoriPoruke(Sub() k.Close())
            End Using
            classCjenovnik.QueueSkladCijene_Stream(1)
            Assert.True(SacekajDok(Function() classCjenovnik.cacheSkladCijene.Select("SKC_SKLADISTE = 2 AND SKC_SIFRA = 'A2' AND SKC_CIJENASA = 1.17").Length = 1))
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

    ' An invoice's driver: a code that names no partner opens the drivers' list (partners of the drivers' kind), the driver
    ' picked there fills the field, and the saved header keeps him (read back by a new screen).
    <Fact>
    Public Sub InvoiceDriverComesFromTheDriversListWhenTheCodeIsUnknown()
        Fakture("Sifre")
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "V1" : p("P_NAZIV") = "Vozac Marko" : p("P_TIP") = 256 : p("P_Aktivno") = 1
        Dim cp As New classPartneri()
        cp.SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("V1") IsNot Nothing
                               End Function))
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = CType(Fakture("Otvorena", f, f.rpVP, f.btnVPFakture), FaktureForm)
                Klik(fak.btnNovoZaglavlje)
                ZatvoriPoruke(Sub() Fakture("Unesi", fak.txtKupac, "K1"))
                Fakture("Unesi", fak.txtKontoPar, "2110")
                Fakture("Unesi", fak.txtObrJed, "1")
                Dim ponudjeni As Integer = 0
                UDijalogu(Of FaktureVozaci)(Sub() Fakture("Unesi", fak.txtVozac, "X9"),
                                            Sub(d)
                                                ponudjeni = d.GView.RowCount
                                                Klik(d.btnPrenesi)
                                            End Sub)
                Assert.Equal(1, ponudjeni)
                Assert.Equal("V1", fak.txtVozac.Text)
                Assert.Equal("Vozac Marko", fak.lbnVozac.Text)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
                ZatvoriPoruke(Sub() fak.Close())
            End Using
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = CType(Fakture("Otvorena", f, f.rpVP, f.btnVPFakture), FaktureForm)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                Assert.Equal("V1", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_VOZAC))
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' A receipt line's retail calculation (the line's MPC label): without a code it does not open; for A1 (base its VPC
    ' 10) it shows the retail warehouse 2 at its list price 2.00; a margin of 20 % gives 12 (the line's tax rate here is 0,
    ' the company's stock decimals none), and the line's save sets that as warehouse 2's price of A1 (read back by the
    ' program's price-list refresh).
    <Fact>
    Public Sub CalculationLinesRetailCalculationSetsTheRetailWarehousesPrice()
        RobnoSjeme()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = NovaKalkulacija(f)
                ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                Dim mpc As Action = Sub() GetType(KalkulacijeForm).GetMethod("lblMPC_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(k, New Object() {k.layMPC, EventArgs.Empty})
                mpc()
                RM("Unesi", k.txtSifraA, "A1")
                For Each p In {Tuple.Create(CObj(k.ceKolicinaA), 10D), Tuple.Create(CObj(k.ceFCA), 8D), Tuple.Create(CObj(k.ceVPCA), 10D)}
                    Dim polje As Object = p.Item1
                    polje.EditValue = p.Item2
                    RM("Unesi", polje, CStr(p.Item2))
                Next
                Dim prije As Decimal = 0
                UDijalogu(Of KalkMPForm)(mpc, Sub(d)
                                                  prije = CDec(d.GView.GetRowCellValue(0, d.colKMP_MPC))
                                                  d.GView.FocusedRowHandle = 0
                                                  d.GView.SetRowCellValue(0, d.colKMP_MAR_POSTO, 20D)
                                                  Klik(d.btnSnimi)
                                              End Sub)
                Assert.Equal(2D, prije)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiSta)))
                Assert.True(SacekajDok(Function() k.GVSta.RowCount = 1 AndAlso CInt(k.GVSta.GetRowCellValue(0, "RMS_ID")) > 0))
                ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                Sacekaj(10)
                ZatvoriPoruke(Sub() k.Close())
            End Using
            Dim cijena = Function(kol As String) classCjenovnik.cacheSkladCijene.Select("SKC_SKLADISTE = 2 AND SKC_SIFRA = 'A1'").Select(Function(r) CDec(r(kol))).FirstOrDefault()
            classCjenovnik.QueueSkladCijene_Stream(1)
            Assert.True(SacekajDok(Function() cijena("SKC_CIJENASA") = 12D))
            Assert.Equal(12D, cijena("SKC_CIJENABEZ"))
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

    ' The same retail calculation on a line whose VPC (the base) is 0: a retail price typed in warehouse 2's row gives its
    ' VPC (3, the tax rate 0), with no error.
    <Fact>
    Public Sub RetailCalculationTakesATypedPriceOnAZeroBase()
        RobnoSjeme()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = NovaKalkulacija(f)
                ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                RM("Unesi", k.txtSifraA, "A1")
                k.ceVPCA.EditValue = 0D
                Dim greska As Exception = Nothing
                Dim vpc As Decimal = -1
                UDijalogu(Of KalkMPForm)(Sub() GetType(KalkulacijeForm).GetMethod("lblMPC_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(k, New Object() {k.layMPC, EventArgs.Empty}),
                                         Sub(d)
                                             d.GView.FocusedRowHandle = 0
                                             greska = Record.Exception(Sub() d.GView.SetRowCellValue(0, d.colKMP_MPC, 3D))
                                             vpc = CDec(d.GView.GetRowCellValue(0, d.colKMP_VPC))
                                             Klik(d.btnIzlaz)
                                         End Sub)
                Assert.Null(greska)
                Assert.Equal(3D, vpc)
                ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                Sacekaj(10)
                ZatvoriPoruke(Sub() k.Close())
            End Using
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

    ' "Add several lines" with every row ticked at once (the select-all box): each of the two codes comes as a line of 1.
    <Fact>
    Public Sub InvoiceTakesEveryLineTickedAtOnce()
        Fakture("Sifre")
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = CType(Fakture("Otvorena", f, f.rpVP, f.btnVPFakture), FaktureForm)
                NovaFaktura(fak)
                KlikBar(fak.btnDodavanjeViseStavki)
                Dim vise = Application.OpenForms.OfType(Of FaktureDodavanjeViseStavki)().Single()
                Assert.True(SacekajDok(Function() vise.GV.RowCount = 2))
                vise.GV.SelectAll()
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(vise.btnNastavi)))
                Assert.True(vise.IsDisposed)
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                Assert.Equal({1D, 1D}, Enumerable.Range(0, 2).Select(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZ))).ToArray())
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

End Class
