Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Goods documents beyond their save, third round: the deletes of a transfer and of a supplier order. Each
' job is run from MainForm's ribbon click against the stand-in cloud server (stubs/CloudServer, in-process on
' 127.0.0.1), and the program's own reload reads the result back. The seed, the code lists, the customer order and
' the small helpers are JobsDokumenti2Tests' (called by reflection, as that class calls JobsProizvodnjaTests').
Public Class JobsDokumenti3Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' JobsDokumenti2Tests' seed, with the credit note's article KO priced in the wholesale warehouse (the credit note's
    ' line takes its code from the price list).
    Private Shared Function Podaci() As String
        Dim folder = JobsDokumenti2Tests.Podaci()
        Dim ds As New DataSet()
        ds.ReadXml(Path.Combine(folder, "SkladCijene_Stream.xml"))
        ds.Tables(0).Rows.Add(1, "KO", "0", "0", "0", "true", "true")
        ds.WriteXml(Path.Combine(folder, "SkladCijene_Stream.xml"), XmlWriteMode.IgnoreSchema)
        ' The articles' group (ART_GRUPA 1), which the supplier orders' line wizard offers to choose by.
        Dim g As New DataSet("GrupeArtikala")
        Dim t = g.Tables.Add("tblArtGrupe")
        For Each k In {"AGP_ID", "AGP_NAZIV", "AGP_Aktivno", "AGP_KATEGORIJA"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "Namirnice", 1, "")
        g.WriteXml(Path.Combine(folder, "GrupeArtikala.xml"), XmlWriteMode.IgnoreSchema)
        Return folder
    End Function

    Private Shared Function Prijenosnice(ByVal f As MainForm) As PrijenosniceForm
        Dim p = Otvori(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
        Dim h = p.Handle
        JobsDokumenti2Tests.Ucitana(p)
        Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
        Return p
    End Function

    ' A transfer's deletes (VP page): a transfer made from a customer order (A1 2, A2 3); Delete on its lines' grid
    ' deletes A2 after the question, on the headers' grid the transfer; a new screen reads back one line, then none.
    <Fact>
    Public Sub TransferDeletesALineThenItself()
        JobsDokumenti2Tests.Sifre()
        JobsDokumenti2Tests.Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsDokumenti2Tests.Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsDokumenti2Tests.KlikStavke(nar.btnServisPrijenosnica)))
            ZatvoriPoruke(Sub() nar.Close())
            Dim p = Prijenosnice(f)
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 2))
            Dim a2 = p.GVSta.LocateByValue(0, p.colRMS_SIFRA, "A2")
            p.GVSta.ClearSelection()
            p.GVSta.FocusedRowHandle = a2
            p.GVSta.SelectRow(a2)
            Assert.Single(JobsDokumenti2Tests.Tekstovi(Sub() JobsDokumenti2Tests.Tipka(p.GVSta, Keys.Delete)))
            Assert.Equal(1, p.GVSta.RowCount)
            Sacekaj(5)
            ZatvoriPoruke(Sub() p.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Prijenosnice(f)
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 1))
            Sacekaj(5)
            Assert.Equal("A1", p.GVSta.GetRowCellValue(0, p.colRMS_SIFRA))
            p.GVZag.SelectRow(p.GVZag.FocusedRowHandle)
            Assert.Single(JobsDokumenti2Tests.Tekstovi(Sub() JobsDokumenti2Tests.Tipka(p.GVZag, Keys.Delete)))
            Assert.Equal(0, p.GVZag.RowCount)
            Sacekaj(5)
            ZatvoriPoruke(Sub() p.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Prijenosnice(f)
            Sacekaj(10)
            Assert.Equal(0, p.GVZag.RowCount)
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    Private Shared Function Dobavljaca(ByVal f As MainForm) As NarudzbeDobavForm
        Dim nar = Otvori(Of NarudzbeDobavForm)(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
        Dim h = nar.Handle
        JobsDokumenti2Tests.Ucitana(nar)
        Assert.True(SacekajDok(Function() nar.GCZag.DataSource IsNot Nothing))
        Return nar
    End Function

    ' A supplier order's deletes (VP page): an order of K1 in warehouse 1 with A1 x 4 and A2 x 6 saved through its
    ' screen; Delete on the lines' grid deletes A2 after the question, on the headers' grid the order; a new screen
    ' reads back one line, then no order.
    <Fact>
    Public Sub SupplierOrderDeletesALineThenTheOrder()
        JobsDokumenti2Tests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f)
            Klik(nar.btnNovoZaglavlje)
            JobsDokumenti2Tests.Unesi(nar.txtDobavljac, "K1")
            nar.LookUpSkladista.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            For Each s In {({"A1", 4D}), ({"A2", 6D})}
                Klik(nar.btnNovaStavka)
                Assert.True(JobsDokumenti2Tests.Unesi(nar.txtSifra, CStr(s(0))))
                nar.ceKolicina.EditValue = s(1)
                JobsDokumenti2Tests.Unesi(nar.ceKolicina, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
            Dim a2 = nar.GVSta.LocateByValue(0, nar.colRMS_SIFRA, "A2")
            nar.GVSta.FocusedRowHandle = a2
            Assert.Single(JobsDokumenti2Tests.Tekstovi(Sub() JobsDokumenti2Tests.Tipka(nar.GVSta, Keys.Delete)))
            Assert.Equal(1, nar.GVSta.RowCount)
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 1))
            Sacekaj(5)
            Assert.Equal("A1", nar.GVSta.GetRowCellValue(0, nar.colRMS_SIFRA))
            Assert.Single(JobsDokumenti2Tests.Tekstovi(Sub() JobsDokumenti2Tests.Tipka(nar.GVZag, Keys.Delete)))
            Assert.Equal(0, nar.GVZag.RowCount)
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f)
            Sacekaj(10)
            Assert.Equal(0, nar.GVZag.RowCount)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The supplier orders' line wizard (the order screen's "new line by wizard") on an order of K1 in warehouse 1 that
    ' has A1 x 4: with nothing checked it warns; with the articles' group checked it lists the group's priced articles
    ' (A1 with the ordered 4, A2); A2 given 6 and saved, the wizard closes and the screen reads A1 4 and A2 6 back.
    <Fact>
    Public Sub SupplierOrderLineWizardSavesTheGroupsArticlesQuantities()
        JobsDokumenti2Tests.Sifre()
        classArtikliKategorije.QueueGrupeArtikala(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f)
            Klik(nar.btnNovoZaglavlje)
            JobsDokumenti2Tests.Unesi(nar.txtDobavljac, "K1")
            nar.LookUpSkladista.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            Klik(nar.btnNovaStavka)
            Assert.True(JobsDokumenti2Tests.Unesi(nar.txtSifra, "A1"))
            nar.ceKolicina.EditValue = 4D
            JobsDokumenti2Tests.Unesi(nar.ceKolicina, "4")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 1 AndAlso CInt(nar.GVSta.GetRowCellValue(0, nar.colRMS_ID)) > 0))
            Sacekaj(5)
            JobsDokumenti2Tests.KlikStavke(nar.btnNovaStavkaWizard)
            Dim w = f.MdiChildren.OfType(Of NarudzbeDobavWizardStaForm)().Single()
            h = w.Handle
            JobsDokumenti2Tests.Ucitana(w)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(w.btnNext)))
            Dim grupe = CType(GetType(NarudzbeDobavWizardStaForm).GetField("selektGrupe", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w), GridCheckMarkSelection)
            Assert.Equal(1, w.GVGrupe.RowCount)
            grupe.SelectRow(0, True)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnNext)))
            Assert.Equal(2, w.GVArtikli.RowCount)
            Dim kolicina = Function(s As String) CDec(w.GVArtikli.GetRowCellValue(w.GVArtikli.LocateByValue(0, w.colART_SIFRA, s), w.colRMS_IZLAZ))
            Assert.Equal({4D, 0D}, {kolicina("A1"), kolicina("A2")})
            w.GVArtikli.FocusedRowHandle = w.GVArtikli.LocateByValue(0, w.colART_SIFRA, "A2")
            w.ceKolicina.EditValue = 6D
            JobsDokumenti2Tests.Unesi(w.ceKolicina, "6")
            Assert.Equal(6D, kolicina("A2"))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnNext)))
            Assert.DoesNotContain(w, f.MdiChildren)
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2))
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Dim stavke = Enumerable.Range(0, 2).OrderBy(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA))).ToList()
            Assert.Equal({"A1", "A2"}, stavke.Select(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA))).ToArray())
            Assert.Equal({4D, 6D}, stavke.Select(Function(i) CDec(nar.GVSta.GetRowCellValue(i, nar.colRMS_POS_UDIOZAVODA))).ToArray())
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The invoices' credit note (list menu cm_KreirajKO) of an invoice made from a customer order (A1 2 x 10, A2 3 x 5,
    ' 35 without VAT): a new document of K1 of the kind the screen gives it (the invoices' 21 less 10), numbered 000001,
    ' with one line of the article KO, quantity -1 at the invoice's total without VAT; the program's list of that kind
    ' in the wholesale warehouse (the VP supplier orders' screen) reads it back.
    <Fact>
    Public Sub CreditNoteOfAnInvoiceIsADocumentWithOneLineOfItsTotal()
        JobsDokumenti2Tests.Sifre()
        Using c As New classArtikal
            Dim r = classArtikal.cacheArtikli.NewRow()
            r("ART_SIFRA") = "KO" : r("ART_NAZIV") = "Knjizno odobrenje" : r("ART_JM") = "kom" : r("ART_GRUPA") = 1 : r("ART_TARIFA") = "E" : r("ART_VRSTA") = 0 : r("ART_AKTIVNO") = True
            c.Snimi(r)
        End Using
        classArtikal.QueueArtikli(1)
        JobsDokumenti2Tests.Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = JobsDokumenti2Tests.Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsDokumenti2Tests.KlikStavke(nar.btnServisFaktura)))
            ZatvoriPoruke(Sub() nar.Close())
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            JobsDokumenti2Tests.Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
            Assert.Empty(JobsDokumenti2Tests.Tekstovi(Sub() fak.cm_KreirajKO.PerformClick()))
            Sacekaj(10)
            ZatvoriPoruke(Sub() fak.Close())
            ' Kind 11 in the wholesale warehouse is what the VP supplier orders' screen lists.
            Dim nar2 = Dobavljaca(f)
            Assert.True(SacekajDok(Function() nar2.GVZag.RowCount = 1 AndAlso nar2.GVSta.RowCount = 1))
            Assert.Equal("K1", nar2.GVZag.GetFocusedRowCellValue(nar2.colRMZ_PARTNER))
            Assert.Equal("000001", nar2.GVZag.GetFocusedRowCellValue(nar2.colRMZ_DOK))
            Assert.Equal("KO", nar2.GVSta.GetRowCellValue(0, nar2.colRMS_SIFRA))
            Assert.Equal({-1D, 35D}, {CDec(nar2.GVSta.GetRowCellValue(0, "RMS_IZLAZ")), CDec(nar2.GVSta.GetRowCellValue(0, "RMS_VPC"))})
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar2.Close())
        End Using
    End Sub

End Class
