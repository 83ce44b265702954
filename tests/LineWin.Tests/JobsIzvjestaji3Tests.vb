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

    ''' <summary>
    ''' The policies' screen (SIFPoslovnePolitike -> PolitikeForm) with "Zimska akcija" saved for A1 (10 % retail) and for A2
    ''' (20 %) in warehouse 1 (JobsAlatiTests' seed: A1 11.70, A2 5.85 there), A1's focused; a nameless policy is refused first.
    ''' </summary>
    Private Function Akcija(ByVal f As MainForm) As PolitikeForm
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsAlatiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsAlatiTests.Sifre()
        classPolitike.QueuePolitike_Stream(1)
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
        Return p
    End Function

    ' The promotion decision of the policies (their menu's cm_OdlukaAkcija*, RMAkcijaOdlukaReport): by name it lists both
    ' articles with their regular and promotion prices (11.70 -> 10.53, 5.85 -> 4.68), by the focused policy's id A1's alone.
    <Fact>
    Public Sub PromotionDecisionListsThePolicysArticlesAndPrices()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Akcija(f)
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() p.cm_OdlukaAkcijaNaziv.PerformClick())
            For Each s In {"Mlijeko", "Hljeb", Iznos(11.7D), Iznos(10.53D), Iznos(5.85D), Iznos(4.68D)}
                Assert.Contains(s, tekst)
            Next
            tekst = JobsBezMenija2Tests.TekstPregleda(Sub() p.cm_OdlukaAkcija.PerformClick())
            Assert.Contains("Mlijeko", tekst) : Assert.Contains(Iznos(10.53D), tekst) : Assert.DoesNotContain("Hljeb", tekst)
            Klik(p.btnIzlaz)
        End Using
    End Sub

    ' The promotion's labels (cm_AkcijskeLabele* -> RMLabelePopustReport, cm_AkcijeLabele2x4* -> RMLabelePopust2x4, the
    ' stand-in's PrintReports_LabeleAkcijske): by name a label for each article with its code, regular and promotion price,
    ' the 2x4 one with its cash-price caption; by the focused policy's id A1's alone.
    <Fact>
    Public Sub PromotionLabelsShowThePolicysArticlesAndPrices()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Akcija(f)
            For Each stavka In {p.cm_AkcijskeLabeleNaziv, p.cm_AkcijeLabele2x4Naziv}
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() stavka.PerformClick())
                For Each s In {"Mlijeko", "Hljeb", "A1", "A2", Iznos(11.7D), Iznos(10.53D), Iznos(5.85D), Iznos(4.68D)}
                    Assert.Contains(s, tekst)
                Next
                Assert.Equal(stavka Is p.cm_AkcijeLabele2x4Naziv, tekst.Contains("Cijena za gotovinsko"))
            Next
            For Each stavka In {p.cm_AkcijskeLabele, p.cm_AkcijeLabele2x4}
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() stavka.PerformClick())
                Assert.Contains("Mlijeko", tekst) : Assert.Contains(Iznos(10.53D), tekst) : Assert.DoesNotContain("Hljeb", tekst)
            Next
            Klik(p.btnIzlaz)
        End Using
    End Sub

    ' The instalment plans' overview (ALOtplatniPlanovi -> ALOtplatniPlanoviForm, RMOtplatniIzvjestaj) of two invoices to K1
    ' (A1 3 x 10 and 1 x 10) whose plans were made on the invoice screen (cm_OtplatniPlan -> FaktureOtplatniForm): 35.10
    ' in 3 instalments from a month ago, 11.70 in 2 from next month. A period without its start shows nothing (print stays
    ' off); by invoice the print lists both plans' instalment (11.70, 5.85) and total; the balances on today list the
    ' first invoice's two instalments due (23.40), not the second's.
    <Fact>
    Public Sub InstalmentPlansOverviewPrintsTheInvoicesPlans()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Dim staroPRO = GL_PRO
        GL_PRO = 1
        Try
            JobsKnjizenjeTests.Sifre()
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = JobsKnjizenjeTests.Fakture(f)
                For Each kolicina In {3D, 1D}
                    Klik(fak.btnNovoZaglavlje)
                    JobsKnjizenjeTests.Odgovori(Sub()
                                                    JobsKnjizenjeTests.Unesi(fak.txtKupac, "K1")
                                                    JobsKnjizenjeTests.Unesi(fak.txtKontoPar, "2110")
                                                    JobsKnjizenjeTests.Unesi(fak.txtObrJed, "1")
                                                    Klik(fak.btnSnimiZag)
                                                End Sub)
                    Assert.True(SacekajDok(Function() fak.GVZag.RowCount = If(kolicina = 3D, 1, 2) AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
                    Klik(fak.btnNovaStavka)
                    JobsKnjizenjeTests.Odgovori(Sub()
                                                    JobsKnjizenjeTests.Unesi(fak.txtSifra, "A1")
                                                    Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                                                    fak.ceKolicina.EditValue = kolicina
                                                    JobsKnjizenjeTests.Unesi(fak.ceKolicina, CStr(kolicina))
                                                    fak.ceVPC.EditValue = 10D
                                                    JobsKnjizenjeTests.Unesi(fak.ceVPC, "10")
                                                End Sub)
                    JobsKnjizenjeTests.Odgovori(Sub() Klik(fak.btnSnimiSta))
                    Assert.True(SacekajStavke(fak.GVSta) AndAlso fak.GVSta.RowCount > 0)
                    Klik(fak.btnOtkaziSta)
                    Sacekaj(10)
                Next
                ZatvoriPoruke(Sub() fak.Close())
                ' The reopened invoices (35.10 and 11.70 with tax) each get their plan.
                fak = JobsKnjizenjeTests.Fakture(f)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2))
                Dim brojevi As New List(Of String)
                For Each par In {Tuple.Create(35.1D, 3, -1), Tuple.Create(11.7D, 2, 1)}
                    fak.GVZag.FocusedRowHandle = Enumerable.Range(0, 2).Single(Function(i) CDec(fak.GVZag.GetRowCellValue(i, fak.colMPV)) = par.Item1)
                    brojevi.Add(CStr(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK)))
                    Assert.Equal(0, ZatvoriPoruke(Sub() fak.cm_OtplatniPlan.PerformClick()))
                    Dim plan = Application.OpenForms.OfType(Of FaktureOtplatniForm)().Single()
                    Assert.Equal(FormatNumber(par.Item1, 2), plan.txtMPV.Text)
                    plan.txtBrojRata.Text = CStr(par.Item2)
                    plan.deDatumPrveRate.EditValue = Today.AddMonths(par.Item3)
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(plan.btnKreiraj)))
                    Assert.Equal(par.Item2, plan.GView.RowCount)
                    plan.Close()
                Next
                ZatvoriPoruke(Sub() fak.Close())
                Dim o = JobsFUPlaTests.Pokreni(Of ALOtplatniPlanoviForm)(f, f.rpALATI, f.ALOtplatniPlanovi)
                o.deOdDatum.EditValue = Nothing
                Klik(o.btnPrikazi)
                Assert.False(o.btnPrintaj.Enabled)
                o.deOdDatum.EditValue = Today.AddMonths(-2)
                o.rgVrsta.EditValue = 1S
                Klik(o.btnPrikazi)
                Assert.Equal(2, o.GView.RowCount)
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(o.btnPrintaj))
                For Each s In {brojevi(0), brojevi(1), "Kupac d.o.o.", "Iznos rate", Iznos(35.1D), Iznos(11.7D), Iznos(5.85D)}
                    Assert.Contains(s, tekst)
                Next
                o.rgVrsta.EditValue = 0S
                o.ceSamoHronoloski.Checked = False
                Klik(o.btnPrikazi)
                tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(o.btnPrintaj))
                Assert.Contains(brojevi(0), tekst) : Assert.Contains(Iznos(23.4D), tekst)
                Assert.DoesNotContain(brojevi(1), tekst) : Assert.DoesNotContain(Iznos(5.85D), tekst)
                o.Close()
            End Using
        Finally
            GL_PRO = staroPRO
        End Try
    End Sub

End Class
