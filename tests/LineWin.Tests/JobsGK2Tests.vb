Imports System.Windows.Forms
Imports LineWin

' More of the general ledger's closing jobs as the program runs them (the screens of JobsGKZatvaranjaTests, the
' orders of JobsGKUpitTests): deleting a compensation and a cession, and the due documents of a cost centre, computed
' by the stand-in cloud server from the kept lines (stubs/CloudServer/Zatvaranja.vb).
Public Class JobsGK2Tests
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

    Private Shared Function Redovi(ByVal izvor As Object, ParamArray kolone As String()) As List(Of String)
        Return CType(izvor, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(":", kolone.Select(Function(k) If(TypeOf r(k) Is Decimal, CDec(r(k)).ToString("0"), CStr(r(k)))))).ToList()
    End Function

    <Fact>
    Public Sub KompenzacijaIsDeletedOnlyWhenConfirmedAndItsItemsAreOfferedAgain()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim k = JobsGKUpitTests.Prikazi(Of GKKompenzacijeForm)(f, f.GKKompencacija)
            Try
                ' K-1 offsets P1's March invoice against its supplier's invoice; K-2 holds the January invoice.
                For Each par In {Tuple.Create("K-1", {1, 2}), Tuple.Create("K-2", {0})}
                    Klik(k.btnNovi)
                    k.txtPartner.Text = "P1"
                    Klik(k.btnRacuni)
                    For Each i In par.Item2
                        k.GVRacuni.SelectRow(i)
                    Next
                    k.txtBroj.Text = par.Item1
                    Klik(k.btnSnimi)
                Next
                k.GVLista.FocusedRowHandle = 1
                k.GVLista.FocusedRowHandle = 0
                Assert.Equal("K-1", k.txtBroj.Text)
                ' Asked and refused: both kept; confirmed: K-1 goes.
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.No, Sub() Klik(k.btnBrisi)))
                Assert.Equal({"K-1", "K-2"}, Redovi(k.GCLista.DataSource, "Broj"))
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.Yes, Sub() Klik(k.btnBrisi)))
                Assert.Equal({"K-2"}, Redovi(k.GCLista.DataSource, "Broj"))
                ' Its items are free for the next compensation again.
                Klik(k.btnNovi)
                k.txtPartner.Text = "P1"
                Klik(k.btnRacuni)
                Assert.Equal({"DOK-3", "DOK-4"}, Redovi(k.GCRacuni.DataSource, "DOK"))
            Finally
                k.Close()
                k.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CesijaIsDeletedOnlyWhenConfirmed()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim c = JobsGKUpitTests.Prikazi(Of GKCesijaForm)(f, f.GKCesija)
            Try
                For Each par In {Tuple.Create("C-1", 120D), Tuple.Create("C-2", 80D)}
                    Klik(c.btnNovi)
                    c.txtCesus.Text = "P2" : c.txtCedent.Text = "MF" : c.txtCesionar.Text = "P1"
                    c.seIznos.EditValue = par.Item2 : c.txtBroj.Text = par.Item1
                    Klik(c.btnSnimi)
                Next
                c.GVLista.FocusedRowHandle = 1
                c.GVLista.FocusedRowHandle = 0
                Assert.Equal("C-1", c.txtBroj.Text)
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.No, Sub() Klik(c.btnBrisi)))
                Assert.Equal({"C-1:120", "C-2:80"}, Redovi(c.GCLista.DataSource, "Broj", "Iznos"))
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.Yes, Sub() Klik(c.btnBrisi)))
                Assert.Equal({"C-2:80"}, Redovi(c.GCLista.DataSource, "Broj", "Iznos"))
            Finally
                c.Close()
                c.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DospPotDokByCostCentreGivesTheDueDocumentsOfEachCustomerBookedToIt()
        JobsGKUpitTests.NaloziSPartnerima()
        ' 10-8 on 2 April: P1 60 to cost centre 1, P1 40 and P2 90 to cost centre 2.
        JobsGKUpitTests.Knjizi({"10", "8", G, "4", "2", "2110", "P1", "Kupac Jedan", "60", "0", "1", "Prodavnica"}, {"10", "8", G, "4", "2", "2110", "P1", "Kupac Jedan", "40", "0", "2", "Servis"},
                               {"10", "8", G, "4", "2", "2110", "P2", "Kupac Dva", "90", "0", "2", "Servis"}, {"10", "8", G, "4", "2", "6110", "", "", "0", "190", "2", "Servis"})
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of DospPotDokForm)(f, f.GKDospPotDok)
            Try
                Dim kolone = {"KUPAC", "RACUN", "OBRJED", "OSTALO"}
                d.ceObrJed.Checked = True
                d.txtKupac.Text = "2"
                Klik(d.btnOsvjezi)
                Assert.Equal({"P1:DOK-8:2:40", "P2:DOK-8:2:90"}, Redovi(d.GControl.DataSource, kolone))
                d.txtKupac.Text = "1"
                Klik(d.btnOsvjezi)
                Assert.Equal({"P1:DOK-8:1:60"}, Redovi(d.GControl.DataSource, kolone))
                ' A cost centre nothing is booked to has nothing due.
                d.txtKupac.Text = "9"
                Klik(d.btnOsvjezi)
                Assert.Empty(Redovi(d.GControl.DataSource, kolone))
            Finally
                d.Close()
                d.Dispose()
            End Try
        End Using
    End Sub

    ' The yearly forms' Export (btnGKGodisnjiObrasci): Browse ("...") loads the template through the file dialog, Export
    ' writes the accounts' balances into its sheet "Import" (three-digit: row = account + 1, B the balance with last year's
    ' added outside classes 5 and 6, C last year's; four-digit: row = account + 50, F/G). A workbook without that sheet is
    ' warned of.
    <Fact>
    Public Sub GodisnjiObrasciExportFillsTheBrowsedTemplatesImportSheetWithTheAccountsBalances()
        classDrzaveKantoniOpcine.QueueGradovi(1)
        Dim god = CInt(G)
        JobsGKUpitTests.Konta({"211", "Kupci", "152"}, {"611", "Prihodi", ""}, {"2110", "Kupci u zemlji", "152"}, {"6110", "Prihodi od prodaje", ""})
        JobsGKUpitTests.Knjizi({"10", "1", G, "2", "1", "211", "P1", "Kupac Jedan", "80", "0"}, {"10", "1", G, "2", "1", "611", "", "", "0", "80"},
                               {"10", "3", G, "3", "1", "2110", "P2", "Kupac Dva", "50", "0"}, {"10", "3", G, "3", "1", "6110", "", "", "0", "50"},
                               {"10", "2", CStr(god - 1), "6", "1", "211", "P1", "Kupac Jedan", "20", "0"}, {"10", "2", CStr(god - 1), "6", "1", "611", "", "", "0", "20"})
        Dim bez = IO.Path.Combine(IO.Path.GetTempPath(), "obrasci_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Dim sablon = IO.Path.Combine(IO.Path.GetTempPath(), "obrasci_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using f As New MainForm
            Dim o = JobsGKUpitTests.Prikazi(Of GKGodisnjiObrasciForm)(f, f.btnGKGodisnjiObrasci)
            Try
                o.ExcelGO.SaveDocument(bez)
                o.ExcelGO.Document.Worksheets.Add("Import")
                o.ExcelGO.SaveDocument(sablon)
                o.dePeriodOd.EditValue = New Date(god, 1, 1) : o.dePeriodDo.EditValue = New Date(god, 12, 31)
                Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(bez, Sub() Klik(o.btnBrowse)))
                Assert.Equal(bez, o.txtFajlExcel.Text)
                Assert.Single(JobsGKUpitTests.PorukeOd(Sub() Klik(o.btnExport)))
                Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(sablon, Sub() Klik(o.btnBrowse)))
                Assert.Empty(JobsGKUpitTests.PorukeOd(Sub() Klik(o.btnExport)))
                Dim list = o.ExcelGO.Document.Worksheets("Import")
                Dim celije = Function(adrese As String()) adrese.Select(Function(a) list.Cells(a).Value.ToString()).ToArray()
                Assert.Equal({"211", "150", "20"}, celije({"A212", "B212", "C212"}))
                Assert.Equal({"611", "-130", "-20"}, celije({"A612", "B612", "C612"}))
                ' Four-digit accounts from row 50 (F the account, G its balance of the period).
                Assert.Equal({"2110", "50", "6110", "-50"}, celije({"F2160", "G2160", "F6160", "G6160"}))
            Finally
                o.Close()
                o.Dispose()
                IO.File.Delete(bez) : IO.File.Delete(sablon)
            End Try
        End Using
    End Sub

End Class
