Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' More of the fixed-assets page's jobs as the program runs them: the assets' opening state of a year and the assets'
' lists on a day, both computed by the stand-in cloud server from the journal's posted lines. The assets, their group
' and the purchase order are made first through the program's own saves (code lists, SSSingleForm), as in
' JobsStalnaTests.
Public Class JobsStalna2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>Runs a form's Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    Private Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Return Ucitaj(Otvori(Of T)(f, strana, komanda))
    End Function

    Private Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the call; each modal window it opens is answered with the given button (a KnjizenjeGKForm is handed to the action) and counted.</summary>
    Private Shared Function Odgovori(ByVal odgovor As DialogResult, ByVal poziv As Action, Optional ByVal radnja As Action(Of KnjizenjeGKForm) = Nothing) As Integer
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
    Private Shared Function Nabavka(ByVal f As MainForm) As SSDnevniForm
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
    Private Shared Function Nalog(ByVal d As SSDnevniForm, ByVal vn As String, ByVal kolona As Object) As Dictionary(Of String, Decimal)
        Dim red = d.GViewTree.LocateByValue(0, d.collSSM_VN, vn)
        Assert.True(red >= 0, vn)
        d.GViewTree.ClearSelection()
        d.GViewTree.SelectRow(red)
        d.GViewTree.FocusedRowHandle = red
        d.PopulateGrid()
        Return Enumerable.Range(0, d.GView.RowCount).ToDictionary(Function(i) CStr(d.GView.GetRowCellValue(i, d.colSSM_SIFRA)), Function(i) CDec(d.GView.GetRowCellValue(i, kolona)))
    End Function

    ''' <summary>The purchase order 40-000001 (100 debit 1200, 101 debit 600) made and posted through the journal's btnKnjizi.</summary>
    Private Shared Sub ProknjizenaNabavka(ByVal f As MainForm)
        Dim d = Nabavka(f)
        Nalog(d, "40", d.colSSM_DUGUJE)
        Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
        d.Close()
    End Sub

    ''' <summary>Clicks the command and closes the preview window it opened (the only window it adds).</summary>
    Private Shared Sub Pregled(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object)
        Dim prije = Application.OpenForms.Count
        KlikniMeni(f, strana, komanda)
        Assert.Equal(prije + 1, Application.OpenForms.Count)
        Application.OpenForms.Cast(Of Form)().Last().Close()
    End Sub

    <Fact>
    Public Sub OpeningStateOfTheNextYearGivesEachAssetsPostedBalance()
        Dim godina = gUserGodina
        Try
            Using f As New MainForm
                ProknjizenaNabavka(f)
                ' This year's opening state holds nothing of this year's order.
                Pregled(f, f.rpSiS, f.btnSSPocetnoStanje)
                Using r As New GKNaloziReport(CStr(Today.Year), -5)
                    Assert.Equal(0, CType(r.DataSource, DataTable).Rows.Count)
                End Using
                ' The next year (the user's working year switched): the order's assets open it.
                gUserGodina = CShort(Today.Year + 1)
                Pregled(f, f.rpSiS, f.btnSSPocetnoStanje)
            End Using
            Using r As New GKNaloziReport(CStr(Today.Year + 1), -5)
                Dim redovi = CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(x) CStr(x("SIFRA")))
                Assert.Equal({"100", "101"}, redovi.Keys.OrderBy(Function(x) x).ToArray())
                Assert.Equal({1200D, 0D, 1200D}, {"DUGUJE", "POTRAZUJE", "SALDO"}.Select(Function(k) CDec(redovi("100")(k))).ToArray())
                Assert.Equal({600D, 0D, 600D}, {"DUGUJE", "POTRAZUJE", "SALDO"}.Select(Function(k) CDec(redovi("101")(k))).ToArray())
                Assert.Equal("Printer", CStr(redovi("101")("NAZIV")))
            End Using
        Finally
            gUserGodina = godina
        End Try
    End Sub

    <Fact>
    Public Sub AssetListsOnADayGiveTheAssetsValuesByGroupAndFilterByAccount()
        Using f As New MainForm
            ProknjizenaNabavka(f)
            Dim u = Pokreni(Of SSUpitnaPopisiForm)(f, f.rpSiS, f.btnSSPopisi)
            ' By groups, on the last day of the year: the preview.
            u.RadioGrupa.EditValue = CByte(0)
            u.deDatum.EditValue = New Date(Today.Year, 12, 31)
            Dim prije = Application.OpenForms.Count
            Klik(u.btnPrint)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            u.Close()
        End Using
        ' By groups: both assets under Racunari, purchase, written off, balance.
        Using r As New ListReport5Grupa("StalnaListe", 0, New Date(Today.Year, 12, 31), "")
            Dim redovi = CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(x) CStr(x("F1")))
            Assert.Equal({"100", "101"}, redovi.Keys.OrderBy(Function(x) x).ToArray())
            Assert.Equal({1200D, 0D, 1200D}, {"F3", "F4", "F5"}.Select(Function(k) CDec(redovi("100")(k))).ToArray())
            Assert.All(redovi.Values, Sub(x) Assert.Equal("Racunari", CStr(x("GRUPA"))))
        End Using
        ' Before the purchase's document date nothing is listed.
        Using r As New ListReport5Grupa("StalnaListe", 0, New Date(Today.Year - 1, 12, 31), "")
            Assert.Equal(0, CType(r.DataSource, DataTable).Rows.Count)
        End Using
        ' By the purchase account: 0230 keeps both, another account none.
        Using r As New ListReport5Grupa("StalnaListe", 7, New Date(Today.Year, 12, 31), "0230")
            Assert.Equal(2, CType(r.DataSource, DataTable).Rows.Count)
        End Using
        Using r As New ListReport5Grupa("StalnaListe", 7, New Date(Today.Year, 12, 31), "0240")
            Assert.Equal(0, CType(r.DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AssetCardsGiveEachAssetsPostedLinesAndTheOpeningRowBeforeThePeriod()
        Using f As New MainForm
            ProknjizenaNabavka(f)
            Dim k = Pokreni(Of GKUpitnaSaldoKonta)(f, f.rpSiS, f.btnSSKartice)
            Assert.Equal("Kartice stalnih sredstava", k.Text)
            ' This year, in detail: each asset's purchase line; the preview.
            k.deOdDatum.EditValue = New Date(Today.Year, 1, 1)
            k.deDoDatum.EditValue = New Date(Today.Year, 12, 31)
            Dim prije = Application.OpenForms.Count
            Klik(k.btnPrintaj)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            Using r = k.NapraviIzvjestaj()
                Dim redovi = CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
                Assert.Equal({"100|40|1200", "101|40|600"}, redovi.Select(Function(x) CStr(x("SIFRA")) & "|" & CStr(x("VN")) & "|" & CDec(x("DUG")).ToString("0")).OrderBy(Function(x) x))
                Assert.Equal("101 - Printer", CStr(redovi.Single(Function(x) CStr(x("SIFRA")) = "101")("GRUPA")))
            End Using
            ' The next year: the lines before it make each asset's opening row.
            k.deOdDatum.EditValue = New Date(Today.Year + 1, 1, 1)
            k.deDoDatum.EditValue = New Date(Today.Year + 1, 12, 31)
            Using r = k.NapraviIzvjestaj()
                Dim redovi = CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
                Assert.All(redovi, Sub(x) Assert.Equal(0, CInt(x("ID"))))
                Assert.Equal({"100|1200", "101|600"}, redovi.Select(Function(x) CStr(x("SIFRA")) & "|" & CDec(x("SAL")).ToString("0")).OrderBy(Function(x) x))
            End Using
            k.Close()
        End Using
    End Sub

    ''' <summary>Waits until the pool threads the main window's start began (code lists, prices) are done.</summary>
    Private Shared Sub SacekajUcitavanja()
        Dim najvise, io, slobodno As Integer
        Threading.ThreadPool.GetMaxThreads(najvise, io)
        Sacekaj(5)
        SacekajDok(Function()
                       Threading.ThreadPool.GetAvailableThreads(slobodno, io)
                       Return najvise - slobodno <= 1
                   End Function)
    End Sub

    ''' <summary>The main window as the program starts it for the signed-in user, shown (an edit panel of its screens is then Visible).</summary>
    Private Shared Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ZatvoriPoruke(Sub() f.Show())
        SacekajUcitavanja()
        Return f
    End Function

    ''' <summary>A worker (partner type 256) saved through the partner list's own service-client save and read back into the cache.</summary>
    Private Shared Sub Radnik(ByVal sifra As String, ByVal naziv As String)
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

    <Fact>
    Public Sub AssetLendingIsSavedForAWorkerReadBackAndItsReceiptPrinted()
        Radnik("W1", "Ana Anic")
        Sredstva()
        Assert.True(SacekajDok(Function() classSSSifrarnik.PopulateGridPlociceSQL().Rows.Count = 2))
        ' A shown main window: the screen saves only while its edit tab is Visible.
        Using f = Glavna()
            Dim r = Otvori(Of ReversiSitniForm)(f, f.rpSiS, f.SSReversi)
            Assert.Equal(5, r.MyPosiljalac)
            Assert.True(SacekajDok(Function() r.GView.RowCount = 2))
            Assert.All({0, 1}, Sub(i) Assert.False(CBool(r.GView.GetRowCellValue(i, r.colSS_REV))))
            ' The printer lent to W1; first the mistake: the code emptied.
            r.GView.FocusedRowHandle = r.GView.LocateByValue(0, r.colSS_SIFRA, "101")
            Klik(r.btnIzmjeni)
            Assert.True(r.xTC.Visible)
            Assert.Equal("Printer", r.txtSS_OPIS.Text)
            r.txtSS_SIFRA.Text = ""
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(r.btnPrint)))
            r.txtSS_SIFRA.Text = "101"
            r.cbRevers.Checked = True
            r.txtZaposleni.Text = "W1"
            r.deRevDatum.EditValue = New Date(Today.Year, 3, 2)
            r.txtNapomena.Text = "Terenski rad"
            Assert.Equal(0, Odgovori(DialogResult.OK, Sub() Klik(r.btnPrint)))
            Assert.False(r.xTC.Visible)
            r.Close()
            ' Reopened: the lending read back; its edit shows the worker's name; the receipt's preview.
            r = Otvori(Of ReversiSitniForm)(f, f.rpSiS, f.SSReversi)
            Assert.True(SacekajDok(Function() r.GView.RowCount = 2))
            Dim red = r.GView.LocateByValue(0, r.colSS_SIFRA, "101")
            Assert.True(CBool(r.GView.GetRowCellValue(red, r.colSS_REV)))
            Assert.Equal("W1", CStr(r.GView.GetRowCellValue(red, r.colSS_REV_PARTNER)))
            Assert.False(CBool(r.GView.GetRowCellValue(r.GView.LocateByValue(0, r.colSS_SIFRA, "100"), r.colSS_REV)))
            r.GView.FocusedRowHandle = red
            Klik(r.btnIzmjeni)
            Assert.Equal("Ana Anic", r.lbnZaposleni.Text)
            Assert.Equal(New Date(Today.Year, 3, 2), CDate(r.deRevDatum.EditValue))
            Klik(r.btnIzlaz)
            Dim prije = Application.OpenForms.Count
            Klik(r.btnPrint)
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            r.Close()
        End Using
        Using p As New ReversReport("101", 5)
            Dim revers = p.SisReportsDS1.Tables("Revers").Rows.Cast(Of DataRow)().Single()
            Assert.Equal({"101", "Printer", "Ana Anic", "Terenski rad"}, {"Sifra", "Naziv", "Zaposleni", "Napomena"}.Select(Function(k) CStr(revers(k))))
        End Using
    End Sub

    <Fact>
    Public Sub InventoryItemIsEditedForWriteOffAndThePostingMakesTheWriteOffOrder()
        Using f As New MainForm
            Dim d = Nabavka(f)
            d.Close()
            ' The header INV-1 of 30 November, its items made for both assets (as in JobsStalnaTests).
            Dim inv = Pokreni(Of SSInventura)(f, f.rpSiS, f.SSInvetura)
            Klik(inv.btnNovoZaglavlje)
            Dim zag = Application.OpenForms.OfType(Of SSInventuraZag)().Single()
            Assert.True(SacekajDok(Function() zag.txtBroj.Text <> ""))
            zag.txtBroj.Text = "INV-1"
            zag.deDatum.EditValue = New Date(Today.Year, 11, 30)
            Assert.Equal(0, Odgovori(DialogResult.OK, Sub() Klik(zag.btnSnimi)))
            Assert.True(SacekajDok(Function() inv.GVZag.RowCount = 1 AndAlso inv.GVSta.RowCount = 2))
            ' The cost centres' code list, as the program's start loads it (the item's edit offers it).
            classObrJed.QueueObrJed(1)
            ' The printer's item: first the mistake (the code emptied), then proposed for write-off and marked to write off.
            inv.GVSta.FocusedRowHandle = inv.GVSta.LocateByValue(0, inv.colIS_SIFRA, "101")
            Klik(inv.btnIzmjeniStavku)
            Dim st = Application.OpenForms.OfType(Of SSInventuraSta)().Single()
            Assert.True(SacekajDok(Function() st.txtSifra.Text = "101"))
            st.txtSifra.Text = ""
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(st.btnSnimi)))
            st.txtSifra.Text = "101"
            st.cboStatus.EditValue = CShort(2)
            st.ceRashod.Checked = True
            st.txtNapomena.Text = "Neispravan"
            Assert.Equal(0, Odgovori(DialogResult.OK, Sub() Klik(st.btnSnimi)))
            Assert.Empty(Application.OpenForms.OfType(Of SSInventuraSta)())
            inv.Close()
            ' Reopened: the item read back.
            inv = Pokreni(Of SSInventura)(f, f.rpSiS, f.SSInvetura)
            Assert.True(SacekajDok(Function() inv.GVSta.RowCount = 2))
            Dim red = inv.GVSta.LocateByValue(0, inv.colIS_SIFRA, "101")
            Assert.Equal({2, 1}, {inv.colIS_STATUS, inv.colIS_RASHOD}.Select(Function(c) CInt(inv.GVSta.GetRowCellValue(red, c))))
            Assert.Equal("Neispravan", CStr(inv.GVSta.GetRowCellValue(red, inv.colIS_NAPOMENA)))
            ' Posting: the message names the write-off order; the header leaves the journal.
            Assert.Equal(1, Odgovori(DialogResult.OK, Sub() Klik(inv.btnKnjizi)))
            Assert.True(SacekajDok(Function() inv.GVZag.RowCount = 0))
            inv.Close()
            ' The fixed-asset journal holds the order: the printer's whole 600 written off on the header's date.
            d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 2))
            Dim rashod = Nalog(d, "RASS", d.colSSM_POTRAZUJE)
            Assert.Equal({"101"}, rashod.Keys.ToArray())
            Assert.Equal(600D, rashod("101"))
            d.Close()
        End Using
    End Sub

End Class
