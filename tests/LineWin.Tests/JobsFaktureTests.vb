Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The invoice screen (FaktureForm) as the VP, MP and PRO pages open it: the ribbon click of MainForm opens the
' screen, the screen takes a header and two lines and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsFaktureTests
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

    ' What the invoices start from and the program has no save of (SkladForm only lists the warehouses): a
    ' wholesale (1), a retail (2) and a production (3) warehouse with the signed-in user's right on each, the
    ' tariff and a unit; written as the server's seed (rows only). The company's record is the server's own.
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsFakture_" & Guid.NewGuid().ToString("N"))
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
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO"},
             {New Object() {1, "A1", "8", "10", "11.70", "true"}, New Object() {1, "A2", "4", "5", "5.85", "true"}, New Object() {2, "A1", "8", "10", "11.70", "true"}, New Object() {3, "A1", "8", "10", "11.70", "true"}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", 17, 1}})
        Return folder
    End Function

    ' The buyer, the buyers' account and the two articles, saved through the program's own code-list saves.
    Private Shared Sub Sifre()
        OsvjeziMojaFirma(gFirmaGUID)
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classObrJed.QueueObrJed(1)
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
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated).
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Boolean
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
        Return Not e.Cancel
    End Function

    ''' <summary>Runs the call, answers each message box it opens (yes to a question, else closes it) and gives their texts.</summary>
    Private Shared Function Tekstovi(ByVal poziv As Action) As List(Of String)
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

    Private Shared Function Otvorena(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As FaktureForm
        Dim fak = Otvori(Of FaktureForm)(f, strana, komanda)
        ' Its window, as a shown main window makes it (the service answers come back to it through Invoke).
        Dim h = fak.Handle
        Ucitana(fak)
        Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
        Return fak
    End Function

    ' A wholesale invoice from the VP page: the new invoice gets the first number, a header without buyer is refused, the header with buyer and account
    ' is saved, a line without article is refused, two lines are saved (the warehouse has no stock of them, so the
    ' screen asks whether to sell over the stock: yes); a new screen reads the header and the lines back with their
    ' amounts, and the print opens the invoice's print window.
    <Fact>
    Public Sub WholesaleInvoiceSavesAHeaderAndTwoLinesAndReadsThemBack()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Dim id As Integer
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvorena(f, f.rpVP, f.btnVPFakture)
                Assert.Equal("1", fak.TLV.FocusedNode.GetDisplayText(fak.tlvSKL_ID))
                Klik(fak.btnNovoZaglavlje)
                Assert.Equal("000001", fak.txtBroj.Text)
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.Equal(0, fak.GVZag.RowCount)
                Assert.Equal(1, ZatvoriPoruke(Sub() Unesi(fak.txtKupac, "K1")))
                Unesi(fak.txtKontoPar, "2110")
                Unesi(fak.txtObrJed, "1")
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
                id = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
                Klik(fak.btnNovaStavka)
                fak.ceKolicina.EditValue = 2D
                fak.ceVPC.EditValue = 10D
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(fak.btnSnimiSta)))
                Dim ukupno As New List(Of String)
                For Each s In {({"A1", 2D, 10D}), ({"A2", 3D, 5D})}
                    Assert.True(Unesi(fak.txtSifra, CStr(s(0))))
                    ' The article's stock comes from the server (none here).
                    Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                    fak.ceKolicina.EditValue = s(1)
                    Unesi(fak.ceKolicina, CStr(s(1)))
                    fak.ceVPC.EditValue = s(2)
                    Unesi(fak.ceVPC, CStr(s(2)))
                    ukupno.Add(fak.lblUkupnoFakturaBez.Text)
                    Dim pitanja = Tekstovi(Sub() Klik(fak.btnSnimiSta))
                    Assert.StartsWith(LR(1504, -1), Assert.Single(pitanja))
                Next
                ' The running total without tax while each line was in the editors: the lines saved before and the one entered.
                Assert.Equal({FormatNumber(20, 2), FormatNumber(35, 2)}, ukupno.ToArray())
                ' The lines get the server's ids.
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
                Klik(fak.btnOtkaziSta)
                Sacekaj(10)
                ZatvoriPoruke(Sub() fak.Close())
            End Using
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvorena(f, f.rpVP, f.btnVPFakture)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
                Assert.Equal("K1", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_PARTNER))
                Assert.Equal("000001", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                Dim stavke = Enumerable.Range(0, 2).OrderBy(Function(i) CStr(fak.GVSta.GetRowCellValue(i, fak.colRMS_SIFRA))).ToList()
                Assert.Equal({"A1", "A2"}, stavke.Select(Function(i) CStr(fak.GVSta.GetRowCellValue(i, fak.colRMS_SIFRA))).ToArray())
                Assert.Equal({2D, 3D}, stavke.Select(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZ))).ToArray())
                Assert.Equal(35D, stavke.Sum(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZVPV))))
                ' With the tariff E (17 %): 23.40 + 17.55.
                Assert.Equal(40.95D, stavke.Sum(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_IZLAZMPV))))
                ' The lines exported to Excel by their codes (the export menu's item).
                GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fak.btnExportExcelSifra, New Object() {Nothing})
                Dim x = Application.OpenForms.OfType(Of ExportToExcelForm)().Single()
                Assert.Equal({"A1|2", "A2|3"}, x.inDT.Rows.Cast(Of DataRow)().Select(Function(r) r("ŠIFRA") & "|" & CDec(r("KOLIČINA"))).OrderBy(Function(t) t).ToArray())
                x.Close()
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
                Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                Assert.Equal(id, p.myFazID)
                p.Close()
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' The other pages' items open the same screen with another kind: each shows the warehouses of its page (wholesale
    ' 1, retail 2, production 3) and is titled as invoices or pro-formas.
    <Fact>
    Public Sub EachPagesInvoiceItemOpensItsKindOnItsPagesWarehouse()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPPredracuni), "1", LR(76, -1)), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPFakture), "2", LR(75, -1)),
                                 Tuple.Create(CObj(f.rpMP), CObj(f.btnMPPredracuni), "2", LR(76, -1)), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROFakture), "3", LR(75, -1)),
                                 Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPredracuni), "3", LR(76, -1))}
                    Dim fak = Otvorena(f, par.Item1, par.Item2)
                    Assert.Equal(par.Item3, fak.TLV.FocusedNode.GetDisplayText(fak.tlvSKL_ID))
                    Assert.Equal(par.Item4, fak.Text)
                    ZatvoriPoruke(Sub() fak.Close())
                Next
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' Events: the invoice list's context menu item for the automatic invoices opens their overview as a
    ' screen of the main window, as the main window's own item does.
    <Fact>
    Public Sub EventsAutomaticInvoicesMenuOpensTheirOverview()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Otvorena(f, f.rpVP, f.btnVPFakture)
            fak.cm_autoFakture.PerformClick()
            Dim a = f.MdiChildren.OfType(Of AutoFakturePregledForm)().Single()
            a.Close()
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' A buyer typed on a new invoice whose company account is not in the chart: the account picker opens; cancelling it
    ' leaves the buyer taken and the account empty (the buyer's check calls the account's with no event to cancel).
    <Fact>
    Public Sub BuyerWhoseAccountIsNotInTheChartKeepsTheBuyerWhenThePickerIsCancelled()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvorena(f, f.rpVP, f.btnVPFakture)
                Klik(fak.btnNovoZaglavlje)
                GetFirma.KontoKupacBHPravno = "2999" : GetFirma.KontoKupacSTPravno = "2999"
                Dim ok = False
                Assert.Equal(1, ZatvoriPoruke(Sub() ok = Unesi(fak.txtKupac, "K1")))
                Assert.True(ok)
                Assert.Equal({"K1", ""}, {fak.txtKupac.Text, fak.txtKontoPar.Text})
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
            OsvjeziMojaFirma(gFirmaGUID)
        End Try
    End Sub

End Class
