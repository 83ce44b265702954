Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The PRO page's remaining order and material jobs: the supplier order made from the work orders' material
' (NarudzbeDobavForm's btnIzRadnihNaloga, NarudzbeDobavWizardRadN), the material stock report (btnPROStanjeMaterijala)
' and the contracts' realization (btnPROUgovori, RMUpitnaUgovoriZENDELOR). Opened from MainForm's ribbon against the
' stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1), seeded as JobsNarudzbe2Tests (JobsUpitiTests'
' warehouses, partners, articles and prices, two ways of payment); the work order and the supplier order are made
' through their own screens. The licence flags GL_ROBNO and GL_PRO are set by the tests and put back.
Public Class JobsNarudzbe3Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staro As Tuple(Of Short, Short)

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        Dim placanja As New DataSet("NaciniPlacanja")
        Dim t = placanja.Tables.Add("tblNaciniPlacanja")
        For Each k In {"NP_ID", "NP_NAZIV", "NP_AKTIVNO", "NP_TIP"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "Gotovina", 1, 1) : t.Rows.Add(2, "Virman", 1, 2)
        placanja.WriteXml(Path.Combine(folder, "NaciniPlacanja.xml"), XmlWriteMode.IgnoreSchema)
        ' The warehouses are kept at purchase prices (SKL_VPC 0), which the goods' trade book reads.
        Dim sklad As New DataSet
        sklad.ReadXml(Path.Combine(folder, "Sklad.xml"))
        sklad.Tables(0).Columns.Add("SKL_VPC").DefaultValue = "0"
        For Each r As DataRow In sklad.Tables(0).Rows
            r("SKL_VPC") = "0"
        Next
        sklad.WriteXml(Path.Combine(folder, "Sklad.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staro = Tuple.Create(CShort(GL_ROBNO), CShort(GL_PRO))
        GL_ROBNO = 1 : GL_PRO = 1
        JobsUpitiTests.Ucitaj()
        classNaciniPlacanja.QueueNaciniPlacanja(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_ROBNO = staro.Item1 : GL_PRO = staro.Item2
        server.Stop()
    End Sub

    ''' <summary>Runs the call; the first modal window of type T it opens is handed to the action after the tick (then
    ''' closed if still open); the message boxes the action opens are closed. Gives how many were closed.</summary>
    Private Shared Function Dijalog(Of T As Form)(ByVal poziv As Action, ByVal radnja As Action(Of T)) As Integer
        Dim poruke = 0, greska As Exception = Nothing, dat As T = Nothing
        Using tajmer As New Timer With {.Interval = 100}
            AddHandler tajmer.Tick, Sub()
                                        Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                                        If f Is Nothing OrElse f Is dat Then Exit Sub
                                        If dat Is Nothing AndAlso TypeOf f Is T Then
                                            dat = CType(f, T)
                                            f.BeginInvoke(New Action(Sub()
                                                                         Try
                                                                             radnja(dat)
                                                                         Catch ex As Exception
                                                                             greska = ex
                                                                         Finally
                                                                             If Not dat.IsDisposed Then dat.Close()
                                                                         End Try
                                                                     End Sub))
                                            Exit Sub
                                        End If
                                        poruke += 1
                                        f.Close()
                                    End Sub
            tajmer.Start()
            poziv()
            tajmer.Stop()
        End Using
        If greska IsNot Nothing Then Throw New Exception("In the dialog", greska)
        Return poruke
    End Function

    ' A work order of production warehouse 3 made through its screen: the product A1 10 and its material A2 15 and A1 9.
    Private Shared Sub RadniNalog(ByVal f As MainForm)
        Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
        Dim h = r.Handle
        JobsNarudzbeTests.Ucitana(r)
        Assert.True(JobsProizvodnjaTests.Ucitan(r))
        ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
        r.LookUpSkladistaNa.EditValue = 3S
        Assert.Equal(1, JobsProizvodnjaTests.Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
        r.txtBroj.Text = "1"
        Assert.True(JobsProizvodnjaTests.Ucitan(r))
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
        Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
        Assert.True(SacekajDok(Function() r.LookUpZaSifru.Properties.DataSource IsNot Nothing AndAlso CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 1))
        ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
        For Each m In {({"A2", 15D}), ({"A1", 9D})}
            r.LookUpZaSifru.ItemIndex = 0
            Assert.True(JobsNarudzbeTests.Unesi(r.txtSifra, CStr(m(0))))
            r.ceKolicina.EditValue = m(1)
            JobsNarudzbeTests.Tekstovi(Sub() Klik(r.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, r.colRMS_ID)) > 0)))
        ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
        Sacekaj(5)
        ZatvoriPoruke(Sub() r.Close())
    End Sub

    ' The supplier order from the work orders: a work order of warehouse 3 needs A2 15 and A1 9; a supplier order of D1 in
    ' warehouse 3 opens the wizard on that warehouse's work orders; Next with none ticked warns; with the order ticked its
    ' two material lines come with their stock (none posted: 0); the rule "less the main and the auxiliary warehouse's
    ' stock" keeps 15 and 9, which Next puts on the supplier order (its lines read back: A1 9, A2 15).
    <Fact>
    Public Sub SupplierOrderFromWorkOrdersTakesTheirMaterialLines()
        Using f As New MainForm
            Dim h = f.Handle
            RadniNalog(f)
            Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpPRO, f.btnPRONarudzbeDobavljaca)
            Klik(nar.btnNovoZaglavlje)
            JobsNarudzbeTests.Unesi(nar.txtDobavljac, "D1")
            nar.LookUpSkladista.EditValue = 3
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            Dim nalozi = -1, poslano As String() = Nothing
            Assert.Equal(1, Dijalog(Of NarudzbeDobavWizardRadN)(Sub() JobsDokumenti2Tests.KlikStavke(nar.btnIzRadnihNaloga),
                                                                Sub(w)
                                                                    nalozi = w.GVZagRN.RowCount
                                                                    Klik(w.btnNext)
                                                                    w.GVZagRN.SelectRow(0)
                                                                    Klik(w.btnNext)
                                                                    w.rgKolicinaNarudzbe.SelectedIndex = 2
                                                                    poslano = CType(w.GCSta.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA")) & "|" & String.Join("|", {"STANJE", "STANJE2", "ZANARUCIT"}.Select(Function(k) CDec(r(k)).ToString("0.##")))).OrderBy(Function(x) x).ToArray()
                                                                    Klik(w.btnNext)
                                                                End Sub))
            Assert.Equal(1, nalozi)
            Assert.Equal({"A1|0|0|9", "A2|0|0|15"}, poslano)
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpPRO, f.btnPRONarudzbeDobavljaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Dim naruceno = Function(sifra As String) CDec(nar.GVSta.GetRowCellValue(nar.GVSta.LocateByValue(0, nar.colRMS_SIFRA, sifra), nar.colRMS_POS_UDIOZAVODA))
            Assert.Equal({9D, 15D}, {naruceno("A1"), naruceno("A2")})
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The contracts' realization (btnPROUgovori): a contract with the customer K1 and one with the supplier D1 saved through
    ' their screens (ALUgovoriKupci, ALUgovoriDobavljaci); the realization offers both, the last saved first, with their
    ' partners, and the production warehouse ticked; a reversed period warns, no contract ticked warns; with one ticked
    ' the realization is asked for without a message (its columns are named nowhere in the program: not computed).
    <Fact>
    Public Sub ContractsRealizationOffersTheCustomersAndSuppliersContracts()
        Using f As New MainForm
            Dim h = f.Handle
            For Each v In {Tuple.Create(CObj(f.ALUgovoriKupci), "K1"), Tuple.Create(CObj(f.ALUgovoriDobavljaci), "D1")}
                Dim u = JobsAlatiTests.Pokreni(Of UgovoriTenderiForm)(f, f.rpALATI, v.Item1)
                Assert.True(SacekajDok(Function() TypeOf u.GCZag.DataSource Is DataTable))
                Klik(u.btnNovoZaglavlje)
                u.txtBroj.Text = "UG-" & v.Item2
                u.deDatum.EditValue = New Date(gUserGodina, 3, 1)
                u.MRUNaslov.Text = "Godisnja isporuka"
                JobsNarudzbeTests.Unesi(u.txtPartner, v.Item2)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnSnimiZag)))
                Assert.True(SacekajDok(Function() CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID)) > 0))
                u.Close()
            Next
            Dim z = Otvori(Of RMUpitnaUgovoriZENDELOR)(f, f.rpPRO, f.btnPROUgovori)
            JobsNarudzbeTests.Ucitana(z)
            Assert.Equal({"UG-D1|Dobavljac d.o.o.", "UG-K1|Kupac d.o.o."}, Enumerable.Range(0, z.gvUgovori.RowCount).Select(Function(i) CStr(z.gvUgovori.GetDataRow(i)("UG_BROJUGOVORA")) & "|" & CStr(z.gvUgovori.GetDataRow(i)("P_NAZIV"))).ToArray())
            Assert.Equal({3}, z.gvSkladista.GetSelectedRows().Select(Function(i) CInt(z.gvSkladista.GetDataRow(i)("SKL_ID"))).ToArray())
            z.dtOdDat.DateTime = Today.AddDays(1)
            z.dtDoDat.DateTime = Today
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnUcitaj)))
            z.dtOdDat.DateTime = New Date(Today.Year, 1, 1)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnUcitaj)))
            z.gvUgovori.SelectRow(1)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(z.btnUcitaj)))
            ZatvoriPoruke(Sub() z.Close())
        End Using
    End Sub

    ' The material stock (btnPROStanjeMaterijala) opens the stock inquiry in its material mode on the production
    ' warehouse, for today, with its five units (the article's own, kg, tonnes, pieces, m2). Its report is not asked for:
    ' which part of the stock is used, unused and available, and the units' conversion, are named nowhere in the program.
    <Fact>
    Public Sub MaterialStockItemOpensItsInquiryOnTheProductionWarehouse()
        Using f As New MainForm
            Dim h = f.Handle
            Dim m = Otvori(Of RMKarticaUpitnaForm)(f, f.rpPRO, f.btnPROStanjeMaterijala)
            JobsNarudzbeTests.Ucitana(m)
            Assert.Equal(LR(1617), m.Text)
            Assert.Equal({3}, Enumerable.Range(0, m.GView.RowCount).Select(Function(i) CInt(m.GView.GetRowCellValue(i, m.colSKL_ID))).ToArray())
            Assert.Equal(Today, CDate(m.deNaDan.EditValue).Date)
            Assert.Equal({0S, 1S, 2S, 3S, 4S}, CType(m.cboJM.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CShort(r("VM"))).ToArray())
            Assert.Equal(0S, CShort(m.cboJM.EditValue))
            ZatvoriPoruke(Sub() m.Close())
        End Using
    End Sub

    ''' <summary>Opens the inquiry from the PRO page's item (its Load run, no message), hands it to the check, closes it.
    ''' Some screens write their default dates day first: the program's users' regional format (set meanwhile).</summary>
    Private Shared Sub Upit(Of T As Form)(ByVal komanda As Func(Of MainForm, Object), ByVal provjera As Action(Of T))
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim u = Otvori(Of T)(f, f.rpPRO, komanda(f))
                h = u.Handle
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsNarudzbeTests.Ucitana(u)))
                provjera(u)
                ZatvoriPoruke(Sub() u.Close())
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    ''' <summary>The screen's own check-mark selection of that name (a private field).</summary>
    Private Shared Function Oznake(ByVal forma As Form, ByVal ime As String) As GridCheckMarkSelection
        Return CType(forma.GetType().GetField(ime, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(forma), GridCheckMarkSelection)
    End Function

    Private Shared Function Skladista(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView) As Integer()
        Return Enumerable.Range(0, v.RowCount).Select(Function(i) CInt(v.GetDataRow(i)("SKL_ID"))).ToArray()
    End Function

    ' The stock loss (btnPROKalo): the production warehouse listed and ticked; with no group ticked Print warns.
    <Fact>
    Public Sub StockLossInquiryWarnsOfNoGroupTicked()
        Upit(Of RMKaloUpitna)(Function(f) f.btnPROKalo, Sub(u)
                                                          Assert.Equal({3}, Skladista(u.GView))
                                                          Assert.Equal(1, Oznake(u, "selektSklad").SelectedCount)
                                                          Oznake(u, "selektGrupa").ClearSelection()
                                                          Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
                                                      End Sub)
    End Sub

    ' The old stock (btnPROStareZalihe): the production warehouse listed; with none ticked Print warns.
    <Fact>
    Public Sub OldStockInquiryWarnsOfNoWarehouseTicked()
        Upit(Of RMStareZaliheUpitnaForm)(Function(f) f.btnPROStareZalihe, Sub(u)
                                                                             Assert.Equal({3}, Skladista(u.GView))
                                                                             Oznake(u, "selektSklad").ClearSelection()
                                                                             Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
                                                                         End Sub)
    End Sub

    ' The invoices by way of payment (btnPROFaktNacinPlacanja): the production warehouse listed; none ticked, Print warns.
    <Fact>
    Public Sub InvoicesByPaymentInquiryWarnsOfNoWarehouseTicked()
        Upit(Of RMFaktureNacinPlacanjaUpitna)(Function(f) f.btnPROFaktNacinPlacanja, Sub(u)
                                                                                        Assert.Equal({3}, Skladista(u.GVSkladista))
                                                                                        Oznake(u, "selektiranSklad").ClearSelection()
                                                                                        Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
                                                                                    End Sub)
    End Sub

    ' The realization (btnPRORealizacija): the production warehouse listed; no group selected, Print warns.
    <Fact>
    Public Sub RealizationInquiryWarnsOfNoGroupSelected()
        Upit(Of RMRealizacijaUpitna)(Function(f) f.btnPRORealizacija, Sub(u)
                                                                         Assert.Equal({3}, Skladista(u.GView))
                                                                         u.gViewGrupe.ClearSelection()
                                                                         Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
                                                                     End Sub)
    End Sub

    ' The collective invoices (btnPROZbirneFakture): the production warehouse listed, the period of the month (of the
    ' last one in its first ten days); without a buyer Print warns.
    <Fact>
    Public Sub CollectiveInvoicesInquiryWarnsOfNoBuyer()
        Upit(Of RMZbirneFaktureUpitnaForm)(Function(f) f.btnPROZbirneFakture, Sub(u)
                                                                                 Assert.Equal({3}, Skladista(u.GView))
                                                                                 Assert.Equal(If(Today.Day > 10, Today.Month, Today.AddMonths(-1).Month), CDate(u.deOdDatuma.EditValue).Month)
                                                                                 u.txtKupac.Text = ""
                                                                                 Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
                                                                             End Sub)
    End Sub

    ' The payments pivot by shift (btnPROPivotNacinPlacanja): without a warehouse chosen Refresh warns.
    <Fact>
    Public Sub PaymentsPivotWarnsOfNoWarehouse()
        Upit(Of RMUpitnaPivotSmjene)(Function(f) f.btnPROPivotNacinPlacanja, Sub(u)
                                                                                u.LookUpSkladista.EditValue = Nothing
                                                                                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnOsvjezi)))
                                                                            End Sub)
    End Sub

    ' The PRO page's FZO item, whose report the stand-in does not compute (its service's answer is named nowhere in the
    ' program), opens its screen for the page (every warehouse, all ticked); so does the expiry dates' item.
    <Fact>
    Public Sub OtherReportItemsOfTheProductionPageOpenTheirScreen()
        Upit(Of UpitnaFZOForm)(Function(f) f.btnPROFZO, Sub(u)
                                                            Assert.Equal({1, 2, 3, 4}, Skladista(u.GView))
                                                            Assert.Equal(4, Oznake(u, "selektSklad").SelectedCount)
                                                        End Sub)
        Upit(Of RMRokUpitna)(Function(f) f.btnPRORok, Sub(u) Assert.True(u.btnPrintaj.Enabled))
    End Sub

    ' The IKUL form (btnVPIKULObrazac): the wholesale warehouses listed; without an article's code Print warns.
    <Fact>
    Public Sub IkulFormWarnsOfNoArticleCode()
        Using f As New MainForm
            Dim h = f.Handle
            Dim u = Otvori(Of RMUpitna3PoljaForm)(f, f.rpVP, f.btnVPIKULObrazac)
            h = u.Handle
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsNarudzbeTests.Ucitana(u)))
            Assert.Equal({1, 4}, Skladista(u.GView))
            u.txtSifra.Text = ""
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
            ZatvoriPoruke(Sub() u.Close())
        End Using
    End Sub

    ' The goods' trade book (btnVPTKV): after JobsUpitiTests' receipt in warehouse 1 (A1 10, A2 20 from D1) and invoice to
    ' K1 (A1 4 x 2.00, A2 10 x 1.00), the screen lists the wholesale warehouses; Print shows the book in a preview; its
    ' rows are the two documents of group 1: the receipt in (purchase value 24, selling 34.10) and the invoice out (its
    ' lines' purchase value 14, selling 18).
    <Fact>
    Public Sub GoodsTradeBookListsEachDocumentsValuesInAndOut()
        JobsUpitiTests.Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim tk = Otvori(Of RMTrgKnjigeUpitnaForm)(f, f.rpVP, f.btnVPTKV)
            h = tk.Handle
            JobsNarudzbeTests.Ucitana(tk)
            Assert.Equal({1, 4}, Skladista(tk.GView))
            tk.deOdDatum.EditValue = New Date(Today.Year, Today.Month, 1)
            tk.deDoDatum.EditValue = Today
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(tk.btnPrintaj)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            ZatvoriPoruke(Sub() tk.Close())
        End Using
        Dim t = CType(New TKVReport(1, New Date(Today.Year, Today.Month, 1), Today, 0, False).DataSource, DataSet).Tables("RobnoTablica")
        Dim vrijednosti = t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("VDNaziv")) & "|" & CStr(r("AGP_NAZIV")) & "|" & String.Join("|", {"RMS_ULAZNV", "RMS_ULAZVPV", "RMS_IZLAZNV", "RMS_IZLAZVPV"}.Select(Function(k) CDec(r(k)).ToString("0.##")))).ToArray()
        Assert.Equal({"1 Dobavljac d.o.o.|Namirnice|24|34.1|0|0", "000001 Kupac d.o.o.|Namirnice|0|0|14|18"}, vrijednosti)
    End Sub

    ' The goods' trade book of warehouse 1 kept at wholesale prices (SKL_VPC 1): the balance's caption says gross, as the
    ' wholesale value column's does.
    <Fact>
    Public Sub GoodsTradeBookOfAWholesalePriceWarehouseCaptionsTheBalanceGross()
        Dim r = classSklad.cacheSklad.Rows.Find(1S)
        Dim staro = r("SKL_VPC")
        r("SKL_VPC") = "1"
        Try
            Using t As New TKVReport(1, New Date(Today.Year, Today.Month, 1), Today, 0, False)
                Assert.Equal(LR(1209, -1) & " (Bruto)", t.lblVPV2.Text)
                Assert.Equal(LR(485, -1) & " " & LR(1209, -1) & " (Bruto)", t.lblSaldoVPV.Text)
            End Using
        Finally
            r("SKL_VPC") = staro
        End Try
    End Sub

End Class
