Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The retail (MP) and production (PRO) pages' posting and its take-back, and the periodic inventory's deletes and
' print, as the program runs them: an invoice saved on each page's invoices is posted from its list through the goods
' documents' posting dialog (JobsKnjizenjeTests), the stand-in cloud server (stubs/CloudServer, Knjizenje.vb) makes the
' order's ledger lines from the kept invoice, and each page's btn*PovratNaloga takes its warehouse's order back.
Public Class JobsMP2Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' The posting's seed (JobsKnjizenjeTests) with the retail store (2) and the production warehouse (3) beside the
    ' wholesale one, the user's right on each and the goods' prices in each.
    Private Shared Function Podaci() As String
        Dim folder = JobsKnjizenjeTests.Podaci()
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO"},
             {New Object() {1, "Usluge", 1, 1}, New Object() {2, "Prodavnica 1", 2, 1}, New Object() {3, "Pogon", 3, 1}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             Enumerable.Range(1, 3).Select(Function(i) New Object() {i, GetUser.UserID, i, 4}).ToArray())
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO"},
             (From s In {1, 2, 3} From a In {({"A1", "8", "10", "11.70"}), ({"A2", "4", "5", "5.85"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true"}).ToArray())
        Return folder
    End Function

    ''' <summary>The trial balance of the year as "account:debit/credit".</summary>
    Private Shared Function Bilans(ByVal f As MainForm) As String()
        Dim b = JobsKnjizenjeTests.Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.GKBrutoBilans)
        Try
            b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
            b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
            Using r = CType(b.NapraviIzvjestaj(), GKBrutoBilans)
                Dim t = r.RmIzvjestaji1.Tables("BrutoBilans")
                If t Is Nothing Then Return New String() {}
                Return JobsKnjizenjeTests.Stanja(t).ToArray()
            End Using
        Finally
            b.Close()
        End Try
    End Function

    ' A retail invoice of K1 (A1 2 x 10, A2 3 x 5) posted from the MP page's invoices on order 10-3 and a production
    ' invoice alike from the PRO page's on order 10-4: the trial balance holds both orders. The MP page's take-back lists
    ' only the store (2); Prikazi with no order's warehouse chosen warns; the store's order shows its invoice and is taken
    ' back (one question): the production order stays in the ledger until the PRO page's take-back of warehouse 3.
    <Fact>
    Public Sub RetailAndProductionInvoicesArePostedAndEachPageTakesItsOrderBack()
        JobsKnjizenjeTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsKnjizenjeTests.ProknjizenaVPFaktura(f, f.rpMP, f.btnMPFakture, "3")
                JobsKnjizenjeTests.ProknjizenaVPFaktura(f, f.rpPRO, f.btnPROFakture, "4")
                Assert.Equal({"2110:81.90/0.00", "4700:0.00/11.90", "6120:0.00/70.00"}, Bilans(f))

                For Each strana In {Tuple.Create(CObj(f.btnMPPovratnaloga), 2, "3", {"2110:40.95/0.00", "4700:0.00/5.95", "6120:0.00/35.00"}),
                                    Tuple.Create(CObj(f.btnPROPovratNaloga), 3, "4", New String() {})}
                    Dim p = JobsKnjizenjeTests.Pokreni(Of RMPovratNalogaForm)(f, If(strana.Item2 = 2, f.rpMP, f.rpPRO), strana.Item1)
                    Try
                        Assert.Equal({strana.Item2}, CType(p.lueSkladiste.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SKL_ID"))).ToArray())
                        Assert.True(SacekajDok(Function() p.gvVN.RowCount = 1 AndAlso p.gvNalozi.RowCount >= 1))
                        p.gvNalozi.FocusedRowHandle = Enumerable.Range(0, p.gvNalozi.RowCount).First(Function(i) CStr(p.gvNalozi.GetRowCellValue(i, "NALOG")) = strana.Item3)
                        If strana.Item2 = 2 Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrikazi)))
                        p.lueSkladiste.EditValue = strana.Item2
                        Klik(p.btnPrikazi)
                        Dim dokumenti = CType(p.gcDokumenti.DataSource, DataTable)
                        Assert.Equal(1, dokumenti.Rows.Count)
                        Assert.Equal(strana.Item2, CInt(dokumenti.Rows(0)("RMZ_SKLADISTE")))
                        Assert.Equal(1, JobsKnjizenjeTests.Odgovori(Sub() Klik(p.btnPovrat)))
                        Assert.True(SacekajDok(Function() Enumerable.Range(0, p.gvNalozi.RowCount).All(Function(i) CStr(p.gvNalozi.GetRowCellValue(i, "NALOG")) <> strana.Item3)))
                    Finally
                        p.Close()
                    End Try
                    Assert.Equal(strana.Item4, Bilans(f))
                Next
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' btnMPPeriodInventure on the inventory's seed (JobsInventureTests: the store received A1 10 and A2 20 through its
    ' retail calculation): a new periodic inventory (once with no code named: one warning) lists both; A2's line is
    ' deleted (one question), Print shows the inventory's preview, and the screen opened again reads A1 alone; the
    ' inventory deleted (one question) leaves the list empty, also when the screen is opened again.
    <Fact>
    Public Sub PeriodicInventoryDeletesALineThenItselfAndPrints()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsInventureTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        Try
            JobsInventureTests.Ucitaj()
            Using f As New MainForm
                Dim h = f.Handle
                JobsInventureTests.Kalkulacija(f)
                Dim ekran = Function()
                                 Dim x = Otvori(Of InventurePeriodicneForm)(f, f.rpMP, f.btnMPPeriodInventure)
                                 JobsInventureTests.Ucitana(x)
                                 Assert.True(SacekajDok(Function() x.GCZag.DataSource IsNot Nothing))
                                 Return x
                             End Function
                Dim p = ekran()
                Assert.Equal(1, JobsInventureTests.NovaInventura(Sub() Klik(p.btnNovoZaglavlje)))
                Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 2))
                p.GVSta.FocusedRowHandle = 1
                Assert.Equal(1, JobsKnjizenjeTests.Odgovori(Sub() JobsDokumenti2Tests.Tipka(p.GVSta, Keys.Delete)))
                Assert.Equal(1, p.GVSta.RowCount)
                Dim prije = Application.OpenForms.Count
                Klik(p.btnPrint)
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                Application.OpenForms.Cast(Of Form)().Last().Close()
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()

                p = ekran()
                Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 1))
                Assert.Equal("A1|0|10|0|10|0|-10|-20", JobsInventureTests.Red(p, 0))
                Assert.Equal(1, JobsKnjizenjeTests.Odgovori(Sub() JobsDokumenti2Tests.Tipka(p.GVZag, Keys.Delete)))
                Assert.Equal(0, p.GVZag.RowCount)
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()

                p = ekran()
                Sacekaj(5)
                Assert.Equal(0, p.GVZag.RowCount)
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()
            End Using
        Finally
            GL_ROBNO = 0
        End Try
    End Sub

End Class
