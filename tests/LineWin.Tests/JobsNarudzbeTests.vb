Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The order screens of the VP, MP and PRO pages: customer orders (RMNarudzbeKupacaForm) and supplier orders
' (NarudzbeDobavForm), opened by MainForm's ribbon click, given a header and two lines and once a mistake their code
' checks; the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved and the
' program's own reload reads it back.
Public Class JobsNarudzbeTests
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
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsNarudzbe_" & Guid.NewGuid().ToString("N"))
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
             {New Object() {1, "A1", "8", "10", "11.70", "true", "true"}, New Object() {1, "A2", "4", "5", "5.85", "true", "true"}, New Object() {2, "A1", "8", "10", "11.70", "true", "true"}, New Object() {3, "A1", "8", "10", "11.70", "true", "true"}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", 17, 1}})
        ' Two ways of payment (the order's header names one).
        pisi("NaciniPlacanja", "tblNaciniPlacanja", {"NP_ID", "NP_NAZIV", "NP_AKTIVNO"}, {New Object() {1, "Gotovina", 1}, New Object() {2, "Virman", 1}})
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

    ' A customer order from the VP page: a header without buyer is refused, the header with the buyer is saved, a line
    ' without article is refused, two lines (A1 x 2, A2 x 3) are saved; a new screen reads the header and the lines back and prints the order.
    <Fact>
    Public Sub CustomerOrderSavesAHeaderAndTwoLinesAndReadsThemBack()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.Equal("1", nar.TLV.FocusedNode.GetDisplayText(nar.tlvSKL_ID))
            Klik(nar.btnNovoZaglavlje)
            Assert.NotEqual("", nar.txtBroj.Text)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.Equal(0, nar.GVZag.RowCount)
            Unesi(nar.txtKupac, "K1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            ' A line without article is refused.
            Klik(nar.btnNovaStavka)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            For Each s In {({"A1", 2D}), ({"A2", 3D})}
                Klik(nar.btnNovaStavka)
                Assert.True(Unesi(nar.txtSifra, CStr(s(0))))
                nar.ceKolicina.EditValue = s(1)
                Unesi(nar.ceKolicina, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1))
            Assert.Equal("K1", nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_PARTNER))
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2))
            Dim stavke = Enumerable.Range(0, 2).OrderBy(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA))).ToList()
            Assert.Equal({"A1", "A2"}, stavke.Select(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA))).ToArray())
            Assert.Equal({2D, 3D}, stavke.Select(Function(i) CDec(nar.GVSta.GetRowCellValue(i, nar.colRMS_ULAZ))).ToArray())
            ' The print: the order's report in a preview.
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnPrint)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The other pages' customer-order items open the same screen on their page's warehouses (retail 2, production 3)
    ' and titled for their page.
    <Fact>
    Public Sub EachPagesCustomerOrderItemOpensItsPagesWarehouse()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPNarudzbeKupaca), "1", LR(78) & "-" & LR(73)), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPNarudzbeKupaca), "2", LR(78) & "-" & LR(86)),
                                 Tuple.Create(CObj(f.rpPRO), CObj(f.btnPRONarudzbeKupaca), "3", LR(78) & "-" & LR(88))}
                    Dim nar = Kupaca(f, par.Item1, par.Item2)
                    Assert.Equal(par.Item3, nar.TLV.FocusedNode.GetDisplayText(nar.tlvSKL_ID))
                    Assert.Equal(par.Item4, nar.Text)
                    ZatvoriPoruke(Sub() nar.Close())
                Next
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    Friend Shared Function Dobavljaca(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As NarudzbeDobavForm
        Dim nar = Otvori(Of NarudzbeDobavForm)(f, strana, komanda)
        Dim h = nar.Handle
        Ucitana(nar)
        Assert.True(SacekajDok(Function() nar.GCZag.DataSource IsNot Nothing))
        Return nar
    End Function

    ' A supplier order from the VP page: the new order gets the first number, a header without supplier is refused,
    ' the header with the supplier and the page's warehouse is saved, a line without article is refused, two lines (A1 x 4, A2 x 6 ordered) are saved; a
    ' new screen reads the header and the lines back and prints the order.
    <Fact>
    Public Sub SupplierOrderSavesAHeaderAndTwoLinesAndReadsThemBack()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
            Klik(nar.btnNovoZaglavlje)
            Assert.Equal("000001", nar.txtBroj.Text)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.Equal(0, nar.GVZag.RowCount)
            Unesi(nar.txtDobavljac, "K1")
            nar.LookUpSkladista.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            ' A line without article is refused.
            Klik(nar.btnNovaStavka)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            For Each s In {({"A1", 4D}), ({"A2", 6D})}
                Klik(nar.btnNovaStavka)
                Assert.True(Unesi(nar.txtSifra, CStr(s(0))))
                nar.ceKolicina.EditValue = s(1)
                Unesi(nar.ceKolicina, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
            ZatvoriPoruke(Sub() nar.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1))
            Assert.Equal("K1", nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_PARTNER))
            Assert.Equal(1, CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_SKLADISTE)))
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2))
            Dim stavke = Enumerable.Range(0, 2).OrderBy(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA))).ToList()
            Assert.Equal({"A1", "A2"}, stavke.Select(Function(i) CStr(nar.GVSta.GetRowCellValue(i, nar.colRMS_SIFRA))).ToArray())
            Assert.Equal({4D, 6D}, stavke.Select(Function(i) CDec(nar.GVSta.GetRowCellValue(i, nar.colRMS_POS_UDIOZAVODA))).ToArray())
            ' The print: the order's report in a preview.
            Dim prije = Application.OpenForms.Count
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnPrint)))
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' The supplier-order items of the VP, MP and PRO pages open the same screen; the page's kind of warehouse sets
    ' which warehouses the header offers (wholesale 1, retail 2, production 3).
    <Fact>
    Public Sub EachPagesSupplierOrderItemOffersItsPagesWarehouses()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPNaruzbeDobavljaca), 1), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPNaruzbeDobavljaca), 2),
                                 Tuple.Create(CObj(f.rpPRO), CObj(f.btnPRONarudzbeDobavljaca), 3)}
                    Dim nar = Dobavljaca(f, par.Item1, par.Item2)
                    Dim skladista = CType(nar.LookUpSkladista.Properties.DataSource, DataTable)
                    Assert.Equal({par.Item3}, skladista.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SKL_ID"))).ToArray())
                    ZatvoriPoruke(Sub() nar.Close())
                Next
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' A VP customer order with the line A1 x 2: a new line entered as the same article by its name ("-Mlijeko") is
    ' asked about as a duplicate, as the typed code would be.
    <Fact>
    Public Sub CustomerOrderAsksAboutTheSameArticleEnteredByItsName()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Klik(nar.btnNovoZaglavlje)
            Unesi(nar.txtKupac, "K1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            Klik(nar.btnNovaStavka)
            Assert.True(Unesi(nar.txtSifra, "A1"))
            nar.ceKolicina.EditValue = 2D
            Unesi(nar.ceKolicina, "2")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
            Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 1))
            Klik(nar.btnNovaStavka)
            Dim poruke = Tekstovi(Sub() Unesi(nar.txtSifra, "-Mlijeko"))
            Assert.Single(poruke)
            Assert.Contains(LR(1502, -1), poruke(0))
            Assert.Equal("A1", nar.txtSifra.Text)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

    ' A VP customer order saved: with the focus on its warehouse's group row (no order there) no new line is started.
    <Fact>
    Public Sub CustomerOrderStartsNoLineOnTheWarehousesGroupRow()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim nar = Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
            Klik(nar.btnNovoZaglavlje)
            Unesi(nar.txtKupac, "K1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
            Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
            Assert.True(nar.GVZag.IsGroupRow(-1))
            nar.GVZag.FocusedRowHandle = -1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnNovaStavka)))
            ' The line's entry (Esc cancels the line) is not opened.
            Assert.NotSame(nar.btnOtkaziSta, nar.CancelButton)
            ZatvoriPoruke(Sub() nar.Close())
        End Using
    End Sub

End Class
