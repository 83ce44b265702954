Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The fixed-assets journal's further jobs (SS page) as the program runs them: depreciation and write-off journals made
' by the stand-in cloud server from the assets' kept journal lines and their groups' rates, the posting of an order,
' the edit and delete of a line and of an order. The assets, their group and the purchase order are made first through
' the program's own saves (code lists, SSSingleForm).
Public Class JobsStalnaTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs a form's Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Friend Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    Friend Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Return Ucitaj(Otvori(Of T)(f, strana, komanda))
    End Function

    Private Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A bar command as a person presses it (the stand-in bar item raises its ItemClick).</summary>
    Friend Shared Sub KlikStavke(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, New Object() {Nothing})
    End Sub

    ''' <summary>A key pressed in a grid view.</summary>
    Friend Shared Sub Tipka(ByVal view As DevExpress.XtraGrid.Views.Base.BaseView, ByVal k As Keys)
        GetType(DevExpress.XtraGrid.Views.Base.BaseView).GetMethod("OnHostKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy).Invoke(view, New Object() {New KeyEventArgs(k)})
    End Sub

    ''' <summary>Runs the call; each modal window it opens is answered with the given button (a KnjizenjeGKForm is handed to the action) and counted.</summary>
    Friend Shared Function Odgovori(ByVal odgovor As DialogResult, ByVal poziv As Action, Optional ByVal radnja As Action(Of KnjizenjeGKForm) = Nothing) As Integer
        Dim broj As Integer = 0
        Dim odgovoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not odgovoreni.Contains(x))
                                   If f Is Nothing Then Exit Sub
                                   odgovoreni.Add(f)
                                   broj += 1
                                   If radnja IsNot Nothing AndAlso TypeOf f Is KnjizenjeGKForm Then radnja(CType(f, KnjizenjeGKForm)) : Exit Sub
                                   Dim dugme = Dugmad(f).FirstOrDefault(Function(b) b.DialogResult = odgovor OrElse b.Text.Replace("&", "") = odgovor.ToString())
                                   If dugme Is Nothing Then f.Close() Else dugme.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ''' <summary>The group N1 (20 % a year; accounts 0230 asset, 0239 value correction, 5400 depreciation, 5700 write-off)
    ''' and the assets 100, 101 of it, through the code lists' own saves.</summary>
    Private Shared Sub Sredstva()
        classNomGrupe.QueueNomGrupe(1)
        Dim g = classNomGrupe.cacheNomGrupe.NewRow()
        g("NG_GRUPA") = "N1" : g("NG_NAZIV") = "Racunari" : g("NG_KONTO") = "0230" : g("NG_KONTOISP") = "0239" : g("NG_KONTOAM") = "5400"
        g("NG_KONTORAS") = "5700" : g("NG_POSTOTAK") = 20D : g("NG_Aktivno") = True
        classNomGrupe.Snimi(True, g)
        classSSSifrarnik.QueueStalna(1)
        For Each s In {({"100", "Laptop"}), ({"101", "Printer"})}
            Dim r = classSSSifrarnik.cacheStalna.NewRow()
            r("SS_SIFRA") = s(0) : r("SS_NAZIV") = s(1) : r("SS_NOMGRUPA") = "N1" : r("SS_DATUMNAB") = New Date(Today.Year, 1, 1)
            classSSSifrarnik.Snimi(True, r)
        Next
    End Sub

    ''' <summary>
    ''' The group and assets (Sredstva), then the purchase order 40-000001 (100 debit 1200, 101 debit 600) through the
    ''' journal's own entry screen. Gives the journal, open.
    ''' </summary>
    Friend Shared Function Nabavka(ByVal f As MainForm) As SSDnevniForm
        Sredstva()
        classVrsteNaloga.QueueVrsteNaloga(1)
        If classVrsteNaloga.cacheVrsteNaloga.Select("VN = '40'").Length = 0 Then
            Dim vn = classVrsteNaloga.cacheVrsteNaloga.NewRow()
            vn("VN") = "40" : vn("VN_NAZIV") = "Stalna sredstva" : vn("VN_Aktivno") = 1
            classVrsteNaloga.Snimi(True, vn)
        End If
        classSSDnevni.cachoSSMaster_CreateStructure()
        Dim d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
        Klik(d.btnNovi)
        Dim e = Ucitaj(f.MdiChildren.OfType(Of SSSingleForm)().Single())
        e.LookUpVN.EditValue = "40"
        NapustiPolje(e.LookUpVN)
        For Each stavka In {({"100", "1200"}), ({"101", "600"})}
            e.txtSifra.Text = stavka(0)
            e.txtDokument.Text = "UF-12"
            e.deDatumDok.EditValue = New Date(Today.Year, 1, 1)
            e.txtOpisKnjizenja.Text = "Nabavka opreme"
            e.ceDuguje.EditValue = CDec(stavka(1))
            Assert.Equal(0, Odgovori(DialogResult.OK, Sub() Klik(e.btnSnimi)))
            Assert.True(SacekajDok(Function() d.GView.RowCount > 0 AndAlso Enumerable.Range(0, d.GView.RowCount).All(Function(i) CInt(d.GView.GetRowCellValue(i, d.colSSM_ID)) > 0)))
        Next
        e.Close()
        Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
        Return d
    End Function

    ''' <summary>The order of the tree whose kind is given, focused; its lines (debit or credit) by asset code.</summary>
    Friend Shared Function Nalog(ByVal d As SSDnevniForm, ByVal vn As String, ByVal kolona As Object) As Dictionary(Of String, Decimal)
        Dim red = d.GViewTree.LocateByValue(0, d.collSSM_VN, vn)
        Assert.True(red >= 0, vn)
        d.GViewTree.ClearSelection()
        d.GViewTree.SelectRow(red)
        d.GViewTree.FocusedRowHandle = red
        d.PopulateGrid()
        Return Enumerable.Range(0, d.GView.RowCount).ToDictionary(Function(i) CStr(d.GView.GetRowCellValue(i, d.colSSM_SIFRA)), Function(i) CDec(d.GView.GetRowCellValue(i, kolona)))
    End Function

    ''' <summary>Opens the service job (depreciation or write-off) from the journal's bar, ticks the assets given and accepts.</summary>
    Friend Shared Function Servis(ByVal f As MainForm, ByVal d As SSDnevniForm, ByVal komanda As DevExpress.XtraBars.BarItem, ByVal sifre As String(), ByVal odDat As Date?, ByVal doDat As Date) As Integer
        KlikStavke(komanda)
        Dim s = Ucitaj(f.MdiChildren.OfType(Of StalnaServisiForm)().Single())
        Dim izbor = CType(GetType(StalnaServisiForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(s), GridCheckMarkSelection)
        For i = 0 To s.GView.RowCount - 1
            If sifre.Contains(CStr(s.GView.GetRowCellValue(i, s.colSS_SIFRA))) Then izbor.SelectRow(i, True)
        Next
        If odDat.HasValue Then s.deOdDat.EditValue = odDat.Value
        s.deDoDat.EditValue = doDat
        Dim poruke = Odgovori(DialogResult.OK, Sub() Klik(s.btnPrihvati))
        If sifre.Length = 0 Then s.Close()
        Return poruke
    End Function

    <Fact>
    Public Sub DepreciationAndWriteOffJournalsAreMadeFromTheAssetsLinesAndRatesAndPosted()
        Using f As New MainForm
            Dim d = Nabavka(f)
            ' The mistake: accepted with no asset ticked.
            Assert.Equal(1, Servis(f, d, d.btnAmortizacija, {}, Nothing, Today))
            ' Depreciation of both for January to June: 20 % of the purchase for half a year.
            Assert.Equal(0, Servis(f, d, d.btnAmortizacija, {"100", "101"}, New Date(Today.Year, 1, 1), New Date(Today.Year, 6, 30)))
            Assert.Empty(f.MdiChildren.OfType(Of StalnaServisiForm)())
            Dim amortizacija = Nalog(d, "AMOR", d.colSSM_POTRAZUJE)
            Assert.Equal(120D, amortizacija("100"))
            Assert.Equal(60D, amortizacija("101"))
            ' The write-off of the printer takes what is left of it (600 - 60).
            Assert.Equal(0, Servis(f, d, d.btnRashod, {"101"}, Nothing, New Date(Today.Year, 7, 31)))
            Dim rashod = Nalog(d, "RASS", d.colSSM_POTRAZUJE)
            Assert.Equal({"101"}, rashod.Keys.ToArray())
            Assert.Equal(540D, rashod("101"))
            ' Posting the depreciation order (with the ledger): it leaves the daily journal.
            Nalog(d, "AMOR", d.colSSM_POTRAZUJE)
            Dim dijalozi = Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi))
            Assert.Equal(1, dijalozi)
            Assert.True(d.GViewTree.LocateByValue(0, d.collSSM_VN, "AMOR") < 0)
            d.Close()
            d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 2))
            Assert.True(d.GViewTree.LocateByValue(0, d.collSSM_VN, "AMOR") < 0)
            ' The year's view holds the posted order; the ledger has its two sides.
            d.cboGodina.EditValue = CStr(Today.Year)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            Assert.Equal(180D, Nalog(d, "AMOR", d.colSSM_POTRAZUJE).Values.Sum())
            Dim gk = classGKDnevni.PopulateGrid("AMOR", "000001", CShort(Today.Year), 1).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("GKM_VN")) = "AMOR").ToList()
            Assert.Equal(180D, gk.Where(Function(r) CStr(r("GKM_KONTO")) = "0239").Sum(Function(r) CDec(r("GKM_POTRAZUJE"))))
            Assert.Equal(180D, gk.Where(Function(r) CStr(r("GKM_KONTO")) = "5400").Sum(Function(r) CDec(r("GKM_DUGUJE"))))
            d.Close()
        End Using
    End Sub

    ' Depreciation of the laptop from 1 July back to 30 June: the server makes no order and answers "ERROR:"; the
    ' service window says so (one message) and stays open, and the journal has no depreciation order.
    <Fact>
    Public Sub DepreciationTheServerRefusesIsReported()
        Using f As New MainForm
            Dim d = Nabavka(f)
            Assert.Equal(1, Servis(f, d, d.btnAmortizacija, {"100"}, New Date(Today.Year, 7, 1), New Date(Today.Year, 6, 30)))
            f.MdiChildren.OfType(Of StalnaServisiForm)().Single().Close()
            Assert.True(d.GViewTree.LocateByValue(0, d.collSSM_VN, "AMOR") < 0)
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub JournalLineIsEditedAndALineAndAnOrderAreDeleted()
        Using f As New MainForm
            Dim d = Nabavka(f)
            ' The edit of the printer's line: its debit from 600 to 650, read back by the journal's reload.
            Nalog(d, "40", d.colSSM_DUGUJE)
            d.GView.FocusedRowHandle = d.GView.LocateByValue(0, d.colSSM_SIFRA, "101")
            Klik(d.btnIzmjeni)
            Dim e = Ucitaj(f.MdiChildren.OfType(Of SSSingleForm)().Single())
            Assert.Equal("101", e.txtSifra.Text)
            Assert.Equal(600D, CDec(e.ceDuguje.EditValue))
            e.ceDuguje.EditValue = 650D
            Assert.Equal(0, Odgovori(DialogResult.OK, Sub() Klik(e.btnSnimi)))
            Sacekaj(5)
            e.Close()
            Assert.True(SacekajDok(Function() Nalog(d, "40", d.colSSM_DUGUJE)("101") = 650D))
            Assert.Equal(2, d.GView.RowCount)
            ' Delete of the laptop's line (Delete in the lines, answered No, then Yes).
            d.GView.ClearSelection()
            Dim red = d.GView.LocateByValue(0, d.colSSM_SIFRA, "100")
            d.GView.SelectRow(red)
            d.GView.FocusedRowHandle = red
            Assert.Equal(1, Odgovori(DialogResult.No, Sub() Tipka(d.GView, Keys.Delete)))
            Assert.Equal(2, d.GView.RowCount)
            Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() Tipka(d.GView, Keys.Delete)))
            Assert.Equal({"101"}, Nalog(d, "40", d.colSSM_DUGUJE).Keys.ToArray())
            ' Delete of the order (Delete in the tree): the journal is empty, also when reopened.
            Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() Tipka(d.GViewTree, Keys.Delete)))
            Assert.Equal(0, d.GViewTree.RowCount)
            d.Close()
            d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Sacekaj(5)
            Assert.Equal(0, d.GViewTree.RowCount)
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AssetTilesListTheAssetsWithTheirGroupAndPrintTheChosenOnes()
        Sredstva()
        Assert.True(SacekajDok(Function() classSSSifrarnik.PopulateGridPlociceSQL().Rows.Count = 2))
        Using f As New MainForm
            Dim p = Pokreni(Of SSUpitnaPlocice)(f, f.rpSiS, f.btnSSPlocice)
            Assert.Equal(2, p.GView.RowCount)
            Assert.Equal({"Laptop", "Printer"}, {0, 1}.Select(Function(i) CStr(p.GView.GetRowCellValue(i, p.colSS_NAZIV))).OrderBy(Function(x) x))
            Assert.All({0, 1}, Sub(i) Assert.Equal("Racunari", CStr(p.GView.GetRowCellValue(i, p.colNG_NAZIV))))
            ' The mistake: print with no tile chosen.
            p.GView.ClearSelection()
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(p.btnPrint)))
            ' All chosen: the tiles' preview of both assets.
            p.GView.SelectAll()
            Dim prije = Application.OpenForms.Count
            Klik(p.btnPrint)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            p.Close()
        End Using
        Using r As New PlociceReport(String.Empty)
            Dim ploce = CType(r.DataSource, DataTable)
            Assert.Equal({"100", "101"}, ploce.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("F1"))).OrderBy(Function(x) x))
        End Using
    End Sub

    <Fact>
    Public Sub PostedOrdersInquiryListsTheYearsPostedOrdersAndPrintsTheChosenOne()
        Using f As New MainForm
            Dim d = Nabavka(f)
            Nalog(d, "40", d.colSSM_DUGUJE)
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
            d.Close()
            Dim u = Pokreni(Of GK_SS_UpitnaNalozi)(f, f.rpSiS, f.btnSSNalozi)
            Assert.Equal(5, u.myPosiljalac)
            Assert.True(SacekajDok(Function() u.GView.RowCount = 1))
            Assert.Equal("40", CStr(u.GView.GetRowCellValue(0, u.colGKM_VN)))
            Assert.Equal("000001", CStr(u.GView.GetRowCellValue(0, u.colGKM_NALOG)))
            Assert.Equal("Stalna sredstva", CStr(u.GView.GetRowCellValue(0, u.colVN_NAZIV)))
            ' The mistake: print with no order chosen.
            u.GView.ClearSelection()
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(u.btnPrint)))
            u.GView.SelectRow(0)
            Dim prije = Application.OpenForms.Count
            Klik(u.btnPrint)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            u.Close()
        End Using
        Using r As New GKNaloziReport("'40-000001-" & Today.Year & "'", 5)
            Assert.Equal(1800D, CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().Sum(Function(x) CDec(x("SSM_DUGUJE"))))
        End Using
    End Sub

    <Fact>
    Public Sub RecapitulationGivesEachAssetsOpeningPeriodAndClosingValues()
        Using f As New MainForm
            Dim d = Nabavka(f)
            Assert.Equal(0, Servis(f, d, d.btnAmortizacija, {"100", "101"}, New Date(Today.Year, 1, 1), New Date(Today.Year, 6, 30)))
            Assert.Equal(0, Servis(f, d, d.btnRashod, {"101"}, Nothing, New Date(Today.Year, 7, 31)))
            ' The three orders posted, one by one.
            For Each vn In {"40", "AMOR", "RASS"}
                Nalog(d, vn, d.colSSM_DUGUJE)
                Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
            Next
            d.Close()
            ' July to December (by document date): the purchase and the depreciation open the period, the write-off is in it.
            Dim u = Pokreni(Of UpitnaDatumiForm)(f, f.rpSiS, f.btnSSRekapitulacija)
            Assert.Equal(5, u.myPosiljalac)
            u.deOdDatum.EditValue = New Date(Today.Year, 7, 1)
            u.deDoDatum.EditValue = New Date(Today.Year, 12, 31)
            Dim prije = Application.OpenForms.Count
            Klik(u.btnPrintaj)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            u.Close()
        End Using
        Using r As New StalnaRekapitulacijaReport("StalnaRekapitulacija", New Date(Today.Year, 7, 1), New Date(Today.Year, 12, 31), 0, False)
            Dim redovi = CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(x) CStr(x("SIFRA")))
            Assert.Equal({1200D, 120D, 1080D, 0D, 1200D, 120D, 1080D}, {"POC_DUG", "POC_POT", "POC_SAL", "TEK_RAS_NAB", "KRAJ_DUG", "KRAJ_POT", "KRAJ_SAL"}.Select(Function(k) CDec(redovi("100")(k))).ToArray())
            Assert.Equal({600D, 60D, 540D, 600D, 60D, 0D, 0D}, {"POC_DUG", "POC_POT", "POC_SAL", "TEK_RAS_NAB", "TEK_RAS_OTP", "KRAJ_DUG", "KRAJ_SAL"}.Select(Function(k) CDec(redovi("101")(k))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub InventoryHeaderGetsAnItemForEachAssetAndRefusesAnEmptyOrUsedNumber()
        Sredstva()
        Assert.True(SacekajDok(Function() classSSSifrarnik.PopulateGridPlociceSQL().Rows.Count = 2))
        Using f As New MainForm
            Dim inv = Pokreni(Of SSInventura)(f, f.rpSiS, f.SSInvetura)
            Assert.Equal(0, inv.GVZag.RowCount)
            Dim novo = Function() As SSInventuraZag
                           Klik(inv.btnNovoZaglavlje)
                           Dim z = Application.OpenForms.OfType(Of SSInventuraZag)().Single()
                           Assert.True(SacekajDok(Function() z.txtBroj.Text <> ""))
                           Return z
                       End Function
            ' The mistake: the number left empty.
            Dim zag = novo()
            Assert.Equal("1", zag.txtBroj.Text)
            zag.txtBroj.Text = ""
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(zag.btnSnimi)))
            zag.txtBroj.Text = "INV-1"
            zag.txtNapomena.Text = "Godisnji popis"
            Assert.Equal(0, Odgovori(DialogResult.OK, Sub() Klik(zag.btnSnimi)))
            Assert.True(SacekajDok(Function() inv.GVZag.RowCount = 1 AndAlso inv.GVSta.RowCount = 2))
            Assert.Equal("INV-1", CStr(inv.GVZag.GetRowCellValue(0, inv.colIZ_DOK)))
            Assert.Equal({"100|Laptop", "101|Printer"}, {0, 1}.Select(Function(i) CStr(inv.GVSta.GetRowCellValue(i, inv.colIS_SIFRA)) & "|" & CStr(inv.GVSta.GetRowCellValue(i, inv.colSS_NAZIV))).OrderBy(Function(x) x))
            ' The same number again in the year is refused.
            zag = novo()
            zag.txtBroj.Text = "INV-1"
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(zag.btnSnimi)))
            zag.Close()
            Assert.Equal(1, inv.GVZag.RowCount)
            inv.Close()
        End Using
    End Sub

    ''' <summary>A worker (partner type 256) saved through the partner list's own service-client save and read back into the cache.</summary>
    Friend Shared Sub Radnik(ByVal sifra As String, ByVal naziv As String)
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = sifra : p("P_NAZIV") = naziv : p("P_TIP") = 256 : p("P_Aktivno") = 1
        Dim cp As New classPartneri()
        cp.SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find(sifra) IsNot Nothing
                               End Function))
    End Sub

    ''' <summary>The volunteers' screen, loaded, with the items of the header of the month shown.</summary>
    Friend Shared Function Volonteri(ByVal f As MainForm, ByVal mjesec As Integer) As VolonteriForm
        Dim v = Pokreni(Of VolonteriForm)(f, f.rpPLACE, f.btnVOLObracun)
        v.GVZag.FocusedRowHandle = v.GVZag.LocateByValue(0, v.colVZ_MJESEC, mjesec)
        Return v
    End Function

    ''' <summary>The shown items by worker: base and unemployment amount.</summary>
    Private Shared Function Stavke(ByVal v As VolonteriForm) As Dictionary(Of String, Decimal())
        Return Enumerable.Range(0, v.GVSta.RowCount).ToDictionary(Function(i) CStr(v.GVSta.GetRowCellValue(i, v.colVS_RADNIKID)),
                                                                  Function(i) New Decimal() {CDec(v.GVSta.GetRowCellValue(i, v.colVS_OSNOVICA)), CDec(v.GVSta.GetRowCellValue(i, v.colVS_NEZ_IZNOS))})
    End Function

    <Fact>
    Public Sub VolunteersHeaderGetsAnItemForEachWorkerThatIsEditedAndDeleted()
        Radnik("W1", "Ana Anic")
        Radnik("W2", "Bojan Bojic")
        ' The header of March through the screen's own service-client save (the screen's header panel saves only in a
        ' shown main window: its Visible is read): base 400, unemployment 0.5 %, pension 30, meal 10, transport 5.
        Dim zagId = classVOL.SnimiZag(-1, 2026, 803, 400D, 0.5D, 30D, "", "", "", "", 10D, 5D, "", "", "", "")
        Assert.True(zagId > 0)
        Using f As New MainForm
            Dim v = Volonteri(f, 803)
            ' One item per worker, from the header: base 400, unemployment 0.5 % = 2.
            Assert.True(SacekajDok(Function() v.GVSta.RowCount = 2))
            Dim s = Stavke(v)
            Assert.Equal({"W1", "W2"}, s.Keys.OrderBy(Function(x) x).ToArray())
            Assert.All(s.Values, Sub(x) Assert.Equal({400D, 2D}, x))
            Assert.Equal("Bojan Bojic", CStr(v.GVSta.GetRowCellValue(v.GVSta.LocateByValue(0, v.colVS_RADNIKID, "W2"), v.colRADNIK)))
            ' The edit of W2's item reads it; saved (base 450, unemployment 2.25) through the screen's own save.
            v.GVSta.FocusedRowHandle = v.GVSta.LocateByValue(0, v.colVS_RADNIKID, "W2")
            Klik(v.btnIzmjeniStavku)
            Assert.Equal(400D, CDec(v.ceOsnovica2.EditValue))
            Assert.Equal("Bojan Bojic", v.pnlSta.Text)
            classVOL.SnimiSta(CInt(v.GVSta.GetFocusedRowCellValue(v.colVS_ID)), zagId, "W2", 450D, 0.5D, 2.25D, 30D, 10D, 5D)
            v.Close()
            v = Volonteri(f, 803)
            Assert.True(SacekajDok(Function() v.GVSta.RowCount = 2))
            Assert.Equal({450D, 2.25D}, Stavke(v)("W2"))
            Assert.Equal({400D, 2D}, Stavke(v)("W1"))
            ' The delete of W1's item (Delete in the items: No keeps it, Yes removes it), also after reopening.
            v.GVSta.FocusedRowHandle = v.GVSta.LocateByValue(0, v.colVS_RADNIKID, "W1")
            Assert.Equal(1, Odgovori(DialogResult.No, Sub() Tipka(v.GVSta, Keys.Delete)))
            Assert.Equal(2, v.GVSta.RowCount)
            Assert.Equal(1, Odgovori(DialogResult.Yes, Sub() Tipka(v.GVSta, Keys.Delete)))
            Assert.Equal(1, v.GVSta.RowCount)
            v.Close()
            v = Volonteri(f, 803)
            Assert.True(SacekajDok(Function() v.GVSta.RowCount = 1))
            Assert.Equal({"W2"}, Stavke(v).Keys.ToArray())
            v.Close()
        End Using
    End Sub

End Class
