Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The goods inquiries of the VP, MP and PRO pages (their "izvjestaji" menus) as the program runs them: a receipt
' calculation of two articles and an invoice of one of them are made through their own screens, the stand-in cloud
' server (stubs/CloudServer, in-process on 127.0.0.1) keeps them and works the inquiry out of them (Kartice.vb); the
' inquiry's screen is opened from the ribbon, once given a mistake its code checks, and its report's rows are read
' from the print preview. The licence flags GL_ROBNO and GL_PRO are set by the tests (the stand-in licence server refuses).
Public Class JobsUpitRobnoTests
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

    ' What the documents start from and the program gives no screen to enter here: the warehouses of each page (1
    ' and 4 wholesale, 2 retail, 3 production) and the user's right on them, a supplier and a buyer, their accounts,
    ' a tariff, a unit, an article group, two articles (with their till PLU) and their prices; the server's seed (rows only).
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsUpitRobno_" & Guid.NewGuid().ToString("N"))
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
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"D1", "Dobavljac d.o.o.", "2", 1}, New Object() {"K1", "Kupac d.o.o.", "254", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}, New Object() {"2110", "Kupci u zemlji", "152", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno", "OJ_PLUKASE"}, {New Object() {"1", "Centrala", 1, 1}})
        pisi("GrupeArtikala", "tblArtGrupe", {"AGP_ID", "AGP_NAZIV", "AGP_Aktivno"}, {New Object() {1, "Namirnice", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true", "1"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true", "2"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             (From s In {1, 2, 3, 4} From a In {({"A1", "1.00", "1.71", "2.00"}), ({"A2", "0.50", "0.85", "1.00"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0"}).ToArray())
        pisi("MojaFirma", "MojaFirma", {"KontoDobavljacBHPravno", "KontoDobavljacSTPravno", "USistemuPDV"}, {New Object() {"4320", "4320", "true"}})
        Return folder
    End Function

    Private Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1)
        classObrJed.QueueObrJed(1)
        classArtikliKategorije.QueueGrupeArtikala(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classTarife.QueueTarife(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
        SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Columns.Contains("SKC_WEB_IDE") AndAlso
                              classCjenovnik.cacheSkladCijene.Select("SKC_WEB_IDE = true").Length = 8)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the number of messages it showed (closed).
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        Return ZatvoriPoruke(Sub()
                                 GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                 If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                             End Sub)
    End Function

    ''' <summary>Runs the call and answers each message box it opens with yes (else closes it).</summary>
    Private Shared Sub Potvrdi(ByVal poziv As Action)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   Dim da = Dugmad(m).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
    End Sub

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ' The documents the inquiries read, made through their screens: a receipt calculation in wholesale warehouse 1 of
    ' A1 (10) and A2 (20), and an invoice from it of A1 (4) to the buyer K1.
    Private Shared Sub Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
            Ucitana(k)
            Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
            Klik(k.btnNovoZaglavlje)
            Unesi(k.txtDobavljac, "D1")
            Unesi(k.txtKontoPar, "4320")
            Unesi(k.txtKontoUlazniPDV, "2700")
            Unesi(k.txtFakturaDobav, "F-17")
            k.txtBroj.Text = "1"
            k.deDatumFaktura.EditValue = Today
            k.ceNetoFaktVrijednostEUR.EditValue = 29.25D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
            For Each s In {({"A1", 10D, 1.2D, 1.71D}), ({"A2", 20D, 0.6D, 0.85D})}
                Unesi(k.txtSifraA, s(0))
                k.ceKolicinaA.EditValue = s(1)
                Unesi(k.ceKolicinaA, CStr(s(1)))
                k.ceFCA.EditValue = s(2)
                Unesi(k.ceFCA, CStr(s(2)))
                k.ceVPCA.EditValue = s(3)
                Unesi(k.ceVPCA, CStr(s(3)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2))
            ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() k.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            Dim hf = fak.Handle
            Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
            Klik(fak.btnNovoZaglavlje)
            Unesi(fak.txtKupac, "K1")
            Unesi(fak.txtKontoPar, "2110")
            Unesi(fak.txtObrJed, "1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Klik(fak.btnNovaStavka)
            Unesi(fak.txtSifra, "A1")
            SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text))
            fak.ceKolicina.EditValue = 4D
            Unesi(fak.ceKolicina, "4")
            fak.ceVPC.EditValue = 2D
            Unesi(fak.ceVPC, "2")
            Potvrdi(Sub() Klik(fak.btnSnimiSta))
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 1 AndAlso CInt(fak.GVSta.GetRowCellValue(0, fak.colRMS_ID)) > 0))
            Klik(fak.btnOtkaziSta)
            Sacekaj(10)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ''' <summary>Clicks Print, closes the preview it opened and gives its report's rows: the texts of each printed data row, left to right.</summary>
    Private Shared Function Ispisano(ByVal dugme As Control) As List(Of String())
        Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(dugme)))
        Dim p = Application.OpenForms.Cast(Of Form)().Single(Function(x) Not prije.Contains(x))
        Dim svi = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim pogled = p.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "PagesView")
        Dim ps = pogled.GetType().GetField("_ps", svi).GetValue(pogled)
        Dim strane = CType(ps.GetType().GetProperty("Document", svi).GetValue(ps), IEnumerable)
        Dim stavke As New List(Of Object)
        For Each s In strane
            stavke.AddRange(CType(s.GetType().GetField("Items", svi).GetValue(s), IEnumerable).Cast(Of Object)())
        Next
        p.Close()
        Dim polje = Function(o As Object, ime As String) o.GetType().GetField(ime, svi).GetValue(o)
        Return stavke.Where(Function(i) CInt(polje(i, "RowKey")) >= 0 AndAlso polje(i, "Text") IsNot Nothing).GroupBy(Function(i) CInt(polje(i, "RowKey"))).
            Select(Function(g) g.OrderBy(Function(i) CType(polje(i, "Bounds"), Drawing.RectangleF).X).Select(Function(i) CStr(polje(i, "Text")).Trim()).ToArray()).ToList()
    End Function

    ' The articles' card from the VP page: with no article ticked it warns and makes no report; with both articles and
    ' the page's warehouses, for this month, A1's lines are the receipt (10 in) and the invoice (4 out), A2's the receipt (20 in).
    <Fact>
    Public Sub ArticlesCardShowsTheReceiptInAndTheInvoiceOut()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of RMKarticeUpitnaForm)(f, f.rpVP, f.btnVPKarticeArtikala)
            Ucitana(k)
            Dim izbor = CType(GetType(RMKarticeUpitnaForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(k), GridCheckMarkSelection)
            Assert.Equal(2, izbor.SelectedCount)
            izbor.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
            izbor.SelectRow(0, True) : izbor.SelectRow(1, True)
            k.rgVrsta.SelectedIndex = 1
            Dim redovi = Ispisano(k.btnPrintaj)
            Dim kol = Function(x As Decimal) String.Format("{0:n" & gK & "}", x)
            ' Each line as printed: number, kind, document ..., quantity in (12th from the end), its purchase and margin values ..., quantity out (6th from the end) ...
            Dim stavke = redovi.Where(Function(r) r.Length > 20 AndAlso {"61", "21"}.Contains(r(1))).Select(Function(r) String.Join("|", r(1), r(2), r(r.Length - 12), r(r.Length - 11), r(r.Length - 10), r(r.Length - 6))).ToArray()
            Dim iznos = Function(x As Decimal) FormatNumber(x, 2)
            Assert.Equal({"61|1|" & kol(10) & "|" & iznos(12) & "|" & iznos(5.1D) & "|" & kol(0), "21|000001|" & kol(0) & "|" & iznos(0) & "|" & iznos(0) & "|" & kol(4),
                          "61|1|" & kol(20) & "|" & iznos(12) & "|" & iznos(5) & "|" & kol(0)}, stavke)
            ' The articles' headers: A1 with its name.
            Assert.Contains(redovi, Function(r) r(0) = "A1" AndAlso r(1) = "Mlijeko")
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' The articles' card of both articles: each article's header line sums its own lines, A1 10 in and 4 out, A2 20 in
    ' and nothing out (not A1's lines with its own).
    <Fact>
    Public Sub ArticlesCardHeadersSumEachArticlesOwnLines()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of RMKarticeUpitnaForm)(f, f.rpVP, f.btnVPKarticeArtikala)
            Ucitana(k)
            k.rgVrsta.SelectedIndex = 1
            Dim redovi = Ispisano(k.btnPrintaj)
            ' A header as printed: code, name, discount ..., quantity in (12th from the end) ..., quantity out (6th from the end) ..., each with two decimals.
            Dim zbir = Function(sifra As String) redovi.Where(Function(r) r(0) = sifra).Select(Function(r) r(r.Length - 12) & "|" & r(r.Length - 6)).Single()
            Assert.Equal(FormatNumber(10, 2) & "|" & FormatNumber(4, 2), zbir("A1"))
            Assert.Equal(FormatNumber(20, 2) & "|" & FormatNumber(0, 2), zbir("A2"))
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' The stock list from the VP page: with no group ticked it warns; for warehouse 1 today it lists A1 with 6 (10 in,
    ' 4 out) and A2 with 20, each with its value (in less out) at the price the screen proposes.
    <Fact>
    Public Sub StockListShowsEachArticlesInLessOut()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim l = Otvori(Of RMLagerUpitnaForm)(f, f.rpVP, f.btnVPLagerLista)
            Ucitana(l)
            Dim izbor = CType(GetType(RMLagerUpitnaForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(l), GridCheckMarkSelection)
            Assert.Equal(1, izbor.SelectedCount)
            izbor.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(l.btnPrintaj)))
            izbor.SelectRow(0, True)
            Dim redovi = Ispisano(l.btnPrintaj)
            Dim kol = Function(x As Decimal) String.Format("{0:n" & gK & "}", x)
            ' Code, catalogue number, name, price, stock, value (at the price the screen proposes, the cost price: A1 in
            ' 12.00, out 4.00; A2 in 12.00).
            Dim a1 = redovi.Single(Function(r) r(0) = "A1")
            Dim a2 = redovi.Single(Function(r) r(0) = "A2")
            Assert.Equal({"Mlijeko", kol(6), FormatNumber(8, 2)}, {a1(2), a1(4), a1(5)})
            Assert.Equal({"Hljeb", kol(20), FormatNumber(12, 2)}, {a2(2), a2(4), a2(5)})
            ZatvoriPoruke(Sub() l.Close())
        End Using
    End Sub

    ' The documents' turnover of the VP page, one screen for its three items (the item gives the documents' kind): a
    ' period that ends before it starts is refused with a warning; for this month with unposted documents (daily
    ' processing), the invoices' item lists the invoice to K1 with its sums, the calculations' item the receipt from
    ' D1, the pro-formas' item nothing.
    <Fact>
    Public Sub TurnoverItemsListTheirKindOfDocumentsOfThePeriod()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.btnVPPrometFaktura), {"000001|Kupac d.o.o.|" & FormatNumber(8, 2) & "|" & FormatNumber(9.36, 2)}),
                             Tuple.Create(CObj(f.btnVPPrometKalkulacija), {"1|Dobavljac d.o.o.|" & FormatNumber(34.1, 2) & "|" & FormatNumber(34.1, 2)}),
                             Tuple.Create(CObj(f.btnVPPrometPredracuna), New String() {})}
                Dim p = Otvori(Of PrometFakturaUpitnaForm)(f, f.rpVP, par.Item1)
                Ucitana(p)
                p.dtOdDat.DateTime = Today.AddDays(1)
                p.dtDoDat.DateTime = Today
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
                p.dtOdDat.DateTime = New Date(Today.Year, Today.Month, 1)
                p.chkDnevna.Checked = True
                Dim redovi = Ispisano(p.btnPrintaj)
                ' Each document as printed: number, date, posting, partner, purchase value, margin ..., selling value, tax, retail value.
                Assert.Equal(par.Item2, redovi.Where(Function(r) r.Length = 13 AndAlso r(2).Contains(CStr(Today.Year))).Select(Function(r) String.Join("|", r(1), r(5), r(10), r(12))).ToArray())
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()
            Next
        End Using
    End Sub

    ' The articles' sales of the VP page: for the focused warehouse 1 and this month, A1 sold 4 on the invoice (its
    ' selling price 2, its retail value 9.36); A2, only received, is not listed.
    <Fact>
    Public Sub ArticlesTurnoverShowsTheInvoicedQuantity()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of RMPrometArtikalaUpitna)(f, f.rpVP, f.btnVPPrometArtikala)
            Ucitana(p)
            Assert.Equal(1S, CShort(p.GView.GetFocusedRowCellValue("SKL_ID")))
            Dim redovi = Ispisano(p.btnPrintaj)
            ' Code, name, quantity sold, discount, selling price, retail price, retail value.
            Dim a1 = redovi.Single(Function(r) r(0) = "A1")
            Assert.Equal({String.Format("{0:n" & gK & "}", 4D), FormatNumber(9.36, 2)}, {a1(2), a1(6)})
            Assert.DoesNotContain(redovi, Function(r) r(0) = "A2")
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' One article's card from the VP page: without a code it warns; for A1 in warehouse 1 from the year's start its lines are the
    ' receipt (10 in) and the invoice (4 out), its stock 6; the simple card of the same shows the running stock 10, 6.
    <Fact>
    Public Sub ArticleCardShowsOneArticlesLines()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of RMKarticaUpitnaForm)(f, f.rpVP, f.btnVPKarticaArtikla)
            Ucitana(k)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
            ZatvoriPoruke(Sub() Unesi(k.txtSifra, "A1"))
            Dim redovi = Ispisano(k.btnPrintaj)
            Dim kol = Function(x As Decimal) String.Format("{0:n" & gK & "}", x)
            ' Each line: kind, document, quantity in (12th from the end), quantity out (6th from the end); the footer's stock 10 - 4.
            Assert.Equal({"61|1|" & kol(10) & "|" & kol(0), "21|000001|" & kol(0) & "|" & kol(4)},
                         redovi.Where(Function(r) r.Length > 20 AndAlso {"61", "21"}.Contains(r(1))).Select(Function(r) String.Join("|", r(1), r(2), r(r.Length - 12), r(r.Length - 6))).ToArray())
            Assert.Equal(kol(6), redovi.Single(Function(r) r(0) = LR(557)).ElementAt(6))
            ZatvoriPoruke(Sub() k.Close())
            ' The simple card of the same article (at its proposed purchase price).
            Dim s = Otvori(Of RMKarticaUpitnaForm)(f, f.rpVP, f.btnVPKarticaArtiklaSimple)
            Ucitana(s)
            ZatvoriPoruke(Sub() Unesi(s.txtSifra, "A1"))
            redovi = Ispisano(s.btnPrintaj)
            ' Kind, document, in, out, the running stock; the running value at purchase price (12.00 in, 4.00 out).
            Assert.Equal({"61|1|" & kol(10) & "|" & kol(0) & "|" & kol(10) & "|" & FormatNumber(12, 2), "21|000001|" & kol(0) & "|" & kol(4) & "|" & kol(6) & "|" & FormatNumber(8, 2)},
                         redovi.Where(Function(r) {"61", "21"}.Contains(r(0))).Select(Function(r) String.Join("|", r(0), r(1), r(4), r(5), r(6), r(r.Length - 1))).ToArray())
            ZatvoriPoruke(Sub() s.Close())
        End Using
    End Sub

    ' The cards, the stock list, the documents' turnover and the articles' sales of the VP, MP and PRO pages are one screen
    ' each: each item lists its page's warehouses (VP 1 and 4, MP 2, PRO 3); the turnover's items are titled by their
    ' kind of documents (invoices, calculations, pro-formas).
    <Fact>
    Public Sub InquiryItemsOfEachPageListTheirPagesWarehouses()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fakture = LR(1666), kalkulacije = LR(1668), predracuni = LR(76)
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPKarticeArtikala), "1,4", ""), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPKarticeArtikala), "2", ""), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROKarticeArtikala), "3", ""),
                             Tuple.Create(CObj(f.rpMP), CObj(f.btnMPKarticaArtikla), "2", ""), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROKarticaArtikla), "3", ""),
                             Tuple.Create(CObj(f.rpMP), CObj(f.btnMPKarticaArtiklaSimple), "2", ""), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROKarticaArtiklaSimple), "3", ""),
                             Tuple.Create(CObj(f.rpVP), CObj(f.btnVPLagerLista), "1,4", ""), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPLagerLista), "2", ""), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROLagerLista), "3", ""),
                             Tuple.Create(CObj(f.rpVP), CObj(f.btnVPPrometArtikala), "1,4", ""), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPPrometArtikala), "2", ""), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPrometArtikala), "3", ""),
                             Tuple.Create(CObj(f.rpMP), CObj(f.btnMPPrometFaktura), "2", fakture), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPrometFaktura), "3", fakture),
                             Tuple.Create(CObj(f.rpMP), CObj(f.btnMPPrometKalkulacija), "2", kalkulacije), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPrometKalkulacija), "3", kalkulacije),
                             Tuple.Create(CObj(f.rpMP), CObj(f.btnMPPrometPredracuna), "2", predracuni), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPrometPredracuna), "3", predracuni)}
                KlikniMeni(f, par.Item1, par.Item2)
                Dim forma = f.MdiChildren.Single()
                Ucitana(forma)
                Dim pogled As DevExpress.XtraGrid.Views.Grid.GridView
                If TypeOf forma Is RMKarticeUpitnaForm Then
                    pogled = CType(forma, RMKarticeUpitnaForm).gvSkladista
                ElseIf TypeOf forma Is RMLagerUpitnaForm Then
                    pogled = CType(forma, RMLagerUpitnaForm).GView
                ElseIf TypeOf forma Is RMKarticaUpitnaForm Then
                    pogled = CType(forma, RMKarticaUpitnaForm).GView
                ElseIf TypeOf forma Is RMPrometArtikalaUpitna Then
                    pogled = CType(forma, RMPrometArtikalaUpitna).GView
                Else
                    pogled = CType(forma, PrometFakturaUpitnaForm).gvSkladista
                    Assert.Equal(par.Item4, forma.Text)
                End If
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, pogled.RowCount).Select(Function(i) Convert.ToString(pogled.GetRowCellValue(i, "SKL_ID"))).OrderBy(Function(x) x)))
                ZatvoriPoruke(Sub() forma.Close())
                forma.Dispose()
            Next
        End Using
    End Sub

End Class
