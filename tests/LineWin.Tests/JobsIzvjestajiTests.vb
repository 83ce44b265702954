Imports System.IO
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' The reports of the VP, MP and PRO pages' "izvjestaji" menus (old stock, realization, ...) as the program runs them:
' a receipt calculation and an invoice of goods are made through their screens (JobsUpitiTests.Dokumenti: warehouse 1,
' A1 10 in and 4 out at 2.00, A2 20 in and 10 out at 1.00), the stand-in cloud server (stubs/CloudServer, in-process)
' keeps them and works the report out of them (Izvjestaji.vb); the screen is opened from the ribbon (each page's item
' lists its page's warehouses), once given a mistake its code checks, and its report's printed rows are read. The
' till's reports (shifts' turnover, payments) read a till receipt made through the till on JobsPOSTests' seeds (NaKasi).
Public Class JobsIzvjestajiTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = 0
    End Sub

    Private Shared Function Skladista(ByVal g As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Return String.Join(",", Enumerable.Range(0, g.RowCount).Select(Function(i) Convert.ToString(g.GetRowCellValue(i, "SKL_ID"))))
    End Function

    Private Shared Function Kol(ByVal x As Decimal) As String
        Return String.Format("{0:n" & gK & "}", x)
    End Function

    ' The old stock (btnVPStareZalihe; MP and PRO list their page's warehouses): with no warehouse ticked it warns; on a
    ' day 100 days from now, stock older than 90 days: A1 6 (10 in, 4 out) worth 9.10 at selling prices (17.10 in, 8.00
    ' out) and A2 10 worth 7.00, each 100 days since its last line.
    <Fact>
    Public Sub OldStockListsTheStockNotMovedForTheDays()
        JobsUpitiTests.Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPStareZalihe), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPStareZalihe), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROStareZalihe), "3")}
                Dim s = Otvori(Of RMStareZaliheUpitnaForm)(f, par.Item1, par.Item2)
                JobsInventureTests.Ucitana(s)
                Assert.Equal(par.Item3, Skladista(s.GView))
                If par.Item3 = "1,4" Then
                    Dim sklad = CType(GetType(RMStareZaliheUpitnaForm).GetField("selektSklad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(s), GridCheckMarkSelection)
                    sklad.ClearSelection()
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnPrintaj)))
                    sklad.SelectRow(0, True)
                    s.deOdDatuma.EditValue = Today.AddDays(100)
                    s.ceBrojDana.EditValue = 90
                    s.rgCijene.SelectedIndex = 1
                    s.rgVrsta.SelectedIndex = 2
                    Dim redovi = JobsUpitiTests.Ispisano(s.btnPrintaj)
                    Dim a1 = redovi.Single(Function(r) r.Contains("A1")), a2 = redovi.Single(Function(r) r.Contains("A2"))
                    Assert.Contains(Kol(6), a1) : Assert.Contains(FormatNumber(9.1, 2), a1) : Assert.Contains("100", a1)
                    Assert.Contains(Kol(10), a2) : Assert.Contains(FormatNumber(7, 2), a2) : Assert.Contains("100", a2)
                End If
                ZatvoriPoruke(Sub() s.Close())
                s.Dispose()
            Next
        End Using
    End Sub

    ' The realization (btnVPRealizacija; MP and PRO list their page's warehouses): with no article group chosen it warns;
    ' for this month, at selling prices, the invoice's lines: A1 4 for 8.00 and A2 10 for 10.00.
    <Fact>
    Public Sub RealizationSumsTheInvoicesLinesPerArticle()
        JobsUpitiTests.Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPRealizacija), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPRealizacija), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPRORealizacija), "3")}
                Dim r = Otvori(Of RMRealizacijaUpitna)(f, par.Item1, par.Item2)
                JobsInventureTests.Ucitana(r)
                Assert.Equal(par.Item3, Skladista(r.GView))
                If par.Item3 = "1,4" Then
                    r.gViewGrupe.ClearSelection()
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnPrintaj)))
                    r.gViewGrupe.SelectAll()
                    r.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
                    r.deDodatuma.EditValue = Today
                    r.rgCijene.SelectedIndex = 1
                    r.rgSintAnalitika.SelectedIndex = 1
                    r.rgProizvUvoznik.SelectedIndex = 0
                    r.rgObrJedPrimalac.SelectedIndex = 0
                    Dim redovi = JobsUpitiTests.Ispisano(r.btnPrintaj)
                    Dim a1 = redovi.Single(Function(x) x.Contains("A1")), a2 = redovi.Single(Function(x) x.Contains("A2"))
                    Assert.Contains(Kol(4), a1) : Assert.Contains(FormatNumber(8, 2), a1)
                    Assert.Contains(Kol(10), a2) : Assert.Contains(FormatNumber(10, 2), a2)
                End If
                ZatvoriPoruke(Sub() r.Close())
                r.Dispose()
            Next
        End Using
    End Sub

    ' The collective invoice (btnVPZbirneFakture; MP and PRO list their page's warehouses): without a buyer it warns; for K1,
    ' this month, all invoices: the print has the invoice's lines, A1 4 and A2 10.
    <Fact>
    Public Sub CollectiveInvoicePrintsTheBuyersInvoicesLines()
        JobsUpitiTests.Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPZbirneFakture), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPZbirneFakture), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROZbirneFakture), "3")}
                Dim z = Otvori(Of RMZbirneFaktureUpitnaForm)(f, par.Item1, par.Item2)
                ' Its Load builds its proposed period as day-first text, as the users' culture reads it.
                Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
                Try
                    JobsInventureTests.Ucitana(z)
                Finally
                    Threading.Thread.CurrentThread.CurrentCulture = kultura
                End Try
                Assert.Equal(par.Item3, Skladista(z.GView))
                If par.Item3 = "1,4" Then
                    z.txtDokument.Text = "Z-1"
                    z.txtObrJed.Text = "1"
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnPrintaj)))
                    z.txtKupac.Text = "K1"
                    z.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
                    z.deDodatuma.EditValue = Today
                    z.RBGVrsta.SelectedIndex = 1
                    Dim redovi = JobsUpitiTests.Ispisano(z.btnPrintaj)
                    Dim a1 = redovi.Single(Function(x) x.Contains("A1")), a2 = redovi.Single(Function(x) x.Contains("A2"))
                    Assert.Contains(a1, Function(x) x.StartsWith("4")) : Assert.Contains(a2, Function(x) x.StartsWith("10"))
                End If
                ZatvoriPoruke(Sub() z.Close())
                z.Dispose()
            Next
        End Using
    End Sub

    ' A till receipt made through the till (store 2, till 1; the server now starts from JobsPOSTests' till seeds): A1 and
    ' two A2 sold for 4.00 in cash; then the inquiry runs in the same main window.
    Private Sub NaKasi(ByVal upit As Action(Of MainForm))
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsPOSTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Dim staraVrsta = FiskVrstaG, stariOut = FiskOutG, stariIn = FiskInG
        Dim racun = Path.Combine(Path.GetTempPath(), "JobsIzvjestaji_" & Guid.NewGuid().ToString("N") & ".txt")
        Using rk = Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        Try
            ZatvoriPoruke(Sub()
                              JobsPOSTests.Ucitaj()
                              classArtikliKategorije.QueueGrupeArtikala(1)
                              InicijalizacijaPosKase()
                          End Sub)
            FiskVrstaG = FiskalniPrinter.DOS : FiskOutG = racun : FiskInG = "5##40##"
            Using f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Dim hk = kasa.Handle
                ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa))
                GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                JobsPOSTests.Unesi(kasa.txtSifra, "A1")
                kasa.ceKolicina.EditValue = 2D
                JobsPOSTests.Unesi(kasa.txtSifra, "A2")
                Assert.Equal(FormatNumber(4D, 2), kasa.lblZbir.Text)
                Assert.Equal(0, ZatvoriPoruke(Sub() kasa.btnPrint.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kasa.btnPrint, New Object() {Nothing})))
                kasa.Close()
                upit(f)
            End Using
        Finally
            FiskVrstaG = staraVrsta : FiskOutG = stariOut : FiskInG = stariIn
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
            If File.Exists(racun) Then File.Delete(racun)
        End Try
    End Sub

    ' The shifts' turnover (btnMPPrometSmjene) over the till receipt (NaKasi): by date, this month, the receipt of till 1 is
    ' listed with its 4.00. (Its one check, no store chosen, cannot happen: the single-select list keeps its focused row.)
    <Fact>
    Public Sub ShiftTurnoverListsTheTillsReceipts()
        NaKasi(Sub(f)
                   Dim p = Otvori(Of PrometSmjeneUpitna)(f, f.rpMP, f.btnMPPrometSmjene)
                   JobsInventureTests.Ucitana(p)
                   Assert.Equal("2", Skladista(p.GView))
                   p.cePoDatumu.Checked = True
                   p.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
                   p.deDodatuma.EditValue = Today
                   Dim redovi = JobsUpitiTests.Ispisano(p.btnPrintaj)
                   ' The till's group (till 1, 4.00) and its receipt (number, time, 4.00).
                   Assert.Contains(redovi, Function(x) x.Length = 3 AndAlso x(1) = "1" AndAlso x(2) = FormatNumber(4D, 2))
                   Assert.Contains(redovi, Function(x) x.Length = 4 AndAlso x(0) = "000001" AndAlso x(3) = FormatNumber(4D, 2))
                   ZatvoriPoruke(Sub() p.Close())
               End Sub)
    End Sub

    ' The payments' pivot (btnMPPivotNacinPlacanja; VP and PRO list their page's warehouses) over the till receipt (NaKasi):
    ' with no store chosen it warns; for store 2 today, the receipt's cash payment: till 1, Gotovina 4.00 of its 4.00. The VP
    ' and PRO items list no store (the till's seeds have only retail store 2).
    <Fact>
    Public Sub PaymentsPivotShowsTheReceiptsPayment()
        NaKasi(Sub(f)
                   Dim p = Otvori(Of RMUpitnaPivotSmjene)(f, f.rpMP, f.btnMPPivotNacinPlacanja)
                   JobsInventureTests.Ucitana(p)
                   Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnOsvjezi)))
                   p.LookUpSkladista.EditValue = 2S
                   p.deOdDatuma.EditValue = Today
                   p.deDodatuma.EditValue = Today
                   Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnOsvjezi)))
                   Dim t = CType(p.PG.DataSource, DataTable)
                   Assert.Equal({"1|Gotovina|4.00|4.00"}, t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r("RMZ_POS_KASA"), r("NP_NAZIV"), CDec(r("RMZ_UPLATA")).ToString("0.00"), CDec(r("MPV")).ToString("0.00"))).ToArray())
                   ZatvoriPoruke(Sub() p.Close())
                   For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPPivotNacinPlacanja)), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPivotNacinPlacanja))}
                       Dim q = Otvori(Of RMUpitnaPivotSmjene)(f, par.Item1, par.Item2)
                       JobsInventureTests.Ucitana(q)
                       Assert.Empty(CType(q.LookUpSkladista.Properties.DataSource, DataTable).Rows)
                       ZatvoriPoruke(Sub() q.Close())
                   Next
               End Sub)
    End Sub

    ' The turnover by payment method (btnMPFaktNacinPlacanja) over the till receipt (NaKasi): with no store ticked it warns;
    ' by store, this month, the cash payment Gotovina 4.00 is listed. The VP and PRO items list no store (till seeds: store 2).
    <Fact>
    Public Sub TurnoverByPaymentMethodSumsThePayments()
        NaKasi(Sub(f)
                   Dim n = Otvori(Of RMFaktureNacinPlacanjaUpitna)(f, f.rpMP, f.btnMPFaktNacinPlacanja)
                   JobsInventureTests.Ucitana(n)
                   Assert.Equal("2", Skladista(n.GVSkladista))
                   Dim sklad = CType(GetType(RMFaktureNacinPlacanjaUpitna).GetField("selektiranSklad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(n), GridCheckMarkSelection)
                   sklad.ClearSelection()
                   Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
                   sklad.SelectRow(0, True)
                   n.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
                   n.deDodatuma.EditValue = Today
                   n.rgNacin.SelectedIndex = 0
                   Dim redovi = JobsUpitiTests.Ispisano(n.btnPrintaj)
                   Assert.Contains(redovi, Function(x) x.SequenceEqual({"Gotovina", FormatNumber(4D, 2)}))
                   ZatvoriPoruke(Sub() n.Close())
                   For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPFaktNacinPlacanja)), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROFaktNacinPlacanja))}
                       Dim q = Otvori(Of RMFaktureNacinPlacanjaUpitna)(f, par.Item1, par.Item2)
                       JobsInventureTests.Ucitana(q)
                       Assert.Equal("", Skladista(q.GVSkladista))
                       ZatvoriPoruke(Sub() q.Close())
                   Next
               End Sub)
    End Sub

    ' The realization's all-warehouses box (btnVPRealizacija): ticked, the grid lists every warehouse; cleared again, only
    ' the page's wholesale warehouses 1 and 4.
    <Fact>
    Public Sub RealizationAllWarehousesBoxClearedListsThePagesWarehousesAgain()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RMRealizacijaUpitna)(f, f.rpVP, f.btnVPRealizacija)
            JobsInventureTests.Ucitana(r)
            r.chkSvaSkladista.Checked = True
            Assert.Equal("1,2,3,4", Skladista(r.GView))
            r.chkSvaSkladista.Checked = False
            Assert.Equal("1,4", Skladista(r.GView))
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' The shifts' turnover print (btnMPPrometSmjene, RMPrometSmjeneReport) over the till receipt (NaKasi): its subtitle names
    ' the store chosen as the screen passes it ("2 - " and its name), not its number alone.
    <Fact>
    Public Sub ShiftTurnoverPrintNamesTheStore()
        NaKasi(Sub(f)
                   Dim p = Otvori(Of PrometSmjeneUpitna)(f, f.rpMP, f.btnMPPrometSmjene)
                   JobsInventureTests.Ucitana(p)
                   Dim naziv = CStr(p.GView.GetRowCellValue(0, p.colSKL_NAZIV))
                   p.cePoDatumu.Checked = True
                   p.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
                   p.deDodatuma.EditValue = Today
                   Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrintaj))
                   Assert.Contains(modPomocneFunkcije.LR(1041, -1) & ": 2 - " & naziv, tekst)
                   ZatvoriPoruke(Sub() p.Close())
               End Sub)
    End Sub

    ' The payments' pivot's definitions (btnMPPivotNacinPlacanja): a new layout saved under the name a person types in the
    ' input box is listed and chosen, so saving it again keeps it under its id (no name is asked again); the screen
    ' opened anew lists that one definition.
    <Fact>
    Public Sub PaymentsPivotSavedTwiceKeepsOneDefinition()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of RMUpitnaPivotSmjene)(f, f.rpMP, f.btnMPPivotNacinPlacanja)
            JobsInventureTests.Ucitana(p)
            Assert.Equal(1, Imenovano("Smjene", Sub() Klik(p.btnSnimi)))
            Assert.Equal(0, Imenovano("Smjene", Sub() Klik(p.btnSnimi)))
            ZatvoriPoruke(Sub() p.Close())
            Dim q = Otvori(Of RMUpitnaPivotSmjene)(f, f.rpMP, f.btnMPPivotNacinPlacanja)
            JobsInventureTests.Ucitana(q)
            Assert.Equal({"Smjene"}, CType(q.LookUpIzvjestaji.Properties.DataSource, DataView).Cast(Of DataRowView)().Where(Function(r) CInt(r("STA_ID")) <> 0).Select(Function(r) CStr(r("STA_NAZIV"))).ToArray())
            ZatvoriPoruke(Sub() q.Close())
        End Using
    End Sub

    ''' <summary>Runs the call; each input box it opens gets the name typed and OK; gives how many were answered.</summary>
    Friend Shared Function Imenovano(ByVal naziv As String, ByVal poziv As Action) As Integer
        Dim broj = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If m Is Nothing Then Exit Sub
                                   Dim sve As Func(Of Control, IEnumerable(Of Control)) = Nothing
                                   sve = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(d) {d}.Concat(sve(d)))
                                   Dim tb = sve(m).OfType(Of TextBox)().FirstOrDefault()
                                   Dim ok = sve(m).OfType(Of Button)().FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text.Replace("&", "").ToUpper() = "OK")
                                   If tb Is Nothing OrElse ok Is Nothing Then m.Close() : Exit Sub
                                   broj += 1
                                   tb.Text = naziv
                                   ok.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

End Class
