Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Goods documents and orders beyond their save: the exchange rates the invoices' currency rests on, the
' deletes of orders and their lines, the documents made from an order. Each job is run from MainForm's ribbon click
' against the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1), and the program's own reload reads
' the result back.
Public Class JobsDokumenti2Tests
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

    ' What the orders start from and the program has no save of (SkladForm only lists the warehouses): a
    ' wholesale (1), a retail (2) and a production (3) warehouse with the signed-in user's right on each, the
    ' tariff and a unit; written as the server's seed (rows only). The company's record is the server's own.
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsDokumenti2_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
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
             {New Object() {1, "Veleprodaja centar", 1, 1}, New Object() {2, "Prodavnica 1", 2, 1}, New Object() {3, "Pogon proizvodnje", 3, 1}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             {New Object() {1, GetUser.UserID, 1, 4}, New Object() {2, GetUser.UserID, 2, 4}, New Object() {3, GetUser.UserID, 3, 4}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        ' The articles' prices in the warehouses, which the calculations leave there.
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE"},
             {New Object() {1, "A1", "8", "10", "11.70", "true", "true"}, New Object() {1, "A2", "4", "5", "5.85", "true", "true"}, New Object() {2, "A1", "8", "10", "11.70", "true", "true"}, New Object() {3, "A1", "8", "10", "11.70", "true", "true"}, New Object() {3, "A2", "4", "5", "5.85", "true", "true"}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", 17, 1}})
        ' Two ways of payment (the order's header names one; a storno starts from the kind's default, NP_TIP 0 cash, 3 transfer).
        pisi("NaciniPlacanja", "tblNaciniPlacanja", {"NP_ID", "NP_NAZIV", "NP_AKTIVNO", "NP_TIP"}, {New Object() {1, "Gotovina", 1, 0}, New Object() {2, "Virman", 1, 3}})
        ' Two exchange rates the server keeps.
        pisi("KursnaLista", "tblKursnaLista", {"KL_ID", "KL_VALUTA", "KL_DATUMOD", "KL_KURS"},
             {New Object() {1, "EUR", "2026-01-01T00:00:00", "1.95583"}, New Object() {2, "USD", "2026-01-01T00:00:00", "1.8"}})
        Return folder
    End Function

    ' The buyer, the buyers' account and the two articles, saved through the program's own code-list saves.
    Friend Shared Sub Sifre()
        OsvjeziMojaFirma(gFirmaGUID)
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classObrJed.QueueObrJed(1)
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        classKonta.QueueKonta(1)
        Dim k = classKonta.cacheKonta.NewRow()
        k("K_KONTO") = "2110" : k("K_OPISKONTA") = "Kupci u zemlji" : k("K_TIPKONTA") = "152"
        classKonta.Snimi(True, k)
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "K1" : p("P_NAZIV") = "Kupac d.o.o." : p("P_TIP") = 254 : p("P_Aktivno") = 1
        Dim cp As New classPartneri()
        cp.SnimiAsync(True, p)
        classArtikal.QueueArtikli(1)
        For Each a In {({"A1", "Mlijeko", "l"}), ({"A2", "Hljeb", "kom"})}
            Dim r = classArtikal.cacheArtikli.NewRow()
            r("ART_SIFRA") = a(0) : r("ART_NAZIV") = a(1) : r("ART_JM") = a(2) : r("ART_GRUPA") = 1 : r("ART_TARIFA") = "E" : r("ART_VRSTA") = 0 : r("ART_AKTIVNO") = True
            Using c As New classArtikal
                c.Snimi(r)
            End Using
        Next
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("K1") IsNot Nothing
                               End Function))
        classKonta.QueueKonta(1)
        classTarife.QueueTarife(1)
        classArtikal.QueueArtikli(1)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Friend Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated).
    Friend Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Boolean
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
        Return Not e.Cancel
    End Function

    ''' <summary>Runs the call, answers each message box it opens (yes to a question, else closes it) and gives their texts.</summary>
    Friend Shared Function Tekstovi(ByVal poziv As Action) As List(Of String)
        Dim lista As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   lista.Add(String.Join(" | ", m.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(m)))))
                                   Dim da = Dugmad(m).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return lista
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    Friend Shared Function Kupaca(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As RMNarudzbeKupacaForm
        Dim nar = Otvori(Of RMNarudzbeKupacaForm)(f, strana, komanda)
        Dim h = nar.Handle
        Ucitana(nar)
        Assert.True(SacekajDok(Function() nar.GCZag.DataSource IsNot Nothing AndAlso nar.cboNacinPlacanja.Properties.Items.Count > 0))
        Return nar
    End Function

    Friend Shared Sub KlikStavke(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, New Object() {Nothing})
    End Sub

    Friend Shared Sub Tipka(ByVal view As DevExpress.XtraGrid.Views.Base.BaseView, ByVal tipka As Keys)
        GetType(DevExpress.XtraGrid.Views.Base.BaseView).GetMethod("OnHostKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy) _
            .Invoke(view, New Object() {New KeyEventArgs(tipka)})
    End Sub

    ' The rates' import (SIFKursneListe -> KursnaListaForm, Import): the local cache has lost its rates; the import's
    ' answer ends without a fault and its refresh reads back the rates the server keeps. The invoice's header offers the
    ' currencies and starts on the firm's own.
    <Fact>
    Public Sub RatesImportReadsBackTheKeptRatesAndTheInvoiceOffersTheCurrencies()
        Sifre()
        classKursnaLista.QueueKursnaLista(1)
        Assert.Equal(2, classKursnaLista.cacheKursnaLista.Rows.Count)
        classKursnaLista.cacheKursnaLista.Rows.Clear()
        classKursnaLista.cacheKursnaLista.AcceptChanges()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of KursnaListaForm)(f, f.rpSIF, f.SIFKursneListe)
            Ucitana(k)
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              Klik(k.btnImport)
                                              Assert.True(SacekajDok(Function() classKursnaLista.cacheKursnaLista.Rows.Count = 2))
                                          End Sub))
            Assert.Equal(1.95583D, classKursnaLista.GetKursNaDatumLINQ("EUR", Today))
            Assert.Equal(1.8D, classKursnaLista.GetKursNaDatumLINQ("USD", Today))
            k.Close()
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
            Dim valute = CType(fak.LookUpValuta.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("VALUTA"))).ToList()
            Assert.Contains("EUR", valute)
            Assert.Contains("KM", valute)
            Klik(fak.btnNovoZaglavlje)
            Assert.Equal("KM", fak.LookUpValuta.EditValue)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' A customer order of K1 on the VP page with two lines (A1 x 2, A2 x 3), saved through the order screen; gives its id.
    Friend Shared Function Narudzba() As Integer
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Klik(nar.btnNovoZaglavlje)
            Unesi(nar.txtKupac, "K1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            Dim id = CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID))
            For Each s In {({"A1", 2D}), ({"A2", 3D})}
                Klik(nar.btnNovaStavka)
                Assert.True(Unesi(nar.txtSifra, CStr(s(0))))
                nar.ceKolicina.EditValue = s(1)
                Unesi(nar.ceKolicina, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
            ZatvoriPoruke(Sub() nar.Close())
            Return id
        End Using
    End Function

    ' Deletes of a customer order (VP page): Delete on the lines' grid deletes the focused line after the question, on
    ' the headers' grid the order; a new screen reads back one line, then no order.
    <Fact>
    Public Sub CustomerOrderDeletesALineThenTheOrder()
        Sifre()
        Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Dim a2 = Enumerable.Range(0, 2).First(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA)) = "A2")
            nar.GVSta.ClearSelection()
            nar.GVSta.FocusedRowHandle = a2
            nar.GVSta.SelectRow(a2)
            Assert.Single(Tekstovi(Sub() Tipka(nar.GVSta, Keys.Delete)))
            Assert.Equal(1, nar.GVSta.RowCount)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 1))
            Sacekaj(5)
            Assert.Equal(1, nar.GVSta.RowCount)
            Assert.Equal("A1", nar.GVSta.GetRowCellValue(0, nar.colRMS_SIFRA))
            nar.GVZag.SelectRow(nar.GVZag.FocusedRowHandle)
            Assert.Single(Tekstovi(Sub() Tipka(nar.GVZag, Keys.Delete)))
            Assert.Equal(0, nar.GVZag.RowCount)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Sacekaj(10)
            Assert.Equal(0, nar.GVZag.RowCount)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' An invoice and a pro-forma made from a customer order (the order screen's services: Faktura, Predračun): the VP
    ' page's invoices and pro-formas each list one new document of K1, numbered 000001, whose lines go out with the
    ' order's quantities.
    <Fact>
    Public Sub InvoiceAndProFormaAreMadeFromACustomerOrder()
        Sifre()
        Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            For Each b In {nar.btnServisFaktura, nar.btnServisPredracun, nar.btnServisPrijenosnica}
                Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(b)))
            Next
            ZatvoriPoruke(Sub() nar.Close())
            For Each stavka In {f.btnVPFakture, f.btnVPPredracuni}
                Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, stavka)
                h = fak.Handle
                Ucitana(fak)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
                Assert.Equal("K1", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_PARTNER))
                Assert.Equal("000001", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
                Dim stavke = Enumerable.Range(0, 2).OrderBy(Function(i) CStr(fak.GVSta.GetRowCellValue(i, fak.colRMS_SIFRA))).ToList()
                Assert.Equal({"A1", "A2"}, stavke.Select(Function(i) CStr(fak.GVSta.GetRowCellValue(i, fak.colRMS_SIFRA))).ToArray())
                Assert.Equal({2D, 3D}, stavke.Select(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZ))).ToArray())
                ZatvoriPoruke(Sub() fak.Close())
            Next
            Dim p = Otvori(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
            h = p.Handle
            Ucitana(p)
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 2))
            Assert.Equal(3D, CDec(p.GVSta.GetRowCellValue(p.GVSta.LocateByValue(0, p.colRMS_SIFRA, "A2"), "RMS_IZLAZ")))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' The invoices' service "delete all current invoices" (VP page): two invoices made from orders are listed; after the
    ' question the list is empty, and a new screen reads no invoice back.
    <Fact>
    Public Sub DeletingAllCurrentInvoicesEmptiesTheList()
        Sifre()
        Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            For i = 1 To 2
                Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(nar.btnServisFaktura)))
            Next
            ZatvoriPoruke(Sub() nar.Close())
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2))
            Assert.Single(Tekstovi(Sub() KlikStavke(fak.btnBrisiSVETekuceFakture)))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 0))
            ' The screen reads its (now empty) lists again before it is closed.
            Sacekaj(10)
            ZatvoriPoruke(Sub() fak.Close())
            fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
            Sacekaj(5)
            Assert.Equal(0, fak.GVZag.RowCount)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' The customer order's warehouse order (print menu, "Nalog skladištu"): its report opens in a preview with the
    ' order's two lines, their quantities and the articles' stock in the warehouse (an invoice made from the order took
    ' A1 2 and A2 3 out).
    <Fact>
    Public Sub CustomerOrdersWarehouseOrderPrintsItsLinesWithTheStock()
        Sifre()
        Dim id = Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(nar.btnServisFaktura)))
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(nar.btnNalogSkladistu)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        ' The report's data, as the print made it.
        Dim rpt As New RMNalogSkladistu("", id, "0", "0", "0", "0", "dbo.tblRMSta.RMS_ID ASC", False, True, 1)
        Dim t = CType(rpt.DataSource, DataSet).Tables("Garancija")
        Assert.Equal({"A1|2|-2", "A2|3|-3"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("ST1") & "|" & CDec(r("BR2")) & "|" & CDec(r("BR1"))).OrderBy(Function(x) x).ToArray())
    End Sub

    ' An invoice's delivery note (the invoice's print window, kind "otpremnica"): for an invoice made from an order, its
    ' report opens in a preview with the invoice's two lines and their quantities.
    <Fact>
    Public Sub InvoicesDeliveryNotePrintsItsLines()
        Sifre()
        Narudzba()
        Dim id As Integer
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(nar.btnServisFaktura)))
            ZatvoriPoruke(Sub() nar.Close())
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
            id = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
            Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
            p.rgVrstaDokumenta.EditValue = CShort(5)
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnPrint)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            p.Close()
            ZatvoriPoruke(Sub() fak.Close())
        End Using
        ' The report's data, as the print made it.
        Dim rpt As New RMOtpremnica("", id)
        Dim t = CType(rpt.DataSource, DataSet).Tables("Garancija")
        Assert.Equal({"A1|2", "A2|3"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("ST1") & "|" & CDec(r("BR1"))).OrderBy(Function(x) x).ToArray())
    End Sub

    ' The customer orders' wizard (the order screen's "new header by wizard"): a buyer, the page's warehouse and two codes
    ' with quantities make an order; the screen's list shows it with both lines.
    <Fact>
    Public Sub CustomerOrderWizardMakesAnOrderWithTwoLines()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            KlikStavke(nar.btnNovoZagWizard)
            Dim w = f.MdiChildren.OfType(Of RMNarudzbeKupacaWizard)().Single()
            h = w.Handle
            Ucitana(w)
            ' Without codes nothing is made.
            w.txtKupac.Text = "K1"
            w.lueSkladiste.EditValue = CShort(1)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(w.btnKreiraj)))
            w.dtStavke.Rows(0).ItemArray = {"A1", 4D}
            w.dtStavke.Rows(1).ItemArray = {"A2", 5D}
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnKreiraj)))
            ' The wizard closes and the screen's headers are read again.
            Assert.DoesNotContain(w, f.MdiChildren)
            SacekajDok(Function() nar.GVZag.RowCount = 1)
            Assert.Equal(1, nar.GVZag.RowCount)
            Sacekaj(5)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal("K1", nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_PARTNER))
            Assert.Equal(4D, CDec(nar.GVSta.GetRowCellValue(nar.GVSta.LocateByValue(0, nar.colRMS_SIFRA, "A1"), nar.colRMS_ULAZ)))
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' A work order's material lines (PRO page): an order for A1 10 and A2 5 made as its screen makes it (the product
    ' dialog driven as JobsProizvodnjaTests drives it); a material line without its code is refused; A2 8 for the first
    ' product and A1 2 for the second save and get ids; a new screen lists both lines of the order.
    <Fact>
    Public Sub WorkOrderSavesTwoMaterialLinesForItsProducts()
        Sifre()
        Dim staro = {GL_PRO, GL_ROBNO}
        GL_PRO = 1 : GL_ROBNO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
                Ucitana(r)
                Assert.True(JobsProizvodnjaTests.Ucitan(r))
                ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
                r.LookUpSkladistaNa.EditValue = 3S
                For Each p In {({"A1", 10D}), ({"A2", 5D})}
                    Assert.Equal(1, JobsProizvodnjaTests.Proizvodi(Sub() Klik(r.btnNoviArtikal), CStr(p(0)), CDec(p(1))))
                Next
                r.txtBroj.Text = "1"
                Assert.True(JobsProizvodnjaTests.Ucitan(r))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
                Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
                Assert.True(SacekajDok(Function() r.LookUpZaSifru.Properties.DataSource IsNot Nothing AndAlso CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 2))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnNovaStavka)))
                r.LookUpZaSifru.ItemIndex = 0
                r.ceKolicina.EditValue = 8D
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
                For Each m In {({"A2", 8D, 0}), ({"A1", 2D, 1})}
                    r.LookUpZaSifru.ItemIndex = CInt(m(2))
                    Assert.True(Unesi(r.txtSifra, CStr(m(0))))
                    r.ceKolicina.EditValue = m(1)
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
                Next
                Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, r.colRMS_ID)) > 0)))
                ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
                Sacekaj(5)
                ZatvoriPoruke(Sub() r.Close())
            End Using
            Using f As New MainForm
                Dim h = f.Handle
                Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
                Ucitana(r)
                Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso r.GVSta.RowCount = 2))
                Assert.Equal(8D, CDec(r.GVSta.GetRowCellValue(r.GVSta.LocateByValue(0, r.colRMS_SIFRA, "A2"), "RMS_IZLAZ")))
                Assert.Equal(2D, CDec(r.GVSta.GetRowCellValue(r.GVSta.LocateByValue(0, r.colRMS_SIFRA, "A1"), "RMS_IZLAZ")))
                Sacekaj(5)
                ZatvoriPoruke(Sub() r.Close())
            End Using
        Finally
            GL_PRO = staro(0) : GL_ROBNO = staro(1)
        End Try
    End Sub

    ' Events: the service invoices' list menu item for the automatic invoices opens their overview as a
    ' screen of the main window, as FaktureForm's same item does.
    <Fact>
    Public Sub EventsServiceInvoicesAutomaticInvoicesMenuOpensTheirOverview()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = Otvori(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            h = s.Handle
            Ucitana(s)
            s.cm_autoFakture.PerformClick()
            Dim a = f.MdiChildren.OfType(Of AutoFakturePregledForm)().Single()
            a.Close()
            ZatvoriPoruke(Sub() s.Close())
        End Using
    End Sub

    ' The invoices' services copy and storno (list menu: cm_kopiranje, cm_KreirajStornoDok) of an invoice made from an
    ' order (A1 2, A2 3): each makes a new invoice with the next number, focused, whose lines are the original's (5
    ' out), for the storno with the opposite sign (-5); a new screen lists the three invoices.
    <Fact>
    Public Sub InvoiceCopyAndStornoMakeNewInvoicesWithItsLines()
        Sifre()
        Narudzba()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(nar.btnServisFaktura)))
            ZatvoriPoruke(Sub() nar.Close())
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
            Dim izlaz = Function() Enumerable.Range(0, fak.GVSta.RowCount).Sum(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZ)))
            Dim n = 1
            For Each par In {Tuple.Create(fak.cm_kopiranje, 5D), Tuple.Create(fak.cm_KreirajStornoDok, -5D)}
                fak.GVZag.FocusedRowHandle = fak.GVZag.LocateByValue(0, fak.colRMZ_DOK, "000001")
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso izlaz() = 5D))
                Assert.Equal(0, ZatvoriPoruke(Sub() par.Item1.PerformClick()))
                n += 1
                Assert.Equal(n, fak.GVZag.RowCount)
                Assert.Equal(CInt(n).ToString("000000"), fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
                ' The new invoice's lines, as the screen reads them when it is focused again.
                Dim novi = fak.GVZag.FocusedRowHandle
                fak.GVZag.FocusedRowHandle = fak.GVZag.LocateByValue(0, fak.colRMZ_DOK, "000001")
                Sacekaj(5)
                fak.GVZag.FocusedRowHandle = novi
                SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso izlaz() = par.Item2)
                Assert.Equal("2|" & par.Item2, fak.GVSta.RowCount & "|" & izlaz())
            Next
            Sacekaj(5)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 3))
            Sacekaj(5)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' The delivery note (RMOtpremnica) of a document without lines (a customer order of K1 saved with its header only):
    ' the report is made, with no lines.
    <Fact>
    Public Sub DeliveryNoteOfADocumentWithoutLinesIsMade()
        Sifre()
        Dim id As Integer
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Klik(nar.btnNovoZaglavlje)
            Unesi(nar.txtKupac, "K1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            id = CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID))
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Dim rpt As New RMOtpremnica("", id)
        Assert.Equal(0, CType(rpt.DataSource, DataSet).Tables("Garancija").Rows.Count)
    End Sub

    ' An invoice's delivery note with purchase prices (the print window's invoice variant, RMOtpremnica with Custa): each
    ' line's value column is its quantity times its purchase price, and its name gets no packaging suffix.
    <Fact>
    Public Sub InvoicesDeliveryNoteWithPurchasePricesShowsTheLinesValues()
        Sifre()
        Narudzba()
        Dim id As Integer
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
            Assert.Equal(0, ZatvoriPoruke(Sub() KlikStavke(nar.btnServisFaktura)))
            ZatvoriPoruke(Sub() nar.Close())
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
            id = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
        Dim rpt As New RMOtpremnica("", id, Custa:=True)
        Dim t = CType(rpt.DataSource, DataSet).Tables("Garancija")
        Assert.Equal(2, t.Rows.Count)
        For Each r As DataRow In t.Rows
            Assert.DoesNotContain("pk:", CStr(r("ST3")))
            Assert.Equal(CDec(r("BR1")) * CDec(r("NC")), CDec(r("BR2")))
        Next
    End Sub

End Class
