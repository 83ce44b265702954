Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The ledger's checks, actions and prints that the stand-in cloud server works out from the kept lines
' (stubs/CloudServer/KnjigaProvjereIAkcije.vb), as the program runs them: an order's date changed from the entry screen, a supplier's
' document posted twice, a journal line's sides swapped, the cash order's report, the business years' lock, the
' fixed-asset journal's years and take-back, the service invoices' take-back and the VAT book's D-PDV mark. The code lists are the posting tests' seed
' (JobsKnjizenjeTests.Podaci); the ledger lines are posted through the journal's own save or the program's screens.
Public Class JobsKnjiga2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private Shared ReadOnly G As String = JobsGKUpitTests.G
    Private Shared ReadOnly Godina As Integer = Now.Year

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        ' The company's record and its years as this server gives them (an earlier test may have locked a year).
        OsvjeziMojaFirma(gFirmaGUID)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>A field left after typing: its Validating and Validated.</summary>
    Private Shared Sub Potvrdi(ByVal c As Control)
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs})
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The journal (GK page) and its entry screen for a new line (Novi), the order, account and document typed in.</summary>
    Private Shared Function NovaStavka(ByVal f As MainForm, ByRef d As GKDnevniForm, ByVal nalog As String, ByVal datum As Date, ByVal konto As String, ByVal dok As String) As GKSingleForm
        d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
        Klik(d.btnNovi)
        Dim s = JobsStalnaTests.Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
        s.LookUpVN.EditValue = "10"
        Potvrdi(s.LookUpVN)
        s.txtBrojNaloga.Text = nalog
        s.deDatumNaloga.EditValue = datum
        s.txtKonto.Text = konto
        Potvrdi(s.txtKonto)
        s.txtDokument.Text = dok
        s.deDatumDok.EditValue = datum
        s.MruOpisKnjizenja.Text = "Izvod " & dok
        Return s
    End Function

    ''' <summary>The kept lines of the ledger as "day.month:debit/credit", ordered.</summary>
    Private Shared Function Linije() As String()
        Return classGKDnevni.PopulateGrid("10", "1", CShort(Godina), 0).Rows.Cast(Of DataRow)().
            Select(Function(r) CDate(r("GKM_DATNALOG")).ToString("dd.MM") & ":" & CDec(r("GKM_DUGUJE")).ToString("0") & "/" & CDec(r("GKM_POTRAZUJE")).ToString("0")).OrderBy(Function(x) x).ToArray()
    End Function

    ' Order 10-1 posted on 15 March; a new line of it dated 20 March asks whether the order's date changes: refused,
    ' nothing changes and the line is not posted; confirmed, the whole order is dated 20 March and the line posted on it.
    <Fact>
    Public Sub NewDateOfAnOrderIsAskedAndRedatesTheWholeOrder()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"2020", "Kupci u zemlji", ""}, {"4320", "Dobavljaci u zemlji", ""})
        JobsGKUpitTests.Knjizi({"10", "1", G, "3", "15", "2020", "", "", "100", "0"}, {"10", "1", G, "3", "15", "4320", "", "", "0", "100"})
        Dim pro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim d As GKDnevniForm = Nothing
                Dim s = NovaStavka(f, d, "1", New Date(Godina, 3, 20), "2020", "9")
                s.ceDuguje.EditValue = 50D
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.No, Sub() Klik(s.btnSnimi)))
                Sacekaj(5)
                Assert.Equal({"15.03:0/100", "15.03:100/0"}, Linije())
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.Yes, Sub() Klik(s.btnSnimi)))
                Assert.True(SacekajDok(Function() Linije().Length = 3))
                Assert.Equal({"20.03:0/100", "20.03:100/0", "20.03:50/0"}, Linije())
                Sacekaj(10)
                s.Close()
                d.Close()
            End Using
        Finally
            GL_PRO = pro
        End Try
    End Sub

    ' A journal line's sides swapped from the journal's menu (debit 100 becomes credit -100): the journal opened again
    ' shows the line so.
    <Fact>
    Public Sub SwappedSidesOfAJournalLineAreKept()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"2020", "Kupci u zemlji", ""}, {"4320", "Dobavljaci u zemlji", ""})
        JobsGKUpitTests.Knjizi({"10", "1", G, "3", "15", "2020", "", "", "100", "0"}, {"10", "1", G, "3", "15", "4320", "", "", "0", "100"})
        Using f As New MainForm
            Dim strane = Function(d As GKDnevniForm) Enumerable.Range(0, d.GView.RowCount).Select(Function(i) CStr(d.GView.GetRowCellValue(i, d.colGKM_KONTO)) & ":" & CDec(d.GView.GetRowCellValue(i, d.colGKM_DUGUJE)).ToString("0") & "/" & CDec(d.GView.GetRowCellValue(i, d.colGKM_POTRAZUJE)).ToString("0")).OrderBy(Function(x) x).ToArray()
            Dim dn = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            Assert.True(SacekajDok(Function() dn.GView.RowCount = 2))
            dn.GView.FocusedRowHandle = Enumerable.Range(0, 2).Single(Function(i) CStr(dn.GView.GetRowCellValue(i, dn.colGKM_KONTO)) = "2020")
            dn.cm_suprotno.PerformClick()
            dn.Close()
            dn = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            Assert.True(SacekajDok(Function() dn.GView.RowCount = 2))
            Assert.Equal({"2020:0/-100", "4320:0/100"}, strane(dn))
            dn.Close()
        End Using
    End Sub

    ' The supplier P1's invoice R-5 is posted on order 10-1 (4320 credit); a new credit line of the same document and
    ' supplier on 4320 warns that it is already posted, naming the order.
    <Fact>
    Public Sub SuppliersDocumentPostedAgainIsWarnedOfWithItsOrder()
        JobsKnjizenjeTests.Sifre()
        JobsGKUpitTests.Konta({"4320", "Dobavljaci u zemlji", "153"}, {"5010", "Troskovi materijala", ""})
        JobsFUPlaTests.NapraviPartnera("P1", "Dobavljac Jedan", 254)
        JobsGKUpitTests.Knjizi({"10", "1", G, "3", "15", "5010", "", "", "100", "0"}, {"10", "1", G, "3", "15", "4320", "P1", "Dobavljac Jedan", "0", "100"})
        Using f As New MainForm
            Dim d As GKDnevniForm = Nothing
            Dim s = NovaStavka(f, d, "2", New Date(Godina, 3, 20), "4320", "")
            ' The journal's own posting names the document DOK-<order>.
            s.txtDokument.Text = "DOK-1"
            s.txtPartner.Text = "P1"
            Potvrdi(s.txtPartner)
            GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.cePotrazuje, New Object() {EventArgs.Empty})
            s.cePotrazuje.EditValue = 100D
            Dim poruke = JobsGKUpitTests.PorukeOd(Sub()
                                                      JobsBezMenija2Tests.NapustiPolje(s.cePotrazuje)
                                                      Sacekaj(30)
                                                  End Sub)
            Assert.Single(poruke)
            Assert.Contains("10-1 (15.03." & G & ")", poruke(0))
            ' Another document of the supplier is not warned of.
            s.txtDokument.Text = "DOK-2"
            s.cePotrazuje.EditValue = 0D
            GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.cePotrazuje, New Object() {EventArgs.Empty})
            s.cePotrazuje.EditValue = 100D
            Assert.Empty(JobsGKUpitTests.PorukeOd(Sub()
                                                      JobsBezMenija2Tests.NapustiPolje(s.cePotrazuje)
                                                      Sacekaj(30)
                                                  End Sub))
            s.Close()
            d.Close()
        End Using
    End Sub

    ' The cash account 2040 and its orders 20-1 (10 January: 1000 in) and 20-2 (5 March: 400 in from sales, 250 out for
    ' material). The journal's cash report of 20-2 prints its receipt and payment with the 1000 before it and 1150 in all;
    ' the report with the contra accounts prints the sales' and the material's accounts instead.
    <Fact>
    Public Sub CashReportOfAnOrderPrintsItsReceiptsAndPaymentsAfterTheBalanceBeforeIt()
        JobsGKUpitTests.Konta({"2040", "Blagajna", "151"}, {"5010", "Troskovi materijala", ""}, {"6110", "Prihodi od prodaje", ""})
        JobsGKUpitTests.Knjizi({"20", "1", G, "1", "10", "2040", "", "", "1000", "0"}, {"20", "1", G, "1", "10", "6110", "", "", "0", "1000"},
                               {"20", "2", G, "3", "5", "2040", "", "", "400", "0"}, {"20", "2", G, "3", "5", "6110", "", "", "0", "400"},
                               {"20", "2", G, "3", "5", "5010", "", "", "250", "0"}, {"20", "2", G, "3", "5", "2040", "", "", "0", "250"})
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 2))
            d.GViewTree.FocusedRowHandle = d.GViewTree.LocateByValue(0, d.collLokalniID, "20-2-" & G)
            Dim blagajna = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(d.btnBlagajnickiKM))
            For Each iznos In {"400.00", "250.00", "1,000.00", "1,150.00", "2040"}
                Assert.Contains(iznos, blagajna)
            Next
            Assert.DoesNotContain("6110", blagajna)
            Dim protu = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(d.btnBlagajnickiII))
            For Each konto In {"6110", "5010", "400.00", "250.00"}
                Assert.Contains(konto, protu)
            Next
            d.Close()
        End Using
    End Sub

    ' My company's years (the admin's "Godine"): the year of the posted order is listed; locked and saved, a new entry
    ' dated in it is refused and posts nothing.
    <Fact>
    Public Sub LockedBusinessYearOfThePostedOrdersRefusesANewEntry()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"2020", "Kupci u zemlji", ""}, {"4320", "Dobavljaci u zemlji", ""})
        JobsGKUpitTests.Knjizi({"10", "1", G, "3", "15", "2020", "", "", "100", "0"}, {"10", "1", G, "3", "15", "4320", "", "", "0", "100"})
        Using f As New MainForm
            Dim m = Otvori(Of MojaFirmaForm)(f, Nothing, f.OsnovniMojaFirma)
            Dim godine As String() = Nothing
            ' The years' dialog is modal: its grid is read, the year's lock ticked and saved from a timer.
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim g = Application.OpenForms.OfType(Of MojaFirmaGodine)().FirstOrDefault()
                                       If g Is Nothing OrElse godine IsNot Nothing Then Exit Sub
                                       godine = Enumerable.Range(0, g.GVGodine.RowCount).Select(Function(i) CStr(g.GVGodine.GetRowCellValue(i, "GODINA")) & ":" & CStr(g.GVGodine.GetRowCellValue(i, "ZAKLJUCANA"))).ToArray()
                                       If godine.Length > 0 Then
                                           g.GVGodine.SetRowCellValue(0, "ZAKLJUCANA", True)
                                           Klik(g.btnSnimi)
                                       End If
                                       If Not g.IsDisposed AndAlso g.Visible Then g.Close()
                                   End Sub
                t.Start()
                Klik(m.btnGodine)
                t.Stop()
            End Using
            Assert.Equal({G & ":False"}, godine)
            m.Close()
            Dim d As GKDnevniForm = Nothing
            Dim s = NovaStavka(f, d, "1", New Date(Godina, 3, 15), "2020", "9")
            s.ceDuguje.EditValue = 50D
            Assert.Single(JobsGKUpitTests.PorukeOd(Sub() Klik(s.btnSnimi)))
            Sacekaj(5)
            Assert.Equal(2, Linije().Length)
            s.Close()
            d.Close()
        End Using
    End Sub

    ' The fixed-asset purchase order 40-000001 posted (with the ledger): the journal's year box offers its year and
    ' month; the take-back (SS page) lists it and, confirmed, takes it back: it is in the daily journal again and the
    ' ledger holds none of its lines.
    <Fact>
    Public Sub PostedFixedAssetOrderIsListedByItsYearAndTakenBack()
        Using f As New MainForm
            Dim d = JobsStalnaTests.Nabavka(f)
            JobsStalnaTests.Nalog(d, "40", d.colSSM_DUGUJE)
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
            d.Close()
            d = JobsStalnaTests.Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Dim godine = Function() CType(d.cboGodina.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("DD"))).ToArray()
            Assert.True(SacekajDok(Function() godine().Length = 3))
            Assert.Equal({"Dnevnik", G, Today.Month & "-" & G}, godine())
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 0))
            d.Close()
            Assert.NotEmpty(classGKDnevni.PopulateGrid("40", "000001", CShort(Godina), 0).Select("GKM_VN = '40'"))
            Dim p = JobsStalnaTests.Pokreni(Of GKPovratNalogaForm)(f, f.rpSiS, f.btnSSPovrat)
            Try
                Assert.Equal(1, p.GVNalozi.RowCount)
                Assert.Equal("000001", CStr(p.GVNalozi.GetRowCellValue(0, "NALOG")))
                p.GVNalozi.FocusedRowHandle = 0
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.Yes, Sub() Klik(p.btnPovrat)))
                Assert.Equal(0, p.GVNalozi.RowCount)
            Finally
                p.Close()
                p.Dispose()
            End Try
            d = JobsStalnaTests.Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            d.Close()
            Assert.Empty(classGKDnevni.PopulateGrid("40", "000001", CShort(Godina), 0).Select("GKM_VN = '40'"))
        End Using
    End Sub

    ' The service invoice posted on order 10-1 (JobsKnjizenjeTests): the FU page's take-back lists the order and,
    ' confirmed, takes it back: the invoice can be posted again and the ledger holds no line of it.
    <Fact>
    Public Sub PostedServiceInvoicesOrderIsTakenBack()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaFaktura(f)
            Dim p = JobsStalnaTests.Pokreni(Of GKPovratNalogaForm)(f, f.rpFU, f.btnFUPovrat)
            Try
                Assert.Equal(1, p.GVNalozi.RowCount)
                Assert.Equal({"10", "1"}, {CStr(p.GVNalozi.GetRowCellValue(0, "VN")), CStr(p.GVNalozi.GetRowCellValue(0, "NALOG"))})
                p.GVNalozi.FocusedRowHandle = 0
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.Yes, Sub() Klik(p.btnPovrat)))
                Assert.Equal(0, p.GVNalozi.RowCount)
            Finally
                p.Close()
            End Try
            Assert.DoesNotContain("10-1-" & G, classGKDnevni.PopulateTreeListView(0, 0, CShort(Godina)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("LokalniID"))))
            Dim s = JobsStalnaTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Assert.True(SacekajDok(Function() s.btnKnjizi.Enabled))
            Sacekaj(10)
            s.Close()
        End Using
    End Sub

    ' The KIF of the posted service invoice: its D-PDV changed to 3 from the options (an InputBox answered 3) shows 3.
    <Fact>
    Public Sub KifLineTakesTheDPdvTypedForIt()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaFaktura(f)
            Dim k = JobsStalnaTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, f.gkKIF)
            Try
                Assert.Equal(1, k.GView.RowCount)
                Assert.Equal(0, CInt(k.GView.GetRowCellValue(0, "D_PDV")))
                k.GView.SelectRow(0)
                Using t As New Timer With {.Interval = 100}
                    AddHandler t.Tick, Sub()
                                           Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                           If m Is Nothing Then Return
                                           Dim sve As Func(Of Control, IEnumerable(Of Control)) = Nothing
                                           sve = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(sve(x)))
                                           Dim tb = sve(m).OfType(Of TextBox)().FirstOrDefault()
                                           Dim ok = sve(m).OfType(Of Button)().FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text.Replace("&", "").ToUpper() = "OK")
                                           If tb Is Nothing OrElse ok Is Nothing Then m.Close() : Return
                                           tb.Text = "3"
                                           ok.PerformClick()
                                       End Sub
                    t.Start()
                    k.cboOpcije.EditValue = "9"
                    t.Stop()
                End Using
                Assert.True(SacekajDok(Function() k.GView.RowCount = 1 AndAlso CInt(k.GView.GetRowCellValue(0, "D_PDV")) = 3))
            Finally
                k.Close()
            End Try
        End Using
    End Sub

End Class
