Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The production documents of the PRO and VP pages (work orders, auxiliary documents, reversals) as the program runs
' them: the ribbon click of MainForm opens the screen, the screen takes two items and once a mistake its code checks,
' and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own
' reload reads it back. The licence flags GL_ROBNO and GL_PRO are set by the tests (the stand-in licence server refuses).
Public Class JobsProizvodnjaTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        GL_PRO = 1
        Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = 0
    End Sub

    ' What the documents start from and the program gives no screen to enter here (SkladForm has no save): the
    ' warehouses of each page (1 and 4 wholesale, 2 retail, 3 production) and the signed-in user's right on them,
    ' a supplier, the suppliers' and the input VAT accounts, a tariff, a unit, two articles and their prices in each
    ' warehouse; written as the server's seed (rows only).
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsPro_" & Guid.NewGuid().ToString("N"))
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
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO", "SKH_OBRJED"},
             {New Object() {1, "Veleprodaja centar", 1, 1, "1"}, New Object() {2, "Prodavnica 1", 2, 1, "1"}, New Object() {3, "Pogon proizvodnje", 3, 1, "1"}, New Object() {4, "Veleprodaja 2", 1, 1, "1"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             Enumerable.Range(1, 4).Select(Function(i) New Object() {i, GetUser.UserID, i, 4}).ToArray())
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"D1", "Dobavljac d.o.o.", "2", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             (From s In {1, 2, 3, 4} From a In {({"A1", "1.00", "1.71", "2.00"}), ({"A2", "0.50", "0.85", "1.00"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0"}).ToArray())
        ' The firm's settings the documents read (home currency, the proposed suppliers' accounts, in the VAT system), as its settings
        ' screen saves them.
        pisi("MojaFirma", "MojaFirma", {"KontoDobavljacBHPravno", "KontoDobavljacSTPravno", "USistemuPDV"}, {New Object() {"4320", "4320", "true"}})
        Return folder
    End Function

    Private Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1)
        classObrJed.QueueObrJed(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classTarife.QueueTarife(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
        ' The prices come on the refresh's own thread: the seeded ones of the four warehouses.
        SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Columns.Contains("SKC_WEB_IDE") AndAlso
                              classCjenovnik.cacheSkladCijene.Select("SKC_WEB_IDE = true").Length = 8)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the number of
    ' messages it showed (closed), -1 when the field kept the focus.
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        Dim n = ZatvoriPoruke(Sub()
                                  GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                  If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                              End Sub)
        Return If(e.Cancel, -1, n)
    End Function

    ' The screen's header list as its last load left it (the load runs on a thread of its own and binds on the screen's).
    Friend Shared Function Ucitan(ByVal forma As Form) As Boolean
        Dim polje = Function(ime As String) forma.GetType().GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma)
        Dim grid = CType(forma.GetType().GetField("_GCZag", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma), DevExpress.XtraGrid.GridControl)
        Return SacekajDok(Function() polje("dtZag") IsNot Nothing AndAlso grid.DataSource Is polje("dtZag") AndAlso (polje("populateThread") Is Nothing OrElse Not CType(polje("populateThread"), Threading.Thread).IsAlive))
    End Function

    ' The product dialog a work order opens (modal): each code and quantity typed, then its save.
    Friend Shared Function Proizvodi(ByVal otvori As Action, ByVal sifra As String, ByVal kolicina As Decimal) As Integer
        Dim upisano = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of RadniNalogArtikalForm)().FirstOrDefault()
                                   If d Is Nothing OrElse upisano > 0 Then Exit Sub
                                   upisano = 1
                                   d.txtSifra.Text = sifra
                                   Dim e As New System.ComponentModel.CancelEventArgs()
                                   GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.txtSifra, New Object() {e})
                                   GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.txtSifra, New Object() {EventArgs.Empty})
                                   d.ceKolicinaA.EditValue = kolicina
                                   Klik(d.btnSnimi)
                                   If d.Visible Then d.Close()
                               End Sub
            t.Start()
            otvori()
            t.Stop()
        End Using
        Return upisano
    End Function

    ' A work order in production warehouse 3: the header with no product is refused with a warning; two products
    ' (A1 10, A2 5) picked in the product dialog, the header saves and gets its server id; a new screen's reload
    ' lists the order and, edited, its two products.
    <Fact>
    Public Sub RadniNalogSavesAnOrderWithTwoProductsAndWarnsOfNoProduct()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.LookUpSkladistaNa.EditValue = 3S
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.Equal(1, Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
            Assert.Equal(1, Proizvodi(Sub() Klik(r.btnNoviArtikal), "A2", 5D))
            Assert.Equal(2, r.GVArtikli.RowCount)
            r.txtBroj.Text = "1"
            ' The list the new header joins, once a reload the screen started meanwhile has ended.
            Assert.True(Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
            ' The saved order's products, which the screen then asks the server for (the lines' product lookup).
            Assert.True(SacekajDok(Function() r.LookUpZaSifru.Properties.DataSource IsNot Nothing AndAlso CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 2))
            ZatvoriPoruke(Sub() r.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1))
            ZatvoriPoruke(Sub() Klik(r.btnIzmjeniZaglavlje))
            Assert.True(SacekajDok(Function() r.GVArtikli.RowCount = 2))
            Assert.Equal({"A1", "A2"}, Enumerable.Range(0, 2).Select(Function(i) CStr(r.GVArtikli.GetRowCellValue(i, r.colRMS_SIFRA2))).OrderBy(Function(x) x).ToArray())
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziZag))
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' An auxiliary document: the header with no title is refused with a warning; with its title it saves and gets its
    ' server id; two lines (A1 2, A2 3) save; a new screen's reload lists the document and its two lines.
    <Fact>
    Public Sub PomocniDokumentSavesTwoLinesAndWarnsOfNoTitle()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of PomocniDokumentiForm)(f, f.rpPRO, f.btnPROPomDok)
            Ucitana(p)
            Assert.True(Ucitan(p))
            ZatvoriPoruke(Sub() Klik(p.btnNovoZaglavlje))
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            p.txtNaslov.Text = "Popis za proizvodnju"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colPZ_ID)) > 0))
            For Each s In {({"A1", 2D}), ({"A2", 3D})}
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnNovaStavka)))
                Assert.Equal(0, Unesi(p.txtSifra, s(0)))
                p.ceKolicina.EditValue = s(1)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(p.GVSta.GetRowCellValue(i, p.colPS_ID)) > 0)))
            ZatvoriPoruke(Sub() Klik(p.btnOtkaziSta))
            ZatvoriPoruke(Sub() p.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of PomocniDokumentiForm)(f, f.rpPRO, f.btnPROPomDok)
            Ucitana(p)
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1))
            Assert.Equal("Popis za proizvodnju", p.GVZag.GetFocusedRowCellValue(p.colPZ_NASLOV))
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2))
            Dim a2 = p.GVSta.LocateByValue(0, p.colPS_SIFRA, "A2")
            Assert.Equal(3D, CDec(p.GVSta.GetRowCellValue(a2, p.colPS_KOLICINA)))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' A reversal (goods lent out) in production warehouse 3: a line with no quantity is refused with a warning; two
    ' lines (A1 4, A2 1) save; a new screen's reload lists the reversal and its two lines.
    <Fact>
    Public Sub ReversSavesTwoLinesAndWarnsOfNoQuantity()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            ' The list the new header joins, once a reload the screen started meanwhile has ended.
            Assert.True(Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnNovaStavka)))
            Assert.Equal(0, Unesi(r.txtSifra, "A1"))
            r.ceIzlaz.EditValue = 0D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            For Each s In {({"A1", 4D}), ({"A2", 1D})}
                Assert.Equal(0, Unesi(r.txtSifra, s(0)))
                If r.txtSifraOpis.Text = "" Then r.txtSifraOpis.Text = s(0)
                r.ceIzlaz.EditValue = s(1)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, r.colRES_ID)) > 0)))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            ZatvoriPoruke(Sub() r.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            Ucitana(r)
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1))
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2))
            Dim a1 = r.GVSta.LocateByValue(0, r.colRES_SIFRA, "A1")
            Assert.Equal(4D, CDec(r.GVSta.GetRowCellValue(a1, r.colRES_KOLICINA)))
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' A reversal's line A1 saved; A1 typed again on a new line asks about the duplicate, and the answer no leaves the
    ' code empty, with the focus kept in it.
    <Fact>
    Public Sub ReversDuplicateCodeAnsweredNoLeavesTheCodeEmpty()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            Assert.True(Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnNovaStavka)))
            Assert.Equal(0, Unesi(r.txtSifra, "A1"))
            If r.txtSifraOpis.Text = "" Then r.txtSifraOpis.Text = "A1"
            r.ceIzlaz.EditValue = 4D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 1 AndAlso CInt(r.GVSta.GetRowCellValue(0, r.colRES_ID)) > 0))
            ' (the question closed: no)
            Assert.Equal(-1, Unesi(r.txtSifra, "A1"))
            Assert.Equal("", r.txtSifra.Text)
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' Two reversals deleted together: the journal chosen again in the year box (after a year's archive; the list deletes
    ' only there), both selected in the list (with the grid's multiple selection) and the Delete key's question answered
    ' yes; the list shows neither. (The stand-in keeps no delete of a reversal, so a reload would still list them.)
    <Fact>
    Public Sub TwoSelectedReversalsAreDeletedTogether()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            For n = 1 To 2
                ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
                Assert.True(Ucitan(r))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
                Assert.True(SacekajDok(Function() r.GVZag.RowCount = n AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            Next
            r.cboGodina.EditValue = CStr(gUserGodina)
            r.cboGodina.EditValue = "Dnevnik"
            Assert.Equal(2, r.GVZag.RowCount)
            r.GVZag.OptionsSelection.MultiSelect = True
            r.GVZag.SelectRow(0)
            r.GVZag.SelectRow(1)
            Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() JobsDokumenti2Tests.Tipka(r.GVZag, Keys.Delete)).Count)
            Assert.Equal(0, r.GVZag.RowCount)
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' Two lines of a reversal deleted together: A1 and A2 saved, the journal chosen again in the year box (the list deletes
    ' only there), both lines selected (with the grid's multiple selection) and the Delete key's question answered yes;
    ' the only message is that question, the server is asked to delete each line, and the lines show neither.
    <Fact>
    Public Sub TwoSelectedReversalLinesAreDeletedTogether()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            Assert.True(Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnNovaStavka)))
            For Each s In {({"A1", 4D}), ({"A2", 1D})}
                Assert.Equal(0, Unesi(r.txtSifra, s(0)))
                If r.txtSifraOpis.Text = "" Then r.txtSifraOpis.Text = s(0)
                r.ceIzlaz.EditValue = s(1)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, r.colRES_ID)) > 0)))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            r.cboGodina.EditValue = CStr(gUserGodina)
            r.cboGodina.EditValue = "Dnevnik"
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2))
            r.GVSta.OptionsSelection.MultiSelect = True
            r.GVSta.SelectRow(0)
            r.GVSta.SelectRow(1)
            ' (the stand-in, in this process, writes each operation it answers to the console)
            Dim konzola = Console.Out, zapis As New IO.StringWriter
            Console.SetOut(zapis)
            Try
                Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() JobsDokumenti2Tests.Tipka(r.GVSta, Keys.Delete)).Count)
            Finally
                Console.SetOut(konzola)
            End Try
            Assert.Equal(2, Split(zapis.ToString(), "ICloudRMServisi7.DeleteSta").Length - 1)
            Assert.Equal(0, r.GVSta.RowCount)
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' The auxiliary documents and the reversals of the VP and PRO pages are one screen each: each item opens it for
    ' its page's kind of warehouse, and the reversals on that page's warehouse (VP 1, PRO 3).
    <Fact>
    Public Sub PomocniDokumentiAndReversiItemsOpenTheirScreenForTheirPage()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPPomDok), 1), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPomDok), 3)}
                Dim p = Otvori(Of PomocniDokumentiForm)(f, par.Item1, par.Item2)
                Ucitana(p)
                Assert.Equal(CType(par.Item3, VrsteSkladista), p.vrstaSkladista)
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()
            Next
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPReversi), 1), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROReversi), 3)}
                Dim r = Otvori(Of ReversiForm)(f, par.Item1, par.Item2)
                Ucitana(r)
                Assert.Equal(CType(par.Item3, VrsteSkladista), r._vrstaSkladista)
                Assert.True(SacekajDok(Function() CInt(GetType(ReversiForm).GetField("_Konto", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(r)) = par.Item3))
                ZatvoriPoruke(Sub() r.Close())
                r.Dispose()
            Next
        End Using
    End Sub

    ' A work order's waste warehouse (LookUpKomSkladiste, warehouse 3) chosen on the new header is saved with it: a new
    ' screen's edit of the order shows it.
    <Fact>
    Public Sub RadniNalogKeepsTheWasteWarehouseOfItsHeader()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.LookUpSkladistaNa.EditValue = 3S
            r.LookUpKomSkladiste.EditValue = 3S
            Assert.Equal(1, Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
            r.txtBroj.Text = "1"
            Assert.True(Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
            ZatvoriPoruke(Sub() r.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1))
            ZatvoriPoruke(Sub() Klik(r.btnIzmjeniZaglavlje))
            Assert.True(SacekajDok(Function() r.GVArtikli.RowCount = 1))
            Assert.Equal("3", CStr(r.LookUpKomSkladiste.EditValue))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziZag))
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

End Class
