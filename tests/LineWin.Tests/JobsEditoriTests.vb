Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' What the screens expect of the library's spin edit, pivot grid and grid, through the program's
' own screens against the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) with JobsAlatiTests' seed
' and nine customers of the dashboard.
Public Class JobsEditoriTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        Dim seed = JobsAlatiTests.Podaci()
        Dim ds As New DataSet("Dashboard_TopKupciDobavljaci")
        Dim t = ds.Tables.Add("Top")
        t.Columns.Add("vrsta", GetType(Short)) : t.Columns.Add("Partner") : t.Columns.Add("Saldo", GetType(Decimal))
        For i = 1 To 9
            t.Rows.Add(0S, "Kupac " & i, i * 100D)
        Next
        ds.WriteXml(Path.Combine(seed, "Dashboard_TopKupciDobavljaci.xml"), XmlWriteMode.WriteSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, seed, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' A journal order's month (GK -> GKUnosPodataka -> new order, GKSingleForm seMjesec: 1..12, whole): 13 typed into it is
    ' kept as 12, the value the save stores, and shown so once the box is left.
    <Fact>
    Public Sub TypedMonthIsKeptWithinTheSpinEditsLimits()
        JobsGKTests.SifreZaNalog()
        Using f As New MainForm
            Dim h = f.Handle
            Dim d = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
            Klik(d.btnNovi)
            Dim s = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
            s.seMjesec.Text = "13"
            GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.seMjesec, New Object() {EventArgs.Empty})
            Assert.Equal(12D, s.seMjesec.Value)
            Assert.Equal("12", s.seMjesec.Text)
            s.Close()
            d.Close()
        End Using
    End Sub

    ' The dashboard's top customers (ucTopKupci: Partner by the sum of Saldo, descending, TopValueCount 7) list the seven
    ' largest of the nine, largest first, and their total alone.
    <Fact>
    Public Sub DashboardListsTheSevenLargestCustomers()
        Using d As New DashboardForm
            d.Show()
            Dim kupci = d.TableLayoutPanel1.Controls.OfType(Of ucTopKupci)().Single()
            Assert.True(SacekajDok(Function() kupci.Pivot.DataSource IsNot Nothing))
            Sacekaj(5)
            Dim p = kupci.Pivot
            Assert.Equal({"Kupac 9", "Kupac 8", "Kupac 7", "Kupac 6", "Kupac 5", "Kupac 4", "Kupac 3", Nothing},
                         Enumerable.Range(0, p.Cells.RowCount).Select(Function(i) CStr(p.GetFieldValue(kupci.pvtKupac, i))).ToArray())
            Assert.Equal(4200D, CDec(p.GetCellValue(0, 7)))
            d.Close()
        End Using
    End Sub

    ' A CRM route (AL -> ALCRMRute -> CRMRuteForm) with K2 and then K1 ticked in the partners' check-box column is saved with
    ' both in that order; the route list shows them as the route's stops, and the reopened route shows both ticked.
    <Fact>
    Public Sub CrmRouteKeepsTheTickedPartnersAndShowsThemAsItsStops()
        JobsAlatiTests.Sifre()
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "K2" : p("P_NAZIV") = "Market d.o.o." : p("P_TIP") = 254 : p("P_Aktivno") = 1
        Call New classPartneri().SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("K2") IsNot Nothing
                               End Function))
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = JobsAlatiTests.Pokreni(Of CRMRuteForm)(f, f.rpALATI, f.ALCRMRute)
            Klik(r.btnNovi)
            Assert.True(JobsAlatiTests.Unesi(r.txtObrJed, "1"))
            r.cboSedmica.SelectedIndex = 0
            r.cboDani.SelectedIndex = 0
            Dim tabela = r.GCPartneri.Controls.OfType(Of DataGridView)().First()
            Dim kvacica = Function(sifra As String) tabela.Rows(r.GView.LocateByValue(0, r.colP_SIFRA, sifra)).Cells(0)
            For Each sifra In {"K2", "K1"}
                ' A click on the check box (the cell's content).
                tabela.CurrentCell = kvacica(sifra)
                GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tabela, New Object() {New DataGridViewCellEventArgs(0, tabela.CurrentCell.RowIndex)})
                Sacekaj(2)
            Next
            Assert.Equal("K1|2,K2|1", String.Join(",", CType(r.GCPartneri.DataSource, DataTable).Select("SelectID = 'True'", "P_SIFRA").Select(Function(x) x("P_SIFRA") & "|" & x("OrderID"))))
            Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(r.btnPrintaj)))
            Assert.True(SacekajDok(Function() r.gvZag.RowCount = 1))
            r.gvZag.FocusedRowHandle = 0
            Assert.Equal({"1 K2", "2 K1"}, Enumerable.Range(0, r.gvSta.RowCount).Select(Function(i) r.gvSta.GetRowCellValue(i, r.colOrderID) & " " & r.gvSta.GetRowCellValue(i, r.colPartnerID)).OrderBy(Function(x) x).ToArray())
            Klik(r.btnIzmjeni)
            Assert.True(CBool(kvacica("K1").Value) AndAlso CBool(kvacica("K2").Value))
            Klik(r.btnIzlaz)
            r.Close()
        End Using
    End Sub

End Class
