Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the SIF page that need other code lists first (articles, tariffs, vouchers) as the program runs them: the
' ribbon click of MainForm opens the screen, the screen takes two new items and once a mistake its code checks, and the
' stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload
' reads it back. The groups, tariffs and partners they name are saved through the program's own client saves; the
' warehouses come with the server's data (the program has no save of a warehouse).
Public Class JobsArtikliTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly glavne As New List(Of MainForm)

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In glavne
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server.Stop()
    End Sub

    ''' <summary>The company's warehouses (two active, one not) with the signed-in user's rights on them, a seed folder of the test's own.</summary>
    Private Shared Function Skladista() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "LineWin.Tests.Artikli_" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(folder)
        Dim sklad As New Text.StringBuilder("<Sklad>")
        Dim prava As New Text.StringBuilder("<SkladUserRights>")
        For Each s In {({"1", "Veleprodaja centar", "1", "true"}), ({"2", "Prodavnica 1", "2", "true"}), ({"3", "Veleprodaja stara", "1", "false"})}
            sklad.AppendFormat("<tblSklad><SKL_ID>{0}</SKL_ID><SKL_NAZIV>{1}</SKL_NAZIV><SKL_VRSTA_SKLADISTA>{2}</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>{3}</SKL_AKTIVNO><SKH_OBRJED></SKH_OBRJED></tblSklad>", s(0), s(1), s(2), s(3))
            prava.AppendFormat("<tblSkladUserRights><SUR_ID>{0}</SUR_ID><SUR_USERID>{1}</SUR_USERID><SUR_SKLADISTE>{0}</SUR_SKLADISTE><SUR_VRSTAPRAVA>3</SUR_VRSTAPRAVA></tblSkladUserRights>", s(0), GetUser.UserID)
        Next
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), sklad.Append("</Sklad>").ToString())
        File.WriteAllText(Path.Combine(folder, "SkladUserRights.xml"), prava.Append("</SkladUserRights>").ToString())
        Return folder
    End Function

    ''' <summary>The main window as the program starts it for the signed-in user; the screens it opens load once it is shown.</summary>
    Private Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        glavne.Add(f)
        ZatvoriPoruke(Sub() f.Show())
        Sacekaj(10)
        Return f
    End Function

    ''' <summary>Clicks a command of the SIF page (its top menu) by caption and gives the screen it opened.</summary>
    Private Shared Function OtvoriSif(Of T As Form)(ByVal f As MainForm, ByVal komanda As Object) As T
        Dim stranica = CType(f.RibonAplikacije, MenuStrip).Items.OfType(Of ToolStripMenuItem)().First(Function(m) m.Text = f.rpSIF.Text)
        Dim sve = stranica.DropDownItems.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripItem)())
        sve.First(Function(i) i.Text = komanda.Caption).PerformClick()
        Return f.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>Two tariffs, as TarifeForm saves them (classTarife.Snimi).</summary>
    Private Shared Sub Tarife()
        classTarife.QueueTarife(1)
        For Each t In {({"E", "PDV 17%", 17D}), ({"A", "Oslobodjeno", 0D})}
            Dim r = classTarife.cacheTarife.NewRow()
            r("TAR_BROJ") = t(0) : r("TAR_NAZIV") = t(1) : r("TAR_POSTO") = t(2) : r("TAR_Aktivno") = 1
            classTarife.Snimi(True, r)
        Next
        Sacekaj(5)
        classTarife.QueueTarife(1)
    End Sub

    ''' <summary>Two article groups, as ArtikliKategorijeForm saves them (classArtikliKategorije.Snimi_Grupu).</summary>
    Private Shared Sub Grupe()
        classArtikliKategorije.QueueGrupeArtikala(1)
        For Each g In {({1, "Pice"}), ({2, "Hrana"})}
            Dim r = classArtikliKategorije.cacheGrupeArtikala.NewRow()
            r("AGP_ID") = g(0) : r("AGP_NAZIV") = g(1) : r("AGP_Aktivno") = True : r("AGP_MARZA") = 0D : r("AGP_LYONESS") = 0S
            Assert.True(classArtikliKategorije.Snimi_Grupu(True, r))
        Next
        classArtikliKategorije.QueueGrupeArtikala(1)
    End Sub

    <Fact>
    Public Sub ArtikliSavesTwoArticlesAnEditAndWarnsOfAnEmptyName()
        Tarife()
        Grupe()
        Using f = Glavna()
            classArtikal.QueueArtikli(1)
            classSklad.QueueSklad(1)
            classSklad.QueueSkladUserRights(1)
            classCjenovnik.QueueSkladCijene_Stream(1)
            Dim a = OtvoriSif(Of ArtikliForm)(f, f.SIFArtikli)
            For Each art In {({"A100", "Sok od jabuke", "l", 1, "E"}), ({"A200", "Hljeb bijeli", "kom", 2, "A"})}
                Klik(a.btnNovi)
                a.txtSifra.Text = art(0)
                a.txtNaziv.Text = art(1)
                a.txtJM.Text = art(2)
                a.LookUpGrupa.EditValue = art(3)
                a.LookUpTarifa.EditValue = art(4)
                Klik(a.btnPrintaj)
                Assert.True(SacekajDok(Function() a.GControl.Visible))
            Next
            Klik(a.btnNovi)
            a.txtSifra.Text = "A300"
            a.LookUpGrupa.EditValue = 1
            a.LookUpTarifa.EditValue = "E"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(a.btnPrintaj)))
            Klik(a.btnIzlaz)
            Assert.Equal(2, a.GView.RowCount)
            ' An edit of the first article's name, once its save has come back.
            Assert.True(SacekajDok(Function() classArtikal.cacheArtikli.Rows.Contains("A100") AndAlso classArtikal.cacheArtikli.Rows.Contains("A200")))
            a.GView.FocusedRowHandle = a.GView.LocateByValue(0, a.colART_SIFRA, "A100")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnIzmjeni)))
            Assert.Equal("Sok od jabuke", a.txtNaziv.Text)
            a.txtNaziv.Text = "Sok od jabuke 1 l"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnPrintaj)))
            Assert.True(SacekajDok(Function() a.GControl.Visible))
            Sacekaj()
            a.Close()
        End Using
        classArtikal.QueueArtikli(1)
        Dim art1 = classArtikal.cacheArtikli.Rows.Find("A100")
        Dim art2 = classArtikal.cacheArtikli.Rows.Find("A200")
        Assert.Equal("Sok od jabuke 1 l", art1("ART_NAZIV"))
        Assert.Equal("E", art1("ART_TARIFA"))
        Assert.Equal("Hljeb bijeli", art2("ART_NAZIV"))
        Assert.Equal("kom", art2("ART_JM"))
        Assert.Null(classArtikal.cacheArtikli.Rows.Find("A300"))
        ' A new article joins the active warehouses only (1 and 2).
        Assert.Equal({"1", "2"}, classCjenovnik.cacheSkladCijene.Select("SKC_SIFRA='A100'").Select(Function(r) Convert.ToString(r("SKC_SKLADISTE"))).OrderBy(Function(x) x).ToArray())
    End Sub

    <Fact>
    Public Sub TarifeSavesTwoRatesAndAnEdit()
        Using f = Glavna()
            classTarife.QueueTarife(1)
            Dim t = OtvoriSif(Of TarifeForm)(f, f.SIFTarife)
            For Each par In {({"E", "PDV 17%", 17D}), ({"K", "PDV 0%", 0D})}
                Klik(t.btnNovi)
                Dim red = CType(t.GCUredi.DataSource, DataTable).Rows(0)
                red("TAR_BROJ") = par(0)
                red("TAR_NAZIV") = par(1)
                red("TAR_POSTO") = par(2)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(t.btnSnimi)))
            Next
            Assert.Equal(2, t.GVLista.RowCount)
            ' An edit of the second rate's name.
            t.GVLista.FocusedRowHandle = t.GVLista.LocateByValue(0, "TAR_BROJ", "K")
            Klik(t.btnIzmjeni)
            CType(t.GCUredi.DataSource, DataTable).Rows(0)("TAR_NAZIV") = "Oslobodjeno PDV-a"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(t.btnSnimi)))
            Sacekaj()
            t.Close()
        End Using
        classTarife.QueueTarife(1)
        Assert.Equal("PDV 17%", classTarife.cacheTarife.Rows.Find("E")("TAR_NAZIV"))
        Assert.Equal("Oslobodjeno PDV-a", classTarife.cacheTarife.Rows.Find("K")("TAR_NAZIV"))
        Assert.Equal(0D, CDec(classTarife.cacheTarife.Rows.Find("K")("TAR_POSTO")))
    End Sub

    ''' <summary>A code typed into a field and the field left, as a person leaves it (its Validating and Validated).</summary>
    Private Shared Function Upisi(ByVal ctl As Control, ByVal tekst As String) As Boolean
        ctl.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
        Return Not e.Cancel
    End Function

    <Fact>
    Public Sub VauceriSavesAVoucherOfItsIssuerForTwoWarehousesAndWarnsOfAMissingIssuer()
        ' The issuer, as PartneriForm saves a partner (classPartneri.SnimiAsync).
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow()
        p("P_SIFRA") = "B01" : p("P_NAZIV") = "Bon centar d.o.o."
        Call New classPartneri().SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Count = 1
                               End Function))
        Using f = Glavna()
            classPartneri.QueuePartneri(1)
            classSklad.QueueSklad(1)
            classSklad.QueueSkladUserRights(1)
            Dim v = OtvoriSif(Of VauceriForm)(f, f.SIFVauceri)
            Assert.Equal(2, v.GViewSklad.RowCount)
            Klik(v.btnNovoZaglavlje)
            v.txtNaziv.Text = "Poklon bon 50"
            v.ceVrijednost.EditValue = 50D
            v.deVrijediOd.EditValue = New Date(2026, 1, 1)
            v.deVrijediDo.EditValue = New Date(2026, 12, 31)
            v.GViewSklad.SelectRow(0)
            v.GViewSklad.SelectRow(1)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(v.btnSnimiZag)))
            Assert.True(Upisi(v.txtIzdavac, "B01"))
            Assert.Equal("Bon centar d.o.o.", v.lbnIzdavac.Text)
            Klik(v.btnSnimiZag)
            Assert.True(SacekajDok(Function() v.GVZag.RowCount = 1 AndAlso CInt(v.GVZag.GetFocusedRowCellValue(v.colVZ_ID)) > 0))
            Klik(v.btnNovaStavka)
            For Each serBr In {"BON-0001", "BON-0002"}
                v.txtSerBr.Text = serBr
                v.ceKolicina.EditValue = 1D
                Klik(v.btnSnimiSta)
            Next
            Assert.True(SacekajDok(Function() v.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(v.GVSta.GetRowCellValue(i, v.colVS_ID)) > 0)))
            Klik(v.btnOtkaziSta)
            v.Close()
        End Using
        ' The screen opened again lists what the server kept.
        Using f = Glavna()
            Dim v = OtvoriSif(Of VauceriForm)(f, f.SIFVauceri)
            Assert.True(SacekajDok(Function() v.GVZag.RowCount = 1))
            Dim zag = CType(v.GCZag.DataSource, DataTable).Rows(0)
            Assert.Equal("Poklon bon 50", zag("VZ_NAZIV"))
            Assert.Equal("B01", zag("VZ_IZDAVACID"))
            Assert.Equal("1,2", zag("VZ_SKLADISTA"))
            Assert.Equal(50D, CDec(zag("VZ_VRIJEDNOST")))
            Assert.True(SacekajDok(Function() v.GVSta.RowCount = 2))
            Assert.Equal({"BON-0001", "BON-0002"}, Enumerable.Range(0, 2).Select(Function(i) CStr(v.GVSta.GetRowCellValue(i, v.colVS_SERBR))).OrderBy(Function(x) x).ToArray())
            v.Close()
        End Using
    End Sub

    ''' <summary>The FZO field's double click opens its codes in the FZO grid (ArtikliFZOForm), whose save gives them back.</summary>
    <Fact>
    Public Sub ArtikliFzoDoubleClickEditsTheCodesInTheirGrid()
        Using f = Glavna()
            Dim a = OtvoriSif(Of ArtikliForm)(f, f.SIFArtikli)
            Klik(a.btnNovi)
            a.txtFZO.Text = "F1;2"
            Dim procitano As Integer = -1
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       For Each fzo In Application.OpenForms.OfType(Of ArtikliFZOForm)().ToList()
                                           Dim dt = CType(fzo.GControl.DataSource, DataTable)
                                           procitano = dt.Rows.Count
                                           dt.Rows.Add("F2", 0.5D)
                                           Klik(fzo.btnSnimi)
                                       Next
                                   End Sub
                t.Start()
                GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a.txtFZO, New Object() {EventArgs.Empty})
                t.Stop()
            End Using
            Assert.Equal(1, procitano)
            Assert.Equal("F1;2|F2;" & CStr(0.5D), a.txtFZO.Text)
            Klik(a.btnIzlaz)
            a.Close()
        End Using
    End Sub

    ''' <summary>A stored FZO part without its quantity is skipped; the parts after it still show in the grid and are saved back.</summary>
    <Fact>
    Public Sub ArtikliFzoKeepsThePartsAfterOneWithoutAQuantity()
        Using f = Glavna()
            Dim a = OtvoriSif(Of ArtikliForm)(f, f.SIFArtikli)
            Klik(a.btnNovi)
            a.txtFZO.Text = "F1|F2;2"
            Dim procitano As Integer = -1
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       For Each fzo In Application.OpenForms.OfType(Of ArtikliFZOForm)().ToList()
                                           procitano = CType(fzo.GControl.DataSource, DataTable).Rows.Count
                                           Klik(fzo.btnSnimi)
                                       Next
                                   End Sub
                t.Start()
                GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a.txtFZO, New Object() {EventArgs.Empty})
                t.Stop()
            End Using
            Assert.Equal(1, procitano)
            Assert.Equal("F2;2", a.txtFZO.Text)
            Klik(a.btnIzlaz)
            a.Close()
        End Using
    End Sub

    ' The rate of a tariff code that the company's list does not hold (K beside E and A) is 0, as for an empty list,
    ' instead of the lookup failing.
    <Fact>
    Public Sub TarifeRateOfACodeNotInTheListIsZero()
        Tarife()
        Assert.Equal(17D, classTarife.GetTarifaPosto("E"))
        Assert.Equal(0D, classTarife.GetTarifaPosto("K"))
    End Sub

End Class
