' These tests drive the program's main window through report and print jobs and check that each
' one lists only the rows the user selected, or follows the sort order the grid shows. Each test
' builds a MainForm and seeds its data either through the program's own entry screens or through
' XML files read by a CloudServer.Server. The constructor starts that server and Dispose stops it.
' Skladiste swaps the shared server field for a new server on the same port, so Dispose stops
' whichever server is current. Results are read from a report's DataTable or from the preview text
' returned by JobsBezMenija2Tests.TekstPregleda.
Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The jobs whose chosen list or sort the program sends its server encrypted (key & EncryptString(list, key)), run from the
' main window against the stand-in cloud server (stubs/CloudServer), which reads it with the program's own DecryptString:
' two items chosen out of three give the two, not the third.
Public Class JobsListeRMTests
    Implements IDisposable

    ''' <summary>
    ''' Not ReadOnly because Skladiste replaces it.
    ''' </summary>
    Private server As CloudServer.Server

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test signs in and gets its own server,
    ''' which Dispose stops.
    ''' </summary>
    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The group N1 and the assets 100 Laptop, 101 Printer, 102 Monitor, bought on one order (40) through the journal's
    ''' entry screen and posted there.</summary>
    Private Shared Sub ProknjizenaSredstva(ByVal f As MainForm)
        ' Asset 102 is created directly in the asset register with a purchase date of January 1 of
        ' the current year, so it falls inside the yearly range used by the card report.
        Dim d = JobsStalnaTests.Nabavka(f)
        Dim r = classSSSifrarnik.cacheStalna.NewRow()
        r("SS_SIFRA") = "102" : r("SS_NAZIV") = "Monitor" : r("SS_NOMGRUPA") = "N1" : r("SS_DATUMNAB") = New Date(Today.Year, 1, 1)
        classSSSifrarnik.Snimi(True, r)
        JobsStalnaTests.Nalog(d, "40", d.colSSM_DUGUJE)
        ' Focusing the first line before continuing opens the single-entry screen (SSSingleForm)
        ' found below.
        d.GView.FocusedRowHandle = 0
        JobsStalnaTests.KlikStavke(d.btnNastavakKnjizenja)
        Dim e = JobsStalnaTests.Ucitaj(f.MdiChildren.OfType(Of SSSingleForm)().Single())
        e.txtSifra.Text = "102"
        e.txtDokument.Text = "UF-12"
        e.deDatumDok.EditValue = New Date(Today.Year, 1, 1)
        e.txtOpisKnjizenja.Text = "Nabavka opreme"
        e.ceDuguje.EditValue = 300D
        ' Odgovori returns how many dialogs it answered, so zero means the save raised no message.
        Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(e.btnSnimi)))
        e.Close()
        ' Posting waits until all three lines carry a positive SSM_ID, meaning each line has been
        ' saved and numbered.
        Assert.True(SacekajDok(Function() d.GView.RowCount = 3 AndAlso Enumerable.Range(0, 3).All(Function(i) CInt(d.GView.GetRowCellValue(i, d.colSSM_ID)) > 0)))
        ' Exactly one dialog is expected: the posting window, whose own btnKnjizi confirms the
        ' posting.
        Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
        d.Close()
    End Sub

    ' The assets' cards (SS Kartice -> GKUpitnaSaldoKonta) of the assets typed, 100 and 102, and the tiles' print (SS Plocice ->
    ' SSUpitnaPlocice) of the rows of 100 and 102 chosen: theirs, not 101's.
    <Fact>
    Public Sub AssetCardsAndTilesGiveTheChosenAssetsOnly()
        Using f As New MainForm
            ProknjizenaSredstva(f)
            Dim k = JobsStalnaTests.Pokreni(Of GKUpitnaSaldoKonta)(f, f.rpSiS, f.btnSSKartice)
            k.deOdDatum.EditValue = New Date(Today.Year, 1, 1)
            k.deDoDatum.EditValue = New Date(Today.Year, 12, 31)
            ' Codes are typed comma-separated; 101 is left out on purpose.
            k.txtPartneri.Text = "100,102"
            Using r = k.NapraviIzvjestaj()
                ' Rows are reduced to "code|debit" with no decimals and sorted, so the report's
                ' row order does not matter; 102's 300 is the debit entered above.
                Assert.Equal({"100|1200", "102|300"}, CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("SIFRA")) & "|" & CDec(x("DUG")).ToString("0")).OrderBy(Function(x) x))
            End Using
            k.Close()
            Dim p = JobsStalnaTests.Pokreni(Of SSUpitnaPlocice)(f, f.rpSiS, f.btnSSPlocice)
            ' All three assets are listed before anything is chosen.
            Assert.Equal(3, p.GView.RowCount)
            ' Clearing first ensures no row selected by default joins the two chosen ones.
            p.GView.ClearSelection()
            p.GView.SelectRow(p.GView.LocateByValue(0, p.colSS_SIFRA, "100"))
            p.GView.SelectRow(p.GView.LocateByValue(0, p.colSS_SIFRA, "102"))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint))
            Assert.Contains("Laptop", tekst) : Assert.Contains("Monitor", tekst) : Assert.DoesNotContain("Printer", tekst)
            p.Close()
        End Using
    End Sub

    ' The RS specifications DL2 and DL3 (PLA Ugovori -> UgovoriODForm's btnPrintDL2/DL3) of the contracts U-1 and U-3 chosen out of
    ' three: their contractors, not U-2's; with none chosen a warning and no print.
    <Fact>
    Public Sub ContractSpecificationsDL2AndDL3ListTheChosenContractsContractors()
        Using f As New MainForm
            JobsFUPlaTests.NapraviRadnikaIObrJed(f, "R1", "Markovic", "1", "Uprava")
            JobsFUPlaTests.NapraviPartnera("R2", "Anic", 256)
            JobsFUPlaTests.NapraviPartnera("R3", "Hadzic", 256)
            Dim u = JobsFUPlaTests.Pokreni(Of UgovoriODForm)(f, f.rpPLACE, f.btnPLAUgovori)
            ' Each entry holds contract number, contractor code and gross amount; U-1's contractor
            ' is the worker made above, the other two are partners.
            For Each par In {({"U-1", "R1", "1000"}), ({"U-2", "R2", "500"}), ({"U-3", "R3", "700"})}
                Klik(u.btnNovi)
                u.txtBroj.Text = par(0)
                u.rgVrsta.SelectedIndex = 0
                u.cboVrstaPosla.EditValue = 1S
                u.txtPartner.Text = par(1)
                ' Leaving each field runs its validation, which resolves the typed code before the
                ' save.
                JobsBezMenija2Tests.NapustiPolje(u.txtPartner)
                u.txtObrJed.Text = "1"
                JobsBezMenija2Tests.NapustiPolje(u.txtObrJed)
                u.ceBruto.EditValue = CDec(par(2))
                JobsBezMenija2Tests.NapustiPolje(u.ceBruto)
                Klik(u.btnSnimi)
            Next
            Assert.Equal(3, u.GView.RowCount)
            u.GView.ClearSelection()
            ' With nothing selected, the DL2 item must raise exactly one message.
            Assert.Equal(1, ZatvoriPoruke(Sub() JobsStalnaTests.KlikStavke(u.btnPrintDL2)))
            u.GView.SelectRow(u.GView.LocateByValue(0, u.colUG_BROJ, "U-1"))
            u.GView.SelectRow(u.GView.LocateByValue(0, u.colUG_BROJ, "U-3"))
            ' Focus lands on a chosen row, so the focused row cannot bring in U-2.
            u.GView.FocusedRowHandle = u.GView.LocateByValue(0, u.colUG_BROJ, "U-1")
            ' The same selection feeds both specifications, checked in turn.
            For Each stavka In {u.btnPrintDL2, u.btnPrintDL3}
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(stavka))
                Assert.Contains("Markovic", tekst) : Assert.Contains("Hadzic", tekst) : Assert.DoesNotContain("Anic", tekst)
            Next
            u.Close()
        End Using
    End Sub

    ' The DL2 specification of a contract printed by a user whose surname is empty: printed, the user line without an initial.
    <Fact>
    Public Sub ContractSpecificationDL2PrintsForAUserWithoutASurname()
        ' GetUser is shared by all tests, so the surname is restored in Finally even if the print
        ' fails.
        Dim prezime = GetUser.Prezime
        Using f As New MainForm
            JobsFUPlaTests.NapraviRadnikaIObrJed(f, "R1", "Markovic", "1", "Uprava")
            Dim u = JobsFUPlaTests.Pokreni(Of UgovoriODForm)(f, f.rpPLACE, f.btnPLAUgovori)
            Klik(u.btnNovi)
            u.txtBroj.Text = "U-1"
            u.rgVrsta.SelectedIndex = 0
            u.cboVrstaPosla.EditValue = 1S
            u.txtPartner.Text = "R1"
            JobsBezMenija2Tests.NapustiPolje(u.txtPartner)
            u.txtObrJed.Text = "1"
            JobsBezMenija2Tests.NapustiPolje(u.txtObrJed)
            u.ceBruto.EditValue = 1000D
            JobsBezMenija2Tests.NapustiPolje(u.ceBruto)
            Klik(u.btnSnimi)
            u.GView.ClearSelection()
            u.GView.SelectRow(0)
            u.GView.FocusedRowHandle = 0
            Try
                ' With an empty surname the print must still complete and include the contractor.
                GetUser.Prezime = ""
                Assert.Contains("Markovic", JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(u.btnPrintDL2)))
            Finally
                GetUser.Prezime = prezime
            End Try
            u.Close()
        End Using
    End Sub

    ''' <summary>The stand-in restarted with wholesale warehouse 1, the user's right on it and the articles A1 Mlijeko, A2 Hljeb,
    ''' A3 Sok with their prices there (the program has no screen for them), read into the program's caches.</summary>
    Private Sub Skladiste()
        ' The running server is stopped first so the new one can take the same port.
        server.Stop()
        ' A new GUID in "N" form gives each run a separate seed folder.
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsListeRM_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' Writes one table as <family>.xml with rows only (IgnoreSchema); columns are added
        ' without a type, so they default to String.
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
        Dim artikli = {({"A1", "Mlijeko"}), ({"A2", "Hljeb"}), ({"A3", "Sok"})}
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO", "SKH_OBRJED"}, {New Object() {1, "Veleprodaja centar", 1, 1, "1"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"}, {New Object() {1, GetUser.UserID, 1, 4}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"}, artikli.Select(Function(a) New Object() {a(0), a(1), "kom", "1", "E", "346", "true"}).ToArray())
        ' SKC_WEB_IDE is true for all three articles, which is the condition waited on at the end.
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             artikli.Select(Function(a) New Object() {1, a(0), "1.00", "1.71", "2.00", "true", "true", "0"}).ToArray())
        ' The port is taken from the program's own cloud address, so its client reaches this
        ' server.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        ' Each queued reload refills one cache from the new server.
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        ' The wait ends once the price cache holds three rows with SKC_WEB_IDE true; its result is
        ' not asserted here.
        SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Columns.Contains("SKC_WEB_IDE") AndAlso classCjenovnik.cacheSkladCijene.Select("SKC_WEB_IDE = true").Length = 3)
    End Sub

    ' A levelling of warehouse 1 (VP Nivelacija -> NivelacijaForm) made by the server for A1, A2, A3, its lines sorted by code
    ' descending: its print (RMNivelacijaReport) lists them in that sort, A3 first; its labels (btnPrintLabele ->
    ' RMLabeleUpitnaForm, layout RMLabeleReport) list the three articles.
    <Fact>
    Public Sub LevellingPrintFollowsTheSortSentAndItsLabelsListItsLines()
        ' GL_ROBNO is switched on only for this test and reset to 0 in Finally.
        GL_ROBNO = 1
        Try
            Skladiste()
            Using f As New MainForm
                ' Reading Handle creates the main window's handle before any child screen opens.
                Dim h = f.Handle
                Dim n = Otvori(Of NivelacijaForm)(f, f.rpVP, f.btnVPNivlecijaRS)
                JobsStalnaTests.Ucitaj(n)
                Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
                Dim napravljen = False
                ' btnNovoZaglavlje opens NivelacijaServisiForm modally and Klik blocks until it
                ' closes. A Windows Forms Timer still ticks on the UI thread inside that modal
                ' loop, so it can fill the dialog. The napravljen flag makes the fill happen only
                ' once.
                Using t As New Timer With {.Interval = 100}
                    AddHandler t.Tick, Sub()
                                           Dim d = Application.OpenForms.OfType(Of NivelacijaServisiForm)().FirstOrDefault()
                                           If d Is Nothing OrElse napravljen Then Exit Sub
                                           napravljen = True
                                           ' Picks the third entry, then lists the three article
                                           ' codes.
                                           d.cboVrsta.SelectedIndex = 2
                                           d.memSifre.Text = "A1,A2,A3"
                                           Klik(d.btnKreiraj)
                                       End Sub
                    t.Start()
                    Klik(n.btnNovoZaglavlje)
                    ' Klik has returned by now, so the dialog is closed and the timer is stopped.
                    t.Stop()
                End Using
                Assert.True(SacekajDok(Function() n.GVSta.RowCount = 3))
                ' Sorting codes descending gives A3, A2, A1, so the print must list Sok, then
                ' Hljeb, then Mlijeko; the full text is shown if the check fails.
                n.colRMS_SIFRA.SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(n.btnPrint))
                Assert.True(tekst.IndexOf("Sok") >= 0 AndAlso tekst.IndexOf("Sok") < tekst.IndexOf("Hljeb") AndAlso tekst.IndexOf("Hljeb") < tekst.IndexOf("Mlijeko"), tekst)
                Dim etikete = JobsBezMenija2Tests.TekstPregleda(Sub()
                                                                    Using t As New Timer With {.Interval = 100}
                                                                        ' Same timer approach for the label dialog. Here
                                                                        ' t.Stop runs on the first tick that finds the
                                                                        ' dialog, and Finally closes the dialog even if its
                                                                        ' print throws.
                                                                        AddHandler t.Tick, Sub()
                                                                                               Dim d = Application.OpenForms.OfType(Of RMLabeleUpitnaForm)().FirstOrDefault()
                                                                                               If d Is Nothing Then Exit Sub
                                                                                               t.Stop()
                                                                                               Try
                                                                                                   d.rgLabele.SelectedIndex = 2
                                                                                                   Klik(d.btnPrint)
                                                                                               Finally
                                                                                                   d.Close()
                                                                                               End Try
                                                                                           End Sub
                                                                        t.Start()
                                                                        JobsStalnaTests.KlikStavke(n.btnPrintLabele)
                                                                    End Using
                                                                End Sub)
                ' All three article names must appear in the label text.
                For Each naziv In {"Mlijeko", "Hljeb", "Sok"}
                    Assert.Contains(naziv, etikete)
                Next
                ' ZatvoriPoruke dismisses any message raised while the screen closes.
                ZatvoriPoruke(Sub() n.Close())
            End Using
        Finally
            GL_ROBNO = 0
        End Try
    End Sub

End Class
