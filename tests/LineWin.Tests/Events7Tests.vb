Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Events of the seventh group reach the handlers written for them: the article editor's warehouse grid, the
' policies' report button and the invoices' health fund invoice. The screens open from MainForm's SIF page on JobsPOSTests' store with a second
' warehouse, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps the price list rows the
' article's save registers.
Public Class Events7Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private glavna As MainForm

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If glavna IsNot Nothing Then CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(glavna), classOnlineChack)?.ZaustaviTajmer()
        server.Stop()
    End Sub

    ' JobsPOSTests' seed with a second warehouse (1, wholesale) the user may work in, and the articles' group 1.
    Private Shared Function Podaci() As String
        Dim folder = JobsPOSTests.Podaci()
        Dim izmijeni = Sub(porodica As String, promjena As Action(Of DataTable))
                           Dim put = Path.Combine(folder, porodica & ".xml")
                           Dim ds As New DataSet()
                           ds.ReadXml(put)
                           promjena(ds.Tables(0))
                           ds.WriteXml(put, XmlWriteMode.IgnoreSchema)
                       End Sub
        izmijeni("Sklad", Sub(t) t.Rows.Add("1", "Veleprodaja centar", "1", "1", "1"))
        izmijeni("SkladUserRights", Sub(t) t.Rows.Add("2", GetUser.UserID, "1", "3"))
        Dim grupe As New DataSet("GrupeArtikala")
        Dim g = grupe.Tables.Add("tblArtGrupe")
        For Each k In {"AGP_ID", "AGP_NAZIV", "AGP_Aktivno", "AGP_MARZA", "AGP_LYONESS"}
            g.Columns.Add(k)
        Next
        g.Rows.Add("1", "Namirnice", "1", "0", "0")
        grupe.WriteXml(Path.Combine(folder, "GrupeArtikala.xml"), XmlWriteMode.IgnoreSchema)
        Return folder
    End Function

    ' Runs the call; the dialog of type T it opens gets the action (after the tick, so that a message the action shows is
    ' closed by a later tick) and is then closed; any other modal window is counted and closed. Gives that count.
    Private Shared Function UDijalogu(Of T As Form)(ByVal poziv As Action, ByVal radnja As Action(Of T)) As Integer
        Dim poruke As Integer = 0
        Dim vidjeni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not vidjeni.Contains(x))
                                   If m Is Nothing Then Exit Sub
                                   vidjeni.Add(m)
                                   If Not TypeOf m Is T Then poruke += 1 : m.Close() : Exit Sub
                                   m.BeginInvoke(New Action(Sub()
                                                                radnja(CType(m, T))
                                                                If Not m.IsDisposed Then m.Close()
                                                            End Sub))
                               End Sub
            tm.Start()
            poziv()
            tm.Stop()
        End Using
        Return poruke
    End Function

    ' A click on the grid control at a point of its view (the view's own coordinates, as MouseClick gives them).
    Private Shared Sub KlikNa(ByVal gc As DevExpress.XtraGrid.GridControl, ByVal tacka As Drawing.Point)
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(gc, New Object() {New MouseEventArgs(MouseButtons.Left, 1, tacka.X, tacka.Y, 0)})
    End Sub

    ' SIF "Artikli": a new article's warehouses all start checked; a click on a warehouse's row changes none, a click on
    ' the check column's header unchecks all (the first was checked) and the saved article joins no warehouse; the next
    ' new article finds them unchecked, one header click checks all again and it joins every warehouse listed (1 and 2).
    <Fact>
    Public Sub ArticleWarehouseHeaderClickChecksOrUnchecksEveryWarehouseItJoins()
        Assert.Equal(0, ZatvoriPoruke(Sub()
                                          JobsPOSTests.Ucitaj()
                                          classArtikliKategorije.QueueGrupeArtikala(1)
                                      End Sub))
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        glavna = New MainForm
        Using f = glavna
            ZatvoriPoruke(Sub() f.Show())
            Sacekaj(10)
            ' The SIF page's command by its caption under the page's groups, as JobsArtikliTests opens it.
            Dim stranica = CType(f.RibonAplikacije, MenuStrip).Items.OfType(Of ToolStripMenuItem)().First(Function(m) m.Text = f.rpSIF.Text)
            stranica.DropDownItems.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripItem)()).First(Function(i) i.Text = f.SIFArtikli.Caption).PerformClick()
            Dim a = f.MdiChildren.OfType(Of ArtikliForm)().Single()
            Dim gv = a.GViewSklad
            Dim kolona = a.colSKL_Aktivno
            Dim stanja = Function() String.Join(",", Enumerable.Range(0, gv.RowCount).Select(Function(i) CBool(gv.GetRowCellValue(i, kolona)).ToString()))
            ' Each article: its code, name, the checks it finds (the grid keeps the last article's) and those one header click gives.
            For Each art In {({"B100", "Sok", "True,True", "False,False"}), ({"B200", "Kafa", "False,False", "True,True"})}
                Klik(a.btnNovi)
                Sacekaj(3)
                Assert.Equal(art(2), stanja())
                Dim host = a.GCSklad.Controls.OfType(Of DataGridView)().Single()
                Dim zaglavlje = CType(gv.GetType().GetMethod("HeaderBounds", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(gv, New Object() {kolona}), Drawing.Rectangle)
                Assert.False(zaglavlje.IsEmpty)
                Dim red = host.GetRowDisplayRectangle(0, False)
                ' The harmless mistake: a click on the first warehouse's check.
                KlikNa(a.GCSklad, New Drawing.Point(host.Left + zaglavlje.X + zaglavlje.Width \ 2, host.Top + red.Y + red.Height \ 2))
                Assert.Equal(art(2), stanja())
                KlikNa(a.GCSklad, New Drawing.Point(host.Left + zaglavlje.X + zaglavlje.Width \ 2, host.Top + zaglavlje.Y + zaglavlje.Height \ 2))
                Assert.Equal(art(3), stanja())
                a.txtSifra.Text = art(0)
                a.txtNaziv.Text = art(1)
                a.txtJM.Text = "kom"
                a.LookUpGrupa.EditValue = 1
                a.LookUpTarifa.EditValue = "E"
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnPrintaj)))
                Assert.True(SacekajDok(Function() a.GControl.Visible))
            Next
            Assert.True(SacekajDok(Function() classArtikal.cacheArtikli.Rows.Contains("B100") AndAlso classArtikal.cacheArtikli.Rows.Contains("B200")))
            Sacekaj()
            a.Close()
        End Using
        ' The warehouses' price list rows the save added (as JobsArtikliTests reads them).
        Assert.Equal("", skladistaZa("B100"))
        Assert.Equal("1,2", skladistaZa("B200"))
    End Sub

    ' SIF "Poslovne politike": the report button opens the policies' report dialog (PolitikeIzvjestajForm) with the
    ' actions' names read from the service; its print without a name is the harmless mistake it refuses with one warning.
    <Fact>
    Public Sub PolicyReportButtonOpensTheReportDialogThatWantsAName()
        Assert.Equal(0, ZatvoriPoruke(AddressOf JobsPOSTests.Ucitaj))
        classPolitike.QueuePolitike_Stream(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = JobsAlatiTests.Pokreni(Of PolitikeForm)(f, f.rpSIF, f.SIFPoslovnePolitike)
            Dim dijalog As PolitikeIzvjestajForm = Nothing, nazivi As Object = Nothing
            Dim poruke = UDijalogu(Of PolitikeIzvjestajForm)(Sub() Klik(p.btnIzvjestaj),
                                                             Sub(d)
                                                                 dijalog = d
                                                                 nazivi = d.cboNaziv.Properties.DataSource
                                                                 Klik(d.btnPrintaj)
                                                             End Sub)
            Assert.NotNull(dijalog)
            Assert.True(dijalog.IsDisposed)
            Assert.IsType(Of DataTable)(nazivi)
            Assert.Equal(1, poruke)
            Klik(p.btnIzlaz)
        End Using
    End Sub

    ' The invoices' "invoice to the health fund" (services menu): with no invoice in the list nothing opens (the harmless
    ' mistake); with two, the period dialog (UpitnaWebLink) opens in its invoice mode for the focused one and its warehouse.
    <Fact>
    Public Sub FaktureFormHealthFundInvoiceOpensThePeriodDialogForTheFocusedInvoice()
        Dim zag As New DataTable("Zag")
        zag.Columns.Add("RMZ_ID", GetType(Integer))
        zag.Columns.Add("RMZ_SKLADISTE", GetType(Short))
        zag.Columns.Add("RMZ_DOK", GetType(String))
        Using f As New FaktureForm(VrsteDokumenata.MaloprodajneFakture, VrsteSkladista.MaloprodajnoSkladiste)
            Dim h = f.Handle
            ' Offline: the focused invoice's lines (read on a thread for a focused row) are not the test's.
            gOnlineOffLine = 0
            f.GCZag.DataSource = zag
            Dim vidjeno As New List(Of String)
            Dim klik = Sub() GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.btnServisiFakturaZaZavod, New Object() {Nothing})
            Dim dijalog = Sub(d As UpitnaWebLink) vidjeno.Add(d.myPosiljalac & "|" & d.myZagID & "|" & d.mySkladiste)
            Assert.Equal(0, UDijalogu(Of UpitnaWebLink)(klik, dijalog))
            Assert.Empty(vidjeno)
            zag.Rows.Add(31, 2S, "000001")
            zag.Rows.Add(32, 3S, "000002")
            f.GVZag.FocusedRowHandle = 1
            Dim id = CStr(f.GVZag.GetRowCellValue(1, f.colRMZ_ID))
            Assert.Equal(0, UDijalogu(Of UpitnaWebLink)(klik, dijalog))
            Assert.Equal({"Faktura|" & id & "|" & If(id = "31", "2", "3")}, vidjeno.ToArray())
            gOnlineOffLine = 1
            ' The focused invoice's lines, read on a thread when the focus moved, come back before the screen goes.
            Sacekaj(10)
        End Using
    End Sub

    Private Shared Function skladistaZa(ByVal sifra As String) As String
        Return String.Join(",", classCjenovnik.cacheSkladCijene.Select("SKC_SIFRA='" & sifra & "'").Select(Function(r) Convert.ToString(r("SKC_SKLADISTE"))).OrderBy(Function(x) x))
    End Function

End Class
