Imports System.Windows.Forms
Imports LineWin

' The closing of partners' documents as the program runs it: orders posted through the journal's own save
' (JobsGKUpitTests' helpers), the screen opened from its ribbon item, and what the stand-in cloud server computes from
' the kept lines (stubs/CloudServer/Zatvaranja.vb): due receivables, compensations, the compensation order, cessions.
Public Class JobsGKZatvaranjaTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared ReadOnly G As String = JobsGKUpitTests.G

    ''' <summary>A grid's rows as "a:b:c" of the columns (amounts without decimals).</summary>
    Private Shared Function Redovi(ByVal izvor As Object, ParamArray kolone As String()) As List(Of String)
        Return CType(izvor, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(":", kolone.Select(Function(k) If(TypeOf r(k) Is Decimal, CDec(r(k)).ToString("0"), CStr(r(k)))))).ToList()
    End Function

    ''' <summary>The lines of the order types posted ("'40'"), as the trial balance's rows "account:D1/P1:D2/P2:S3" for this year.</summary>
    Private Shared Function Nalog(ByVal vrste As String) As IEnumerable(Of String)
        Using r As New GKBrutoBilans(0, New Date(CInt(G), 1, 1), New Date(CInt(G), 12, 31), vrste, False, False, False, "", 92, "", Nothing, False, False, False)
            Return JobsGKUpitTests.Stanja(r.RmIzvjestaji1.Tables(0)).ToList()
        End Using
    End Function

    ''' <summary>The orders of JobsGKUpitTests (P1 owes 50 and 300 and is owed 150, P2 owes 200) and P1's payment of 100 on 20 March (order 30-7).</summary>
    Private Shared Sub NaloziSUplatom()
        JobsGKUpitTests.NaloziSPartnerima()
        JobsGKUpitTests.Konta({"2040", "Blagajna", "151"})
        JobsGKUpitTests.Knjizi({"30", "7", G, "3", "20", "2040", "", "", "100", "0"}, {"30", "7", G, "3", "20", "2110", "P1", "Kupac Jedan", "0", "100"})
    End Sub

    <Fact>
    Public Sub DospPotDokGivesTheCustomersDueDocumentsClosedChronologicallyOrByDocument()
        NaloziSUplatom()
        Dim hronoloski = GetFirma().ZatvaranjeHronoloski
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of DospPotDokForm)(f, f.GKDospPotDok)
            Try
                Dim kolone = {"KUPAC", "P_NAZIV", "RACUN", "IZNOS", "ZATVORENO", "OSTALO"}
                d.txtKupac.Text = "P1"
                ' Chronologically the payment closes the January invoice, then 50 of the March one.
                GetFirma().ZatvaranjeHronoloski = True
                Klik(d.btnOsvjezi)
                Assert.Equal({"P1:Kupac Jedan:DOK-3:300:50:250"}, Redovi(d.GControl.DataSource, kolone))
                ' By document the payment (its own document) is left open against the invoices.
                GetFirma().ZatvaranjeHronoloski = False
                Klik(d.btnOsvjezi)
                Assert.Equal({"P1:Kupac Jedan:DOK-5:50:0:50", "P1:Kupac Jedan:DOK-3:300:0:300", "P1:Kupac Jedan:DOK-7:0:100:-100"}, Redovi(d.GControl.DataSource, kolone))
                ' On 15 March the payment is not made yet; an unknown customer has nothing due.
                GetFirma().ZatvaranjeHronoloski = True
                d.deDatum.EditValue = New Date(CInt(G), 3, 15)
                Klik(d.btnOsvjezi)
                Assert.Equal({"P1:Kupac Jedan:DOK-5:50:0:50", "P1:Kupac Jedan:DOK-3:300:0:300"}, Redovi(d.GControl.DataSource, kolone))
                ' Print shows the grid's preview.
                Dim prije = Application.OpenForms.Count
                Klik(d.btnPrint)
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                Application.OpenForms.Cast(Of Form)().Last().Close()
                d.txtKupac.Text = "P9"
                Klik(d.btnOsvjezi)
                Assert.Empty(Redovi(d.GControl.DataSource, kolone))
                ' By cost centre the box names the unit.
                d.ceObrJed.Checked = True
                Assert.Equal("Obr. Jedinica", d.lblPartner.Text)
            Finally
                GetFirma().ZatvaranjeHronoloski = hronoloski
                d.Close()
                d.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DospjelaPotrazivanjaAndObavezeListThePartnersOfTheirKindAndJoinTheChosen()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            For Each par In {Tuple.Create(CObj(f.gkKupciDospjelaPotrazivanja), "Dospjela potrazivanja", {"P1:Kupac Jedan", "P2:Kupac Dva"}),
                             Tuple.Create(CObj(f.gkDobavljaciDospjeleObaveze), "Dospjele obaveze", {"P1:Kupac Jedan"})}
                Dim z = JobsGKUpitTests.Prikazi(Of GKZatvaranjeIzvForm)(f, par.Item1)
                Try
                    Assert.Equal(par.Item2, z.Text)
                    Assert.Equal(par.Item3, Redovi(z.GCPartneri.DataSource, "P_SIFRA", "P_NAZIV"))
                    ' None chosen: the report goes for all partners of the list; else for those chosen.
                    Assert.Equal(String.Join(",", par.Item3.Select(Function(x) "'" & x.Split(":"c)(0) & "'")), z.NizPartnera())
                    z.GVPartneri.SelectRow(par.Item3.Length - 1)
                    Assert.Equal("'" & par.Item3.Last().Split(":"c)(0) & "'", z.NizPartnera())
                Finally
                    z.Close()
                    z.Dispose()
                End Try
            Next
        End Using
    End Sub

    <Fact>
    Public Sub KompenzacijeSavesThePartnersChosenItemsAndOffersOnlyTheOthersForTheNext()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim k = JobsGKUpitTests.Prikazi(Of GKKompenzacijeForm)(f, f.GKKompencacija)
            Try
                ' No partner: a warning, nothing saved.
                Assert.Contains("Unesite partnera.", String.Join("|", JobsGKUpitTests.PorukeOd(Sub() Klik(k.btnSnimi))))
                k.txtPartner.Text = "P1"
                Klik(k.btnRacuni)
                Assert.Equal({"2110:Potrazivanje:DOK-5:50", "2110:Potrazivanje:DOK-3:300", "4320:Obaveza:DOK-4:150"}, Redovi(k.GCRacuni.DataSource, "KONTO", "VRSTA", "DOK", "OSTALO"))
                ' The March invoice and the supplier's invoice chosen; no amount: the lesser open sum is taken.
                k.GVRacuni.SelectRow(1)
                k.GVRacuni.SelectRow(2)
                k.txtBroj.Text = "K-1"
                Klik(k.btnSnimi)
                Assert.Equal({"P1:Kupac Jedan:K-1:150"}, Redovi(k.GCLista.DataSource, "Partner", "Naziv", "Broj", "Iznos"))
                ' A new compensation of P1 is offered the January invoice only.
                Klik(k.btnNovi)
                k.txtPartner.Text = "P1"
                Klik(k.btnRacuni)
                Assert.Equal({"DOK-5"}, Redovi(k.GCRacuni.DataSource, "DOK"))
                ' Saved alone it has nothing to offset.
                k.GVRacuni.SelectRow(0)
                k.txtBroj.Text = "K-2"
                Klik(k.btnSnimi)
                Assert.Equal({"K-1:150", "K-2:0"}, Redovi(k.GCLista.DataSource, "Broj", "Iznos"))
                ' Each saved one loads with its items.
                k.GVLista.FocusedRowHandle = 1
                Assert.Equal("K-2", k.txtBroj.Text)
                Assert.Equal({"DOK-5"}, Redovi(k.GCRacuni.DataSource, "DOK"))
                k.GVLista.FocusedRowHandle = 0
                Assert.Equal("K-1", k.txtBroj.Text)
                Assert.Equal({"DOK-3", "DOK-4"}, Redovi(k.GCRacuni.DataSource, "DOK"))
            Finally
                k.Close()
                k.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub KompenzacijskiNalogPostsTheOffsetOfCustomersWhoAreAlsoSuppliers()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            ' Partners of another kind (255): none to compensate, a warning, nothing posted.
            Dim n = JobsGKUpitTests.Prikazi(Of GKKompenzacijskiNalog)(f, f.GKKompNalog)
            n.LookUpVN.EditValue = "40" : n.txtBrojNaloga.Text = "1" : n.deDatumNaloga.EditValue = New Date(CInt(G), 4, 1)
            n.cboTipPartnera.EditValue = "255"
            Assert.Contains("Nema partnera za kompenzaciju.", String.Join("|", JobsGKUpitTests.PorukeOd(Sub() Klik(n.btnKreirajNalog))))
            n.Dispose()
            Assert.Empty(Nalog("'40'"))
            ' All partners: P1 (owes 350, is owed 150) is offset by 150.
            n = JobsGKUpitTests.Prikazi(Of GKKompenzacijskiNalog)(f, f.GKKompNalog)
            n.LookUpVN.EditValue = "40" : n.txtBrojNaloga.Text = "1" : n.deDatumNaloga.EditValue = New Date(CInt(G), 4, 1)
            Assert.Equal("SVI", n.cboTipPartnera.EditValue)
            Assert.Empty(JobsGKUpitTests.PorukeOd(Sub() Klik(n.btnKreirajNalog)))
            n.Dispose()
        End Using
        Assert.Equal({"2110:0/0:0/150:-150", "4320:0/0:150/0:150"}, Nalog("'40'"))
    End Sub

    <Fact>
    Public Sub CesijaSavesPrintsAndPostsTheCession()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim c = JobsGKUpitTests.Prikazi(Of GKCesijaForm)(f, f.GKCesija)
            Try
                ' No cedent: a warning, nothing saved.
                c.txtCesus.Text = "P2" : c.txtCesionar.Text = "P1"
                Assert.Contains("Unesite cesusa, cedenta i cesionara.", String.Join("|", JobsGKUpitTests.PorukeOd(Sub() Klik(c.btnSnimi))))
                ' P2's debt of 120 pays what is owed to P1.
                c.txtCedent.Text = "MF" : c.seIznos.EditValue = 120D : c.txtBroj.Text = "C-1"
                c.txtKontoPot.Text = "2110" : c.txtKontoObav.Text = "4320"
                Klik(c.btnSnimi)
                Assert.Equal({"C-1:P2:MF:P1:120"}, Redovi(c.GCLista.DataSource, "Broj", "Cesus", "Cedent", "Cesionar", "Iznos"))
                ' Posting asks for the order first.
                Assert.Contains("Unesite vrstu naloga, broj i datum naloga.", String.Join("|", JobsGKUpitTests.PorukeOd(Sub() Klik(c.btnKnjizi))))
                c.txtVN.Text = "50" : c.txtNalog.Text = "1"
                Assert.Empty(JobsGKUpitTests.PorukeOd(Sub() Klik(c.btnKnjizi)))
                Using r As New GKCesijeReport(1)
                    Assert.Equal({"C-1:P2 - Kupac Dva:P1 - Kupac Jedan:120"}, Redovi(r.Izvjestaji1.Tables("CesijeDT"), "BROJ", "CESUS", "CESIONAR", "IZNOS"))
                End Using
            Finally
                c.Close()
                c.Dispose()
            End Try
        End Using
        Assert.Equal({"2110:0/0:0/120:-120", "4320:0/0:120/0:120"}, Nalog("'50'"))
    End Sub

    <Fact>
    Public Sub GodisnjiObrasciKeepTheFirmsDataForTheNextOpeningAndAskForATemplateToExport()
        ' The cities' cache, as the main window's start loads it (the firm's municipality code reads it).
        classDrzaveKantoniOpcine.QueueGradovi(1)
        Using f As New MainForm
            Dim obrasci = JobsGKUpitTests.Prikazi(Of GKGodisnjiObrasciForm)(f, f.btnGKGodisnjiObrasci)
            ' Nothing saved yet: the screen opens with empty fields; Export without a loaded template warns.
            Assert.Equal("", obrasci.txtRacunovodja.Text)
            Assert.Single(JobsGKUpitTests.PorukeOd(Sub() Klik(obrasci.btnExport)))
            obrasci.txtRacunovodja.Text = "Ana Racunovodja" : obrasci.txtBanka2.Text = "Banka Dva" : obrasci.txtRacun2.Text = "1234567890123456"
            obrasci.dePeriodOd.EditValue = New Date(CInt(G), 1, 1) : obrasci.dePeriodDo.EditValue = New Date(CInt(G), 12, 31)
            Assert.Empty(JobsGKUpitTests.PorukeOd(Sub() Klik(obrasci.btnSnimi)))
            obrasci.Close()
            obrasci.Dispose()
            obrasci = JobsGKUpitTests.Prikazi(Of GKGodisnjiObrasciForm)(f, f.btnGKGodisnjiObrasci)
            Assert.Equal({"Ana Racunovodja", "Banka Dva", "1234567890123456"}, {obrasci.txtRacunovodja.Text, obrasci.txtBanka2.Text, obrasci.txtRacun2.Text})
            Assert.Equal(New Date(CInt(G), 12, 31), CDate(obrasci.dePeriodDo.EditValue))
            obrasci.Close()
            obrasci.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ObrtiCheckListsThePostedLinesAndMarksALinesKindOnEnter()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim o = JobsGKUpitTests.Prikazi(Of ObrtiForm)(f, f.btnGKObrti)
            Try
                Klik(o.btnKontrola)
                Dim p = Application.OpenForms.OfType(Of ObrtiPregled)().Single()
                Try
                    Dim redovi = CType(p.GCC.DataSource, DataTable)
                    Assert.Equal(8, redovi.Rows.Count)
                    ' Enter on a line puts the kind 1 before its description, a second Enter kind 2; the server keeps it.
                    p.GView.FocusedRowHandle = 0
                    Dim opis = CStr(p.GView.GetFocusedRowCellValue(p.colGKM_OPIS))
                    Dim id = CInt(p.GView.GetFocusedRowCellValue(p.colGKM_ID))
                    Dim tabela = p.GCC.Controls.OfType(Of DataGridView)().Single()
                    For Each ocekivano In {"1" & opis, "2" & opis}
                        GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tabela, {New KeyEventArgs(Keys.Enter)})
                        Assert.Equal(ocekivano, CStr(p.GView.GetFocusedRowCellValue(p.colGKM_OPIS)))
                    Next
                Finally
                    p.Close()
                    p.Dispose()
                End Try
                ' The next check reads the kept description.
                Klik(o.btnKontrola)
                Dim p2 = Application.OpenForms.OfType(Of ObrtiPregled)().Single()
                Assert.Equal(1, CType(p2.GCC.DataSource, DataTable).Rows.Cast(Of DataRow)().Count(Function(r) CStr(r("GKM_OPIS")).StartsWith("2Nalog")))
                p2.Close()
                p2.Dispose()
            Finally
                o.Close()
                o.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ExcelInjectWritesTheThreeDigitAccountsBalancesIntoTheWorkbook()
        JobsGKUpitTests.Konta({"211", "Kupci", "152"}, {"611", "Prihodi", ""})
        JobsGKUpitTests.Knjizi({"10", "1", G, "2", "1", "211", "P1", "Kupac Jedan", "80", "0"}, {"10", "1", G, "2", "1", "611", "", "", "0", "80"})
        Dim put = IO.Path.Combine(IO.Path.GetTempPath(), "inject_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using f As New MainForm
            Dim e = JobsGKUpitTests.Prikazi(Of GKExcelInject)(f, f.GKExcelInjector)
            Try
                ' No workbook chosen: a warning.
                Assert.Contains("Niste odabrali Excel Datoteku", String.Join("|", JobsGKUpitTests.PorukeOd(Sub() Klik(e.btnSnimi))))
                ' The workbook as Browse loads it.
                e.ExcelKontrola.SaveDocument(put)
                e.ExcelKontrola.LoadDocument(put)
                e.lbnBrowse.Text = e.ExcelKontrola.Document.Options.Save.CurrentFileName
                Dim knjiga = e.ExcelKontrola.Document
                Assert.Empty(JobsGKUpitTests.PorukeOd(Sub() Klik(e.btnSnimi)))
                ' Sheet "gk": a row for each account 001-999 (KONTO in C), 211 debit 80 and 611 credit 80 in the period (G, H).
                Dim list = knjiga.Worksheets("gk")
                Assert.Equal({"211", "80", "0"}, {list.Cells("C211").Value.ToString(), list.Cells("G211").Value.ToString(), list.Cells("H211").Value.ToString()})
                Assert.Equal({"611", "0", "80"}, {list.Cells("C611").Value.ToString(), list.Cells("G611").Value.ToString(), list.Cells("H611").Value.ToString()})
                Assert.Equal("999", list.Cells("C999").Value.ToString())
            Finally
                e.Dispose()
                IO.File.Delete(put)
            End Try
        End Using
    End Sub

End Class
