' Each test builds a MainForm, gets the purchase order through JobsStalnaTests' helpers, then
' drives a screen by clicks, field values or an options combo value, and checks grid rows or
' ledger rows read back through classGKDnevni.PopulateGrid. Modal windows are answered by a
' WinForms Timer whose Tick runs inside the modal window's own message loop while the triggering
' call is still blocked. Dijalog hands one window type to an action and closes every other; Redovi
' reads the focused order's lines. The constructor signs in and starts the server that each test's
' saves and postings go to, and Dispose stops it.
Imports System.Windows.Forms
Imports LineWin

' The fixed-assets journal's remaining jobs (SS page) and the volunteers' ledger order (PLA page) as the program runs
' them: the daily depreciation, the reversal of a posted order, the continued posting on an open order, the cost split
' of a depreciation order's posting, the volunteers' ledger order and the month names of their reloaded headers. The
' stand-in cloud server computes them from its kept rows; the assets, group and purchase order come from JobsStalnaTests'
' helpers (the program's own saves).
Public Class JobsStalna3Tests
    Implements IDisposable

    ''' <summary>
    ''' Kept so that Dispose can stop the server this instance started; xUnit makes a new instance,
    ''' and so a new server, for each test.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    ''' <summary>
    ''' Signs in first, then starts the server, so each test begins with a signed-in user and its
    ''' own server.
    ''' </summary>
    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs the call; the modal window of type T it opens is handed to the action (then closed), any other is closed; gives how many others came.</summary>
    Friend Shared Function Dijalog(Of T As Form)(ByVal poziv As Action, ByVal radnja As Action(Of T)) As Integer
        ' Counts only the windows that are not of type T; the T window is handed to the action and
        ' is not counted.
        Dim poruke As Integer = 0
        ' The action runs through BeginInvoke, outside this method's call stack, so its exception
        ' is kept here and rethrown once the call returns.
        Dim greska As Exception = Nothing
        ' Seeded with the windows already open, so a modal form that existed before the call is
        ' never closed or counted.
        Dim odgovoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        ' A Windows Forms timer ticks on the UI thread through the message loop, so while the call
        ' shows a modal window, that window's loop runs these ticks.
        Using tajmer As New Timer With {.Interval = 100}
            AddHandler tajmer.Tick, Sub()
                                        ' LastOrDefault takes the most recently opened modal
                                        ' window not yet handled, which is the topmost one.
                                        Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not odgovoreni.Contains(x))
                                        If f Is Nothing Then Exit Sub
                                        ' Marked before any handling, so a later tick does not
                                        ' pick up the same window again while its action is still
                                        ' queued.
                                        odgovoreni.Add(f)
                                        ' Run after this tick, so that this timer closes the boxes the action's clicks open; the window is closed in any case.
                                        If TypeOf f Is T Then f.BeginInvoke(New Action(Sub()
                                                                                           Try
                                                                                               ' The Finally closes the window even when the action
                                                                                               ' throws, so the caller's modal wait ends instead of
                                                                                               ' hanging.
                                                                                               radnja(CType(f, T))
                                                                                           Catch ex As Exception
                                                                                               greska = ex
                                                                                           Finally
                                                                                               If Not f.IsDisposed Then f.Close()
                                                                                           End Try
                                                                                       End Sub)) : Exit Sub
                                        ' In the cost-split test, the refused 60/30 save opens one
                                        ' message box, which lands here, so the count is 1.
                                        poruke += 1
                                        f.Close()
                                    End Sub
            ' The timer starts before the call and stops after it, so only windows opened during
            ' the call are answered.
            tajmer.Start()
            poziv()
            tajmer.Stop()
        End Using
        ' The action's exception is kept as the inner exception, so the failing assert inside the
        ' dialog stays visible.
        If greska IsNot Nothing Then Throw New Exception("In the dialog", greska)
        Return poruke
    End Function

    ''' <summary>The focused order's lines: (asset code, debit, credit).</summary>
    Private Shared Function Redovi(ByVal d As SSDnevniForm) As List(Of Tuple(Of String, Decimal, Decimal))
        ' Sorted by asset code only; OrderBy is stable, so lines sharing a code keep their grid
        ' order, which is why one test sorts again by debit.
        Return Enumerable.Range(0, d.GView.RowCount).Select(Function(i) Tuple.Create(CStr(d.GView.GetRowCellValue(i, d.colSSM_SIFRA)), CDec(d.GView.GetRowCellValue(i, d.colSSM_DUGUJE)), CDec(d.GView.GetRowCellValue(i, d.colSSM_POTRAZUJE)))).OrderBy(Function(x) x.Item1).ToList()
    End Function

    <Fact>
    Public Sub DailyDepreciationIsMadeByTheDaysOfThePeriod()
        Using f As New MainForm
            ' The test treats the journal as holding order 40-000001, with asset 100 at 1200 and
            ' asset 101 at 600.
            Dim d = JobsStalnaTests.Nabavka(f)
            ' The mistake: accepted with no asset ticked.
            Assert.Equal(1, JobsStalnaTests.Servis(f, d, d.btnAmortizacijaDnevna, {}, Nothing, Today))
            ' 1 January to 14 March: 73 days of 365 at 20 % a year.
            Dim doDat = New Date(Today.Year, 3, 14)
            ' The +1 counts both end days: 31 + 28 + 14 = 73 in a common year, 74 in a leap year.
            Dim dani = (doDat - New Date(Today.Year, 1, 1)).Days + 1
            ' The divisor follows the year's length, so in a leap year the expected value is
            ' 74/366 of the yearly rate.
            Dim godina = If(Date.IsLeapYear(Today.Year), 366D, 365D)
            Assert.Equal(0, JobsStalnaTests.Servis(f, d, d.btnAmortizacijaDnevna, {"100", "101"}, New Date(Today.Year, 1, 1), doDat))
            Dim amortizacija = JobsStalnaTests.Nalog(d, "AMOR", d.colSSM_POTRAZUJE)
            ' For example, in a common year 1200 × 0.2 × 73 / 365 = 48.00, and for the printer 600
            ' gives 24.00.
            Assert.Equal(Math.Round(1200D * 0.2D * dani / godina, 2), amortizacija("100"))
            Assert.Equal(Math.Round(600D * 0.2D * dani / godina, 2), amortizacija("101"))
            ' The depreciation order is dated on the period's last day, not on the day it was
            ' made.
            Assert.Equal(doDat, CDate(d.GViewTree.GetFocusedRowCellValue(d.collSSM_DATNALOG)))
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ReversalOfAPostedOrderMakesANegatedOrderInTheJournal()
        Using f As New MainForm
            Dim d = JobsStalnaTests.Nabavka(f)
            JobsStalnaTests.Nalog(d, "40", d.colSSM_DUGUJE)
            ' One modal window is expected: the posting window, whose own btnKnjizi is clicked by
            ' the action.
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
            ' A posted order leaves the daily journal, so the tree is empty.
            Assert.Equal(0, d.GViewTree.RowCount)
            ' The year's view: the posted order, reversed from the options.
            d.cboGodina.EditValue = CStr(Today.Year)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            JobsStalnaTests.Nalog(d, "40", d.colSSM_DUGUJE)
            ' Option value 4 runs the reversal; no modal window is expected, and the view returns
            ' to "Dnevnik".
            Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() d.cboOpcije.EditValue = CShort(4)))
            ' Back in the daily journal: the reversal 40-000002 with the negated lines, unposted.
            Assert.Equal("Dnevnik", CStr(d.cboGodina.EditValue))
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            ' The reversal takes the next number of kind 40, 000002, with each debit negated:
            ' -1200 and -600.
            Assert.Equal("000002", CStr(d.GViewTree.GetRowCellValue(0, d.collSSM_NALOG)))
            JobsStalnaTests.Nalog(d, "40", d.colSSM_DUGUJE)
            Assert.Equal({Tuple.Create("100", -1200D, 0D), Tuple.Create("101", -600D, 0D)}, Redovi(d))
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ContinuedPostingAddsALineToTheOpenOrder()
        Using f As New MainForm
            Dim d = JobsStalnaTests.Nabavka(f)
            JobsStalnaTests.Nalog(d, "40", d.colSSM_DUGUJE)
            ' A line of the order is focused before continuing, so that the new entry form takes
            ' that order's number, document and date.
            d.GView.FocusedRowHandle = d.GView.LocateByValue(0, d.colSSM_SIFRA, "101")
            JobsStalnaTests.KlikStavke(d.btnNastavakKnjizenja)
            Dim e = JobsStalnaTests.Ucitaj(f.MdiChildren.OfType(Of SSSingleForm)().Single())
            ' The order, document and date are kept; the asset and amounts cleared.
            Assert.Equal("000001", e.txtBrojNaloga.Text)
            Assert.Equal("UF-12", e.txtDokument.Text)
            Assert.Equal("", e.txtSifra.Text)
            ' The mistake: saved without an asset.
            e.ceDuguje.EditValue = 300D
            ' Saving without an asset code is refused with exactly one message box, which
            ' ZatvoriPoruke closes and counts.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(e.btnSnimi)))
            e.txtSifra.Text = "100"
            Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(e.btnSnimi)))
            ' Waits until all three lines have an ID above zero, meaning each saved line came back
            ' from the server with its row ID.
            Assert.True(SacekajDok(Function() d.GView.RowCount = 3 AndAlso Enumerable.Range(0, 3).All(Function(i) CInt(d.GView.GetRowCellValue(i, d.colSSM_ID)) > 0)))
            e.Close()
            ' Reopened: the one order 40-000001 holds the three lines.
            d.Close()
            d = JobsStalnaTests.Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            d.GViewTree.FocusedRowHandle = 0
            d.PopulateGrid()
            ' Two lines share code 100 and Redovi sorts by code only, so ThenBy on debit fixes the
            ' order: 300 before 1200.
            Assert.Equal({Tuple.Create("100", 300D, 0D), Tuple.Create("100", 1200D, 0D), Tuple.Create("101", 600D, 0D)}, Redovi(d).OrderBy(Function(x) x.Item1).ThenBy(Function(x) x.Item2))
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CostSplitSharesTheDepreciationCostAmongCostCentresWhenPosted()
        Using f As New MainForm
            ' Two workers with cost centres 1 and 2, so the split offers each asset against both
            ' centres.
            JobsFUPlaTests.NapraviRadnikaIObrJed(f, "W8", "Ana Anic", "1", "Uprava")
            JobsFUPlaTests.NapraviRadnikaIObrJed(f, "W9", "Bojan Bojic", "2", "Prodaja")
            Dim d = JobsStalnaTests.Nabavka(f)
            ' Half a year of depreciation at 20 %: 1200 × 0.2 × 0.5 = 120 for the laptop and 60
            ' for the printer.
            Assert.Equal(0, JobsStalnaTests.Servis(f, d, d.btnAmortizacija, {"100", "101"}, New Date(Today.Year, 1, 1), New Date(Today.Year, 6, 30)))
            JobsStalnaTests.Nalog(d, "AMOR", d.colSSM_POTRAZUJE)
            ' The split of the order: each asset against both cost centres. First 60 / 30 for the laptop (refused: not
            ' 100), then 60 / 40; the printer all to the first.
            Dim podijeli = Sub(r As SSRasporedTroskova, uprava As Decimal)
                               Dim t = CType(r.PG.DataSource, DataTable)
                               Assert.Equal({"100|1", "100|2", "101|1", "101|2"}, t.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("SIFRA")) & "|" & CStr(x("OBRJED"))).OrderBy(Function(x) x))
                               For Each x As DataRow In t.Rows
                                   ' The printer's rows get 100 and 0; the laptop's get 60 on
                                   ' centre 1 and the passed value on centre 2, so the first save
                                   ' totals 90 and the second totals 100.
                                   x("POSTO") = If(CStr(x("SIFRA")) = "101", If(CStr(x("OBRJED")) = "1", 100D, 0D), If(CStr(x("OBRJED")) = "1", 60D, uprava))
                               Next
                               ' The percentages were written straight into the DataTable, so the
                               ' grid is refreshed before the save reads it.
                               r.PG.RefreshData()
                           End Sub
            Dim poruke = Dijalog(Of SSRasporedTroskova)(Sub() d.cboOpcije.EditValue = CShort(6),
                                                        Sub(r)
                                                            podijeli(r, 30D)
                                                            Klik(r.cmdSnimi)
                                                            Sacekaj(5)
                                                            podijeli(r, 40D)
                                                            Klik(r.cmdSnimi)
                                                        End Sub)
            ' The single message is the refusal of the 60 + 30 split; the accepted save adds none.
            Assert.Equal(1, poruke)
            Assert.Empty(Application.OpenForms.OfType(Of SSRasporedTroskova)())
            ' Posted with the ledger: the depreciation cost 5400 by cost centre, the value correction whole.
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
            d.Close()
            Dim gk = classGKDnevni.PopulateGrid("AMOR", "000001", CShort(Today.Year), 1).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("GKM_VN")) = "AMOR").ToList()
            Dim trosak = gk.Where(Function(r) CStr(r("GKM_KONTO")) = "5400").GroupBy(Function(r) CStr(r("GKM_OBRJED"))).ToDictionary(Function(g) g.Key, Function(g) g.Sum(Function(r) CDec(r("GKM_DUGUJE"))))
            ' The laptop's 120 split 60/40 gives 72 and 48; the printer's 60 goes wholly to centre
            ' 1, so centre 1 holds 72 + 60 = 132.
            Assert.Equal(72D + 60D, trosak("1"))
            Assert.Equal(48D, trosak("2"))
            ' The value correction 0239 is credited with the whole 180 (120 + 60), with no split
            ' by centre.
            Assert.Equal(180D, gk.Where(Function(r) CStr(r("GKM_KONTO")) = "0239").Sum(Function(r) CDec(r("GKM_POTRAZUJE"))))
        End Using
    End Sub

    <Fact>
    Public Sub VolunteersLedgerOrderIsMadeFromTheItemsAndTheReloadedHeaderNamesItsMonth()
        JobsStalnaTests.Radnik("W1", "Ana Anic")
        JobsStalnaTests.Radnik("W2", "Bojan Bojic")
        ' March: base 400, unemployment 0.5 %, pension 30, meal 10, transport 5, each with its obligation and cost account.
        Dim zagId = classVOL.SnimiZag(-1, Today.Year, 803, 400D, 0.5D, 30D, "4300", "5300", "4310", "5310", 10D, 5D, "4320", "5320", "4330", "5330")
        ' A positive header ID shows the header was saved before the screen is opened.
        Assert.True(zagId > 0)
        Using f As New MainForm
            Dim v = JobsStalnaTests.Volonteri(f, 803)
            Assert.True(SacekajDok(Function() v.GVSta.RowCount = 2))
            ' The reloaded header names its month.
            Assert.False(String.IsNullOrWhiteSpace(CStr(v.GVZag.GetFocusedRowCellValue(v.colMJESEC))))
            ' The ledger order from the options: its confirmation.
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() v.comboOpcije.SelectedIndex = 3))
            v.Close()
        End Using
        Dim gk = classGKDnevni.PopulateGrid("OBVO", "000001", CShort(Today.Year), 0).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("GKM_VN")) = "OBVO").ToList()
        ' Each account's balance is debit minus credit, so credited obligation accounts come out
        ' negative.
        Dim salda = gk.GroupBy(Function(r) CStr(r("GKM_KONTO"))).ToDictionary(Function(g) g.Key, Function(g) g.Sum(Function(r) CDec(r("GKM_DUGUJE")) - CDec(r("GKM_POTRAZUJE"))))
        ' With two workers, each amount is doubled: 2 × 30 = 60, 2 × (400 × 0.5 %) = 4, 2 × 10 =
        ' 20 and 2 × 5 = 10.
        Assert.Equal(60D, salda("5300"))
        Assert.Equal(-60D, salda("4300"))
        Assert.Equal(4D, salda("5310"))
        Assert.Equal(20D, salda("5320"))
        Assert.Equal(-10D, salda("4330"))
        ' Every line of the order carries one of the two workers as its partner.
        Assert.Equal({"W1", "W2"}, gk.Select(Function(r) CStr(r("GKM_PARTNER"))).Distinct().OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub ExcelImportAddsTheSheetsLinesAndRefusesAnUnknownAsset()
        Using f As New MainForm
            Dim d = JobsStalnaTests.Nabavka(f)
            ' The sheet: the columns the screen checks, a line per asset of the order 40-000002.
            Dim list = Function(sifre As String()) As DataTable
                           Dim t As New DataTable("List")
                           For Each k In {"SSM_SIFRA", "SSM_VN", "SSM_NALOG", "SSM_DATNALOG", "SSM_DOK", "SSM_DATDOK", "SSM_DUGUJE", "SSM_POTRAZUJE", "SSM_OPIS"}
                               t.Columns.Add(k)
                           Next
                           For i = 0 To sifre.Length - 1
                               ' Debit grows by 100 per line: the first code gets 100 and the
                               ' second gets 200; dates are written as short-date strings, as a
                               ' sheet would hold them.
                               t.Rows.Add(sifre(i), "40", "000002", New Date(Today.Year, 2, 1).ToShortDateString(), "UF-20", New Date(Today.Year, 2, 1).ToShortDateString(), CStr(100 * (i + 1)), "0", "Dokup")
                           Next
                           Return t
                       End Function
            ' Option value 7 opens the import window; the action fills its active sheet with
            ' headers from cell 0,0, selects the data range and saves.
            Dim uvezi = Function(sifre As String()) Dijalog(Of RMUpitnaImportExcel)(Sub() d.cboOpcije.EditValue = CShort(7),
                                                                                       Sub(u)
                                                                                           Dim sheet = u.RennovelExcel.Document.Worksheets.ActiveWorksheet
                                                                                           sheet.Import(list(sifre), True, 0, 0)
                                                                                           sheet.Selection = sheet.GetDataRange()
                                                                                           Klik(u.btnSnimi)
                                                                                       End Sub)
            ' The mistake: an asset the list does not know; nothing is imported.
            Assert.Equal(1, uvezi({"100", "999"}))
            Assert.Equal(1, d.GViewTree.RowCount)
            Assert.Equal(0, uvezi({"100", "101"}))
            ' Two orders now: the purchase 000001 and the imported 000002.
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 2))
            d.GViewTree.FocusedRowHandle = d.GViewTree.LocateByValue(0, d.collSSM_NALOG, "000002")
            d.PopulateGrid()
            Assert.Equal({Tuple.Create("100", 100D, 0D), Tuple.Create("101", 200D, 0D)}, Redovi(d))
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub InventoryItemsAreImportedFromASheetAndAMissingColumnIsNamed()
        Using f As New MainForm
            JobsStalnaTests.Nabavka(f).Close()
            ' The header INV-1, its items made for both assets.
            Dim inv = JobsStalnaTests.Pokreni(Of SSInventura)(f, f.rpSiS, f.SSInvetura)
            Klik(inv.btnNovoZaglavlje)
            Dim zag = Application.OpenForms.OfType(Of SSInventuraZag)().Single()
            Assert.True(SacekajDok(Function() zag.txtBroj.Text <> ""))
            zag.txtBroj.Text = "INV-1"
            Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(zag.btnSnimi)))
            ' Saving the header also makes one item for each of the two assets.
            Assert.True(SacekajDok(Function() inv.GVZag.RowCount = 1 AndAlso inv.GVSta.RowCount = 2))
            Dim uvezi = Function(kolone As String(), redovi As String()()) Dijalog(Of RMUpitnaImportExcel)(Sub() JobsStalnaTests.KlikStavke(inv.btnImportExcel),
                                                                                                             Sub(u)
                                                                                                                 Dim t As New DataTable("List")
                                                                                                                 For Each k In kolone
                                                                                                                     t.Columns.Add(k)
                                                                                                                 Next
                                                                                                                 For Each r In redovi
                                                                                                                     t.Rows.Add(r)
                                                                                                                 Next
                                                                                                                 Dim sheet = u.RennovelExcel.Document.Worksheets.ActiveWorksheet
                                                                                                                 sheet.Import(t, True, 0, 0)
                                                                                                                 sheet.Selection = sheet.GetDataRange()
                                                                                                                 Klik(u.btnSnimi)
                                                                                                             End Sub)
            ' The mistake: the sheet without IS_RASHOD.
            Assert.Equal(1, uvezi({"IS_SIFRA", "IS_STATUS", "IS_NAPOMENA", "IS_OBRJED"}, {({"101", "2", "Ostecen", ""})}))
            ' Without deleting: the printer proposed for write-off, the laptop checked.
            Assert.Equal(0, uvezi({"IS_SIFRA", "IS_STATUS", "IS_NAPOMENA", "IS_OBRJED", "IS_RASHOD"}, {({"101", "2", "Ostecen", "", "1"}), ({"100", "1", "U redu", "", "0"})}))
            ' The row count stays at 2, so the import updates the existing items instead of adding
            ' new ones.
            Assert.True(SacekajDok(Function() inv.GVSta.RowCount = 2 AndAlso CStr(inv.GVSta.GetRowCellValue(inv.GVSta.LocateByValue(0, inv.colIS_SIFRA, "101"), inv.colIS_NAPOMENA)) = "Ostecen"))
            ' Gives an item's status and write-off flag, found by asset code.
            Dim stanje = Function(sifra As String) {inv.colIS_STATUS, inv.colIS_RASHOD}.Select(Function(c) CInt(inv.GVSta.GetRowCellValue(inv.GVSta.LocateByValue(0, inv.colIS_SIFRA, sifra), c))).ToArray()
            Assert.Equal({2, 1}, stanje("101"))
            Assert.Equal({1, 0}, stanje("100"))
            inv.Close()
        End Using
    End Sub

End Class
