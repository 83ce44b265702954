Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' More inquiries over the goods documents (VP, MP, PRO pages) and the service invoices (FU page) as the program runs
' them: the documents are made through their own screens (a receipt calculation and an invoice of goods, or a service
' invoice), the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps them and works the inquiry
' out of them (Kartice.vb, Upiti.vb); the inquiry's screen is opened from the ribbon, once given a mistake its code
' checks, and its grid or its report's printed rows are read. The licence flags GL_ROBNO and GL_PRO are set by the
' tests (the stand-in licence server refuses, so the statistics items open the goods-card pivot).
Public Class JobsUpitiTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        GL_PRO = 1
        Try
            Ucitaj()
        Catch
            ' A failed start leaves the port free for the next test.
            Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = 0
    End Sub

    ' What the documents start from and the program gives no screen to enter here: the warehouses of each page (1
    ' and 4 wholesale, 2 retail, 3 production) and the user's right on them, a supplier and a buyer, their accounts,
    ' a tariff, a unit, an article group, two articles and two services (with their till PLU) and the articles'
    ' prices with their minimum and maximum stock (A1 10..50, A2 5..50 in warehouse 1); the server's seed (rows only).
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsUpiti_" & Guid.NewGuid().ToString("N"))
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
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_PLUKASE"}, {New Object() {"D1", "Dobavljac d.o.o.", "2", 1, 11}, New Object() {"K1", "Kupac d.o.o.", "254", 1, 12}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}, New Object() {"2110", "Kupci u zemlji", "152", 1}, New Object() {"6110", "Prihodi od usluga", Nothing, 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno", "OJ_PLUKASE"}, {New Object() {"1", "Centrala", 1, 1}})
        pisi("GrupeArtikala", "tblArtGrupe", {"AGP_ID", "AGP_NAZIV", "AGP_Aktivno"}, {New Object() {1, "Namirnice", 1}, New Object() {2, "Usluge", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE", "ART_MASA", "ART_MASABRUTO"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true", "1", Nothing, Nothing}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true", "2", Nothing, Nothing},
              New Object() {"U1", "Servis racunara", "h", "2", "E", "347", "true", "3", "50", "58.5"}, New Object() {"U2", "Odrzavanje mreze", "h", "2", "E", "347", "true", "4", "30", "35.1"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA", "SKC_MINKOL", "SKC_MAXKOL"},
             (From s In {1, 2, 3, 4} From a In {({"A1", "1.00", "1.71", "2.00", "10", "50"}), ({"A2", "0.50", "0.85", "1.00", "5", "50"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0", a(4), a(5)}).ToArray())
        pisi("MojaFirma", "MojaFirma", {"KontoDobavljacBHPravno", "KontoDobavljacSTPravno", "USistemuPDV"}, {New Object() {"4320", "4320", "true"}})
        Return folder
    End Function

    Friend Shared Sub Ucitaj()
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

    Private Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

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

    ' The goods documents the inquiries read, made through their screens: a receipt calculation in wholesale warehouse
    ' 1 of A1 (10) and A2 (20), and an invoice from it to the buyer K1 of A1 (4 at 2.00) and A2 (10 at 1.00).
    Friend Shared Sub Dokumenti()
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
            For Each s In {({"A1", 4D, 2D}), ({"A2", 10D, 1D})}
                Klik(fak.btnNovaStavka)
                Unesi(fak.txtSifra, s(0))
                SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text))
                fak.ceKolicina.EditValue = s(1)
                Unesi(fak.ceKolicina, CStr(s(1)))
                fak.ceVPC.EditValue = s(2)
                Unesi(fak.ceVPC, CStr(s(2)))
                Potvrdi(Sub() Klik(fak.btnSnimiSta))
                Dim n = If(s(0) = "A1", 1, 2)
                Assert.True(SacekajDok(Function() fak.GVSta.RowCount = n AndAlso Enumerable.Range(0, n).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
            Next
            Klik(fak.btnOtkaziSta)
            Sacekaj(10)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' A service invoice made through its screen (btnFaktureUsluga): to K1, U1 2 hours and U2 3 hours at their prices (50, 30).
    Private Shared Sub FakturaUsluga()
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = Otvori(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Ucitana(s)
            Klik(s.btnNovoZaglavlje)
            s.txtBroj.Text = "F-1"
            s.txtKontoPar.Text = "2110" : NapustiPolje(s.txtKontoPar)
            s.txtKupac.Text = "K1" : NapustiPolje(s.txtKupac)
            s.txtObrJed.Text = "1" : NapustiPolje(s.txtObrJed)
            Klik(s.btnSnimiZag)
            Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colID)) > 0))
            For Each stavka In {({"U1", "2"}), ({"U2", "3"})}
                Klik(s.btnNovaStavka)
                Unesi(s.txtSifra, stavka(0))
                s.ceKolicina.EditValue = CDec(stavka(1))
                NapustiPolje(s.ceKolicina)
                Klik(s.btnSnimiSta)
            Next
            Dim id = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
            Assert.True(SacekajDok(Function() classRMSta.PopulateGridStaFakt(id).Rows.Count = 2))
            Assert.True(SacekajStavke(s.GVSta))
            ZatvoriPoruke(Sub() s.Close())
        End Using
    End Sub

    ''' <summary>Clicks Print, closes the preview it opened and gives its report's rows: the texts of each printed data row, left to right.</summary>
    Friend Shared Function Ispisano(ByVal dugme As Control) As List(Of String())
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

    Private Shared Function Kol(ByVal x As Decimal) As String
        Return String.Format("{0:n" & gK & "}", x)
    End Function

    ' The stock against its minimum and maximum (btnVPMinMax, btnMPMinMax, btnPROMinMax: one screen, the item gives the
    ' warehouses' kind): for warehouse 1 today, A1 (stock 10 - 4 = 6) is below its minimum 10 and listed with its
    ' limits; A2 (20 - 10 = 10, limits 5..50) is within them and not listed. The MP and PRO items list their page's warehouses.
    <Fact>
    Public Sub MinMaxListsTheArticlesOutsideTheirLimits()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPMinMax), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPMinMax), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROMinMax), "3")}
                Dim k = Otvori(Of RMKarticaUpitnaForm)(f, par.Item1, par.Item2)
                Ucitana(k)
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, k.GView.RowCount).Select(Function(i) Convert.ToString(k.GView.GetRowCellValue(i, "SKL_ID")))))
                If par.Item3 = "1,4" Then
                    Dim redovi = Ispisano(k.btnPrintaj)
                    Dim a1 = redovi.Single(Function(r) r(0) = "A1")
                    Assert.Contains("Mlijeko", a1)
                    Assert.Equal({Kol(10), Kol(50), Kol(6)}, a1.Skip(a1.Length - 3).ToArray())
                    Assert.DoesNotContain(redovi, Function(r) r(0) = "A2")
                End If
                ZatvoriPoruke(Sub() k.Close())
                k.Dispose()
            Next
        End Using
    End Sub

    ' The best-selling articles (btnVPTopArtikli; the MP and PRO items differ only by the warehouses' kind): a period
    ' that ends before it starts is refused; for this month and the page's warehouses, by quantity A2 (10) comes
    ' before A1 (4), each with its selling value; the print shows the same order.
    <Fact>
    Public Sub TopArticlesOrderTheInvoicedArticlesByQuantity()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPTopArtikli), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPTopArtikli), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROTopArtikli), "3")}
                Dim t = Otvori(Of RMUpitnaTopArtikli)(f, par.Item1, par.Item2)
                Ucitana(t)
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, t.gvSkladista.RowCount).Select(Function(i) Convert.ToString(t.gvSkladista.GetRowCellValue(i, "SKL_ID")))))
                If par.Item3 = "1,4" Then
                    t.dtOdDat.DateTime = Today.AddDays(1)
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(t.btnUcitaj)))
                    t.dtOdDat.DateTime = New Date(Today.Year, Today.Month, 1)
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(t.btnUcitaj)))
                    Assert.Equal({"A2|10|10", "A1|4|8"}, Enumerable.Range(0, t.gvArtikli.RowCount).Select(Function(i) String.Join("|", t.gvArtikli.GetRowCellValue(i, "SIFRA"), CDec(t.gvArtikli.GetRowCellValue(i, "KOL")).ToString("0.##"), CDec(t.gvArtikli.GetRowCellValue(i, "VPV")).ToString("0.##"))).ToArray())
                    Dim redovi = Ispisano(t.btnPrintaj)
                    Assert.Equal({"A2", "A1"}, redovi.Where(Function(r) r.Length > 3 AndAlso {"A1", "A2"}.Contains(r(1))).Select(Function(r) r(1)).ToArray())
                End If
                ZatvoriPoruke(Sub() t.Close())
                t.Dispose()
            Next
        End Using
    End Sub

    ' The goods-card pivot (btnVPStatistika, btnMPStatistika, btnPROStatistika, btnFUStatistika without the statistics
    ' licence: one screen, the item gives the warehouses' kind, FU all): with no warehouse ticked it warns; for the
    ' year and all codes, warehouse 1's lines are A1's and A2's receipts (10, 20) and the invoice's (4, 10).
    <Fact>
    Public Sub StatisticsPivotListsTheCardsLinesOfTheTickedWarehouses()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPStatistika), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPStatistika), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROStatistika), "3"), Tuple.Create(CObj(f.rpFU), CObj(f.btnFUStatistika), "1,2,3,4")}
                Dim p = Otvori(Of KarticeRobnoPivot)(f, par.Item1, par.Item2)
                Ucitana(p)
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, p.gvSkladista.RowCount).Select(Function(i) Convert.ToString(p.gvSkladista.GetRowCellValue(i, "SKL_ID")))))
                If par.Item3 = "1,4" Then
                    p.gvSkladista.ClearSelection()
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnUcitaj)))
                    p.gvSkladista.SelectAll()
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnUcitaj)))
                    Dim redovi = Enumerable.Range(0, p.gvKartice.RowCount).Select(Function(i) String.Join("|", p.gvKartice.GetRowCellValue(i, "RMS_SIFRA"), p.gvKartice.GetRowCellValue(i, "VDNaziv"),
                                                                                                            CDec(p.gvKartice.GetRowCellValue(i, "RMS_ULAZ")).ToString("0.##"), CDec(p.gvKartice.GetRowCellValue(i, "RMS_IZLAZ")).ToString("0.##"))).OrderBy(Function(x) x).ToArray()
                    Assert.Equal({"A1|21|0|4", "A1|61|10|0", "A2|21|0|10", "A2|61|20|0"}, redovi)
                End If
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()
            Next
        End Using
    End Sub

    ' The goods' value cards (btnVPKarticeRobe; MP and PRO differ by the warehouses' kind): with no article group ticked
    ' it warns; at the detailed level, for this month, A1's lines are the receipt (10 in, 17.10 at selling price) and the
    ' invoice (4 out, 8.00), A2's the receipt (20) and the invoice (10); the summary level prints from the same lines.
    <Fact>
    Public Sub GoodsCardsShowEachArticlesLinesWithTheirValues()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPKarticeRobe), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPKarticeRobe), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROKarticeRobe), "3")}
                Dim k = Otvori(Of RMKarticeRobeUpitna)(f, par.Item1, par.Item2)
                Ucitana(k)
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, k.GView.RowCount).Select(Function(i) Convert.ToString(k.GView.GetRowCellValue(i, "SKL_ID")))))
                If par.Item3 = "1,4" Then
                    Dim grupe = CType(GetType(RMKarticeRobeUpitna).GetField("selektGrupa", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(k), GridCheckMarkSelection)
                    grupe.ClearSelection()
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
                    grupe.SelectRow(0, True)
                    k.rgNivoIzvjestaja.EditValue = CByte(3)
                    Dim redovi = Ispisano(k.btnPrintaj)
                    ' Each line: kind, document ..., quantity in, quantity out ...; A1's receipt and invoice, then A2's.
                    Dim stavke = redovi.Where(Function(r) r.Length > 8 AndAlso {"61", "21"}.Any(Function(v) r.Contains(v))).ToList()
                    Assert.Equal(4, stavke.Count)
                    Assert.Contains(Kol(10), stavke(0)) : Assert.Contains(Kol(4), stavke(1)) : Assert.Contains(Kol(20), stavke(2)) : Assert.Contains(Kol(10), stavke(3))
                    Assert.Contains(FormatNumber(8, 2), stavke(1))
                    k.rgNivoIzvjestaja.EditValue = CByte(0)
                    Assert.NotEmpty(Ispisano(k.btnPrintaj))
                End If
                ZatvoriPoruke(Sub() k.Close())
                k.Dispose()
            Next
        End Using
    End Sub

    ' The sales by buyer (btnVPProdajaPoKupcima) and the purchases by supplier (btnVPUlaziPoDobavljacima): one screen,
    ' the item gives the partners' kind. The buyers' list has K1 (the invoice's), the suppliers' D1 (the calculation's);
    ' with no partner ticked it warns; the sales list A1 4 and A2 10 to K1 at the selling price (8.00, 10.00), the
    ' purchases A1 10 and A2 20 from D1 at their purchase value (12.00 each). The MP and PRO items list their warehouses.
    <Fact>
    Public Sub SalesByBuyerAndPurchasesBySupplierSumTheirDocumentsLines()
        Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.btnVPProdajaPoKupcima), "K1", {"K1|A1|" & FormatNumber(4, 2) & "|" & FormatNumber(8, 2), "K1|A2|" & FormatNumber(10, 2) & "|" & FormatNumber(10, 2)}),
                             Tuple.Create(CObj(f.btnVPUlaziPoDobavljacima), "D1", {"D1|A1|" & FormatNumber(10, 2) & "|" & FormatNumber(12, 2), "D1|A2|" & FormatNumber(20, 2) & "|" & FormatNumber(12, 2)})}
                Dim p = Otvori(Of RMProdajaNabavkaUpitnaForm)(f, f.rpVP, par.Item1)
                Ucitana(p)
                Assert.Equal(par.Item2, String.Join(",", Enumerable.Range(0, p.GViewPartneri.RowCount).Select(Function(i) Convert.ToString(p.GViewPartneri.GetRowCellValue(i, "P_SIFRA")))))
                Dim partneri = CType(GetType(RMProdajaNabavkaUpitnaForm).GetField("selektKupDob", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p), GridCheckMarkSelection)
                partneri.ClearSelection()
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
                partneri.SelectRow(0, True)
                p.rgSintAnalitika.SelectedIndex = 1
                If par.Item2 = "K1" Then p.rgCijene.SelectedIndex = 1
                Dim redovi = Ispisano(p.btnPrintaj)
                ' Each row: the grouping fields (partner, its name, warehouse, group), the article, its name, quantity, value.
                Assert.Equal(par.Item3, redovi.Where(Function(r) r.Length > 4 AndAlso r(0) = par.Item2).Select(Function(r) String.Join("|", r(0), r(r.Length - 4), r(r.Length - 2), r(r.Length - 1))).ToArray())
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()
            Next
            ' The same items of the MP and PRO pages list their page's warehouses.
            For Each par In {Tuple.Create(CObj(f.rpMP), CObj(f.btnMPProdajaPoKupcima), "2"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPUlaziPoDobavljacima), "2"),
                             Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROProdajaPoKupcima), "3"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROUlaziPoDobavljacima), "3")}
                Dim p = Otvori(Of RMProdajaNabavkaUpitnaForm)(f, par.Item1, par.Item2)
                Ucitana(p)
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, p.GView.RowCount).Select(Function(i) Convert.ToString(p.GView.GetRowCellValue(i, "SKL_ID")))))
                ZatvoriPoruke(Sub() p.Close())
                p.Dispose()
            Next
        End Using
    End Sub

    ' The dialog that has the server make an inventory header: its kind (0: header only), then Kreiraj.
    Private Shared Function NoviNaServeru(ByVal otvori As Action) As Boolean
        Dim napravljen = False
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of NivelacijaServisiForm)().FirstOrDefault()
                                   If d Is Nothing OrElse napravljen Then Exit Sub
                                   napravljen = True
                                   d.cboVrsta.SelectedIndex = 0
                                   Klik(d.btnKreiraj)
                               End Sub
            t.Start()
            otvori()
            t.Stop()
        End Using
        Return napravljen
    End Function

    ' The stock from the inventories (btnPROInventuraStanje): an inventory of production warehouse 3 made through its
    ' screen (A1 counted 5, A2 7) is listed; with none ticked it warns; for it, today, A1's stock is 5 and A2's 7
    ' (nothing moved in that warehouse after it).
    <Fact>
    Public Sub InventoryStockStartsFromTheCountedQuantities()
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvori(Of InventuraForm)(f, f.rpPRO, f.btnPROInventura)
            Ucitana(n)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Assert.True(NoviNaServeru(Sub() Klik(n.btnNovoZaglavlje)))
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            ZatvoriPoruke(Sub() Klik(n.btnNovaStavka))
            For Each s In {({"A1", 5D}), ({"A2", 7D})}
                Unesi(n.txtSifra, CStr(s(0)))
                n.ceInvStanje.EditValue = s(1)
                Unesi(n.ceInvStanje, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() n.Close())

            Dim u = Otvori(Of InventuraStanjeUpitna)(f, f.rpPRO, f.btnPROInventuraStanje)
            Ucitana(u)
            Assert.Equal(1, u.gvInventure.RowCount)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnUcitaj)))
            u.gvInventure.SelectRow(0)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnUcitaj)))
            Assert.Equal({"A1|5", "A2|7"}, Enumerable.Range(0, u.gvStanje.RowCount).Select(Function(i) u.gvStanje.GetRowCellValue(i, "RMS_SIFRA") & "|" & CDec(u.gvStanje.GetRowCellValue(i, "STANJE")).ToString("0.##")).ToArray())
            ZatvoriPoruke(Sub() u.Close())
        End Using
    End Sub

    ' The screen's header list as its last load left it (the load runs on a thread of its own and binds on the screen's).
    Private Shared Function Ucitan(ByVal forma As Form) As Boolean
        Dim polje = Function(ime As String) forma.GetType().GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma)
        Dim grid = CType(forma.GetType().GetField("_GCZag", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma), DevExpress.XtraGrid.GridControl)
        Return SacekajDok(Function() polje("dtZag") IsNot Nothing AndAlso grid.DataSource Is polje("dtZag") AndAlso (polje("populateThread") Is Nothing OrElse Not CType(polje("populateThread"), Threading.Thread).IsAlive))
    End Function

    ' The product dialog a work order opens (modal): the code and quantity typed, then its save.
    Private Shared Function Proizvod(ByVal otvori As Action, ByVal sifra As String, ByVal kolicina As Decimal) As Integer
        Dim upisano = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of RadniNalogArtikalForm)().FirstOrDefault()
                                   If d Is Nothing OrElse upisano > 0 Then Exit Sub
                                   upisano = 1
                                   d.txtSifra.Text = sifra
                                   Dim e As New CancelEventArgs()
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

    ' The material used (btnPROUtroseniMaterijal): a work order of production warehouse 3 made through its screen (product
    ' A1 10, material A2 3 for it); without a code it warns; the material A2 shows its 3 used for A1 (10); the product A1
    ' shows the material A2 3 it took.
    <Fact>
    Public Sub UsedMaterialShowsTheWorkOrdersMaterialAndItsProduct()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.LookUpSkladistaNa.EditValue = 3S
            Assert.Equal(1, Proizvod(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
            r.txtBroj.Text = "1"
            Assert.True(Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
            Assert.True(SacekajDok(Function() r.LookUpZaSifru.Properties.DataSource IsNot Nothing AndAlso CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 1))
            ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
            Unesi(r.txtSifra, "A2")
            r.ceKolicina.EditValue = 3D
            Unesi(r.ceKolicina, "3")
            r.LookUpZaSifru.EditValue = CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows(0)("RMS_ID")
            Potvrdi(Sub() Klik(r.btnSnimiSta))
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 1 AndAlso CInt(r.GVSta.GetRowCellValue(0, "RMS_ID")) > 0))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() r.Close())

            Dim u = Otvori(Of UtroseniMaterijalPRO)(f, f.rpPRO, f.btnPROUtroseniMaterijal)
            Ucitana(u)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnOsvjezi)))
            For Each par In {Tuple.Create(CShort(0), "A2"), Tuple.Create(CShort(1), "A1")}
                Unesi(u.txtSifra, par.Item2)
                u.rgVrsta.EditValue = par.Item1
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnOsvjezi)))
                Assert.Equal({"A2|3|A1|10"}, Enumerable.Range(0, u.GView.RowCount).Select(Function(i) String.Join("|", u.GView.GetRowCellValue(i, "SIFRA_MAT"), CDec(u.GView.GetRowCellValue(i, "IZLAZ_MAT")).ToString("0.##"),
                                                                                                                   u.GView.GetRowCellValue(i, "SIFRA_PRO"), CDec(u.GView.GetRowCellValue(i, "ULAZ_PRO")).ToString("0.##"))).ToArray())
            Next
            ZatvoriPoruke(Sub() u.Close())
        End Using
    End Sub

    ' The FU page's inquiries over a service invoice (F-1 to K1: U1 2 x 50, U2 3 x 30): the invoices' turnover
    ' (btnFUPrometFaktura) lists F-1 with its selling value 190; the services' cards (btnFUKarticeUsluga) show its two
    ' lines out; the services' turnover (btnFUPrometUsluga) U1 2 and U2 3; the services' trade book (btnFUTKU2, and
    ' btnVPTKU on warehouse 1) the invoice with its retail value (222.30).
    <Fact>
    Public Sub ServiceInquiriesShowTheServiceInvoice()
        FakturaUsluga()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of PrometFakturaUpitnaForm)(f, f.rpFU, f.btnFUPrometFaktura)
            Ucitana(p)
            p.dtOdDat.DateTime = New Date(Today.Year, Today.Month, 1)
            p.chkDnevna.Checked = True
            Dim redovi = Ispisano(p.btnPrintaj)
            Assert.Equal({"F-1|Kupac d.o.o.|" & FormatNumber(190, 2)}, redovi.Where(Function(r) r.Length = 13 AndAlso r(2).Contains(CStr(Today.Year))).Select(Function(r) String.Join("|", r(1), r(5), r(10))).ToArray())
            ZatvoriPoruke(Sub() p.Close())

            Dim k = Otvori(Of RMKarticeUpitnaForm)(f, f.rpFU, f.btnFUKarticeUsluga)
            Ucitana(k)
            Assert.Equal(LR(603), k.Text)
            k.rgVrsta.SelectedIndex = 1
            redovi = Ispisano(k.btnPrintaj)
            Assert.Equal({"21|F-1|" & Kol(2), "21|F-1|" & Kol(3)}, redovi.Where(Function(r) r.Length > 20 AndAlso r(1) = "21").Select(Function(r) String.Join("|", r(1), r(2), r(r.Length - 6))).ToArray())
            ZatvoriPoruke(Sub() k.Close())

            Dim u = Otvori(Of RMPrometArtikalaUpitna)(f, f.rpFU, f.btnFUPrometUsluga)
            Ucitana(u)
            redovi = Ispisano(u.btnPrintaj)
            Assert.Equal({"U1|" & Kol(2), "U2|" & Kol(3)}, redovi.Where(Function(r) {"U1", "U2"}.Contains(r(0))).Select(Function(r) r(0) & "|" & r(2)).ToArray())
            ZatvoriPoruke(Sub() u.Close())

            ' The services' trade book of the FU page and of the VP, MP and PRO pages (btnVPTKU, btnMPTKU, btnPROTKU: the same
            ' screen on their page's warehouses, the first one focused).
            For Each par In {Tuple.Create(CObj(f.rpFU), CObj(f.btnFUTKU2), "1"), Tuple.Create(CObj(f.rpVP), CObj(f.btnVPTKU), "1,4"), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPTKU), "2"), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROTKU), "3")}
                Dim tk = Otvori(Of RMTrgKnjigeUpitnaForm)(f, par.Item1, par.Item2)
                Ucitana(tk)
                Assert.Equal(par.Item3, String.Join(",", Enumerable.Range(0, tk.GView.RowCount).Select(Function(i) Convert.ToString(tk.GView.GetRowCellValue(i, "SKL_ID")))))
                If par.Item3.StartsWith("1") Then
                    tk.deOdDatum.EditValue = New Date(Today.Year, Today.Month, 1)
                    tk.deDoDatum.EditValue = Today
                    redovi = Ispisano(tk.btnPrintaj)
                    Assert.Contains(redovi, Function(r) r.Length >= 4 AndAlso r(2).StartsWith("F-1") AndAlso r(r.Length - 1) = FormatNumber(222.3, 2))
                End If
                ZatvoriPoruke(Sub() tk.Close())
                tk.Dispose()
            Next
        End Using
    End Sub

    ' The all-warehouses box of the goods' value cards (btnVPKarticeRobe) and of the sales by buyer (btnVPProdajaPoKupcima):
    ' ticked, the grid lists every warehouse; cleared again, only the page's wholesale warehouses 1 and 4.
    <Fact>
    Public Sub AllWarehousesBoxClearedListsThePagesWarehousesAgain()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of RMKarticeRobeUpitna)(f, f.rpVP, f.btnVPKarticeRobe)
            Ucitana(k)
            k.chkSvaSkladista.Checked = True
            Assert.Equal("1,2,3,4", String.Join(",", Enumerable.Range(0, k.GView.RowCount).Select(Function(i) Convert.ToString(k.GView.GetRowCellValue(i, "SKL_ID")))))
            k.chkSvaSkladista.Checked = False
            Assert.Equal("1,4", String.Join(",", Enumerable.Range(0, k.GView.RowCount).Select(Function(i) Convert.ToString(k.GView.GetRowCellValue(i, "SKL_ID")))))
            ZatvoriPoruke(Sub() k.Close())
            k.Dispose()
            Dim p = Otvori(Of RMProdajaNabavkaUpitnaForm)(f, f.rpVP, f.btnVPProdajaPoKupcima)
            Ucitana(p)
            p.chkSvaSkladista.Checked = True
            Assert.Equal("1,2,3,4", String.Join(",", Enumerable.Range(0, p.GView.RowCount).Select(Function(i) Convert.ToString(p.GView.GetRowCellValue(i, "SKL_ID")))))
            p.chkSvaSkladista.Checked = False
            Assert.Equal("1,4", String.Join(",", Enumerable.Range(0, p.GView.RowCount).Select(Function(i) Convert.ToString(p.GView.GetRowCellValue(i, "SKL_ID")))))
            ZatvoriPoruke(Sub() p.Close())
            p.Dispose()
        End Using
    End Sub

End Class
