Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The partner types the goods reports send their server encrypted (key & EncryptString(list, key)), run from the main window
' against the stand-in cloud server (stubs/CloudServer), which reads them with the program's own DecryptString: JobsUpitiTests'
' seed with the partners' types (D1 Dobavljac, K1 Kupac, K2 Ostali) and its documents (D1's calculation, K1's invoice); two
' types chosen out of three give the documents of those partners, not the third's.
Public Class JobsListeRM2Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly staroPRO As Integer

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        Dim ds As New DataSet("Partneri")
        Dim t = ds.Tables.Add("tblPartneri")
        For Each k In {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_PLUKASE", "P_TIPPARTNERA"}
            t.Columns.Add(k)
        Next
        t.Rows.Add("D1", "Dobavljac d.o.o.", "2", 1, 11, "Dobavljac") : t.Rows.Add("K1", "Kupac d.o.o.", "254", 1, 12, "Kupac") : t.Rows.Add("K2", "Drugi d.o.o.", "254", 1, 13, "Ostali")
        ds.WriteXml(Path.Combine(folder, "Partneri.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staroPRO = GL_PRO
        GL_ROBNO = 1
        GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = staroPRO
    End Sub

    ''' <summary>Ticks only the partner types named in the screen's check-mark selection (its private field polje).</summary>
    Private Shared Sub Tipovi(ByVal forma As Form, ByVal polje As String, ByVal pogled As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ParamArray tipovi As String())
        Dim izbor = CType(forma.GetType().GetField(polje, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(forma), GridCheckMarkSelection)
        Assert.Equal(3, pogled.RowCount)
        izbor.ClearSelection()
        For i = 0 To pogled.RowCount - 1
            If tipovi.Contains(CStr(pogled.GetRowCellValue(i, "P_TIPPARTNERA"))) Then izbor.SelectRow(i, True)
        Next
    End Sub

    ' The collective invoice (btnVPZbirneFakture) of K1, this month, invoices: with the types Kupac and Ostali ticked its
    ' invoice's lines print; with Dobavljac and Ostali none.
    <Fact>
    Public Sub CollectiveInvoicePrintsOnlyForTheChosenPartnerTypes()
        Using f As New MainForm
            Dim h = f.Handle
            Dim z = Otvori(Of RMZbirneFaktureUpitnaForm)(f, f.rpVP, f.btnVPZbirneFakture)
            ' Its Load builds its proposed period as day-first text, as the users' culture reads it.
            Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
            Try
                JobsInventureTests.Ucitana(z)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = kultura
            End Try
            z.txtDokument.Text = "Z-1"
            z.txtObrJed.Text = "1"
            z.txtKupac.Text = "K1"
            z.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
            z.deDodatuma.EditValue = Today
            z.RBGVrsta.SelectedIndex = 1
            Tipovi(z, "selektTipPartnera", z.gvTipPartnera, "Kupac", "Ostali")
            Dim redovi = JobsUpitiTests.Ispisano(z.btnPrintaj)
            Assert.Contains(redovi, Function(x) x.Contains("A1")) : Assert.Contains(redovi, Function(x) x.Contains("A2"))
            Tipovi(z, "selektTipPartnera", z.gvTipPartnera, "Dobavljac", "Ostali")
            redovi = JobsUpitiTests.Ispisano(z.btnPrintaj)
            Assert.DoesNotContain(redovi, Function(x) x.Contains("A1") OrElse x.Contains("A2"))
            ZatvoriPoruke(Sub() z.Close())
        End Using
    End Sub

    ' The articles by producer (btnVPArtikliPoProizvodjacu), group Namirnice, this month: with the types Kupac and Ostali
    ' ticked only K1's invoice is summed (A1 4 and A2 10 out, nothing in), not D1's calculation.
    <Fact>
    Public Sub ArticlesByProducerSumOnlyTheChosenPartnerTypesDocuments()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = JobsKnjizenjeTests.Pokreni(Of ArtikliPoProizvodjacu)(f, f.rpVP, f.btnVPArtikliPoProizvodjacu)
            p.rgProizvUvoznik.SelectedIndex = 0 : p.rgObrJedPrimalac.SelectedIndex = 0 : p.rgSintAnalitika.SelectedIndex = 1
            p.rgCijene.EditValue = CByte(3)
            Tipovi(p, "selektTipPartnera", p.GViewTipPartnera, "Kupac", "Ostali")
            Dim redovi = JobsUpitiTests.Ispisano(p.btnPrintaj)
            Dim iznos = Function(x As Decimal) FormatNumber(x, 2)
            ' Code, out, value in and out at the retail price (4 x 2.00 x 1.17, 10 x 1.00 x 1.17).
            Assert.Equal({"A1|" & iznos(4) & "|" & iznos(0) & "|" & iznos(9.36D), "A2|" & iznos(10) & "|" & iznos(0) & "|" & iznos(11.7D)},
                         redovi.Where(Function(r) r.Length = 10 AndAlso {"A1", "A2"}.Contains(r(0))).Select(Function(r) String.Join("|", r(0), r(3), r(5), r(6))).OrderBy(Function(x) x).ToArray())
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' The invoice's print window (VP Fakture -> btnPrint -> FakturePrintForm), kind 3 (RMGarancija, its sort sent encrypted to
    ' PrintFaktura), with the lines sorted by name in the invoice's screen: Hljeb (A2) prints before Mlijeko (A1).
    <Fact>
    Public Sub InvoicesPrintFollowsTheSortSent()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = JobsKnjizenjeTests.Pokreni(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
            fak.GVSta.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().First(Function(c) c.FieldName = "ART_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
            Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
            p.rgVrstaDokumenta.EditValue = CShort(3)
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint))
            Assert.True(tekst.IndexOf("Hljeb") >= 0 AndAlso tekst.IndexOf("Hljeb") < tekst.IndexOf("Mlijeko"), tekst)
            p.Close()
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

End Class
