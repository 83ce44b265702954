Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' Reports that print but had no job test: each printed from its host screen as a person prints it, the screen opened from
' its ribbon item and its data made through the program (policies through their editor, ledger orders through the
' journal's save); the preview's text (its PDF, JobsBezMenija2Tests.TekstPregleda) shows the rows the report selects.
Public Class JobsIzvjestaji3Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Function Iznos(ByVal x As Decimal) As String
        Return String.Format("{0:n2}", x)
    End Function

    ' The closing reports of the GK page (GKZatvaranjeIzvForm -> ZatvaranjeReport, the stand-in's GK_ZatvaranjeRacuna):
    ' the day left empty is taken as today; the customers' report of P2 chosen shows P2's invoice DOK-3 (200) alone (not P1's 300 nor DOK-5), with
    ' none chosen P1's DOK-5 (50) and DOK-3 (300) too; the suppliers' shows P1's DOK-4 (150), not the customers'.
    <Fact>
    Public Sub ClosingReportsShowTheChosenPartnersOpenDocuments()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim z = JobsGKUpitTests.Prikazi(Of GKZatvaranjeIzvForm)(f, f.gkKupciDospjelaPotrazivanja)
            z.deNaDan.EditValue = Nothing
            z.GVPartneri.ClearSelection()
            z.GVPartneri.SelectRow(1)
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(z.btnPrintaj))
            Assert.Equal(Today, CDate(z.deNaDan.EditValue).Date)
            Assert.True(tekst.Contains("DOK-3") AndAlso tekst.Contains(Iznos(200)), tekst)
            Assert.DoesNotContain("DOK-5", tekst) : Assert.DoesNotContain(Iznos(300), tekst)
            z.GVPartneri.ClearSelection()
            tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(z.btnPrintaj))
            For Each s In {"DOK-5", "DOK-3", Iznos(50), Iznos(300), Iznos(200)}
                Assert.Contains(s, tekst)
            Next
            Assert.DoesNotContain("DOK-4", tekst)
            z.Close()
            Dim d = JobsGKUpitTests.Prikazi(Of GKZatvaranjeIzvForm)(f, f.gkDobavljaciDospjeleObaveze)
            tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(d.btnPrintaj))
            Assert.Contains("DOK-4", tekst) : Assert.Contains(Iznos(150), tekst) : Assert.DoesNotContain("DOK-5", tekst)
            d.Close()
        End Using
    End Sub

    ' The promotion decision of the policies (SIFPoslovnePolitike -> PolitikeForm, its menu's cm_OdlukaAkcija*,
    ' RMAkcijaOdlukaReport): a nameless policy is refused; "Zimska akcija" saved for A1 (10 % retail) and for A2 (20 %) in
    ' warehouse 1: by name the decision lists both with their regular and promotion prices (11.70 -> 10.53, 5.85 -> 4.68),
    ' by the focused policy's id A1's alone.
    <Fact>
    Public Sub PromotionDecisionListsThePolicysArticlesAndPrices()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsAlatiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsAlatiTests.Sifre()
        classPolitike.QueuePolitike_Stream(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = JobsAlatiTests.Pokreni(Of PolitikeForm)(f, f.rpSIF, f.SIFPoslovnePolitike)
            Klik(p.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnSnimi)))
            For Each pol In {({"A1", "10"}), ({"A2", "20"})}
                Klik(p.btnNovi)
                p.POL_NAZIV_2.Text = "Zimska akcija"
                p.POL_SIFRA_2.EditValue = pol(0)
                p.POL_SKLADISTE_2.EditValue = 1
                p.POL_MP_2.EditValue = CDec(pol(1))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimi)))
            Next
            Assert.Equal(2, p.GView.RowCount)
            p.GView.FocusedRowHandle = Enumerable.Range(0, p.GView.RowCount).Single(Function(i) classPolitike.cachePolitike.Rows.Find(p.GView.GetRowCellValue(i, p.colPolitikaID))("POL_SIFRA").ToString() = "A1")
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() p.cm_OdlukaAkcijaNaziv.PerformClick())
            For Each s In {"Mlijeko", "Hljeb", Iznos(11.7D), Iznos(10.53D), Iznos(5.85D), Iznos(4.68D)}
                Assert.Contains(s, tekst)
            Next
            tekst = JobsBezMenija2Tests.TekstPregleda(Sub() p.cm_OdlukaAkcija.PerformClick())
            Assert.Contains("Mlijeko", tekst) : Assert.Contains(Iznos(10.53D), tekst) : Assert.DoesNotContain("Hljeb", tekst)
            Klik(p.btnIzlaz)
        End Using
    End Sub

End Class
