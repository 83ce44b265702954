Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The retail page's goods jobs whose answers the stand-in cloud server now works out from the kept documents (RobnoIzvjestajiIAkcije.vb):
' the store receives its goods through the program's own retail calculation (JobsInventureTests' seed and calculation),
' then an inventory is counted and printed through its screen, a second calculation of the same supplier's invoice is
' refused, more lines come into the calculation from a sheet and from a customer's exported invoice, its dependent cost
' is spread over its lines, a levelling is made from a sheet, the calculation's serial numbers are checked and listed, the
' supplier price lists' screen shows an article's stock, the store's stock is spread to another warehouse and an auxiliary
' document's barcode line takes its article. The licence flag GL_ROBNO is set by the tests
' (the stand-in licence server refuses).
Public Class JobsRobno2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' JobsInventureTests' seed, with a cost kind (transport, by value) and the goods account its dialog books it to.
        Dim folder = JobsInventureTests.Podaci()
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
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}, New Object() {"1310", "Roba u skladistu", "0", 1}})
        pisi("Troskovi", "tblTroskovi", {"TRO_ID", "TRO_NAZIV", "TRO_AKTIVNO", "TRO_CARINA", "TRO_KONTOROBA", "TRO_OSNOVICA"}, {New Object() {1, "Prevoz", 1, 0, "1310", ""}})
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        JobsInventureTests.Ucitaj()
        classTroskovi.QueueTroskovi(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0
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

    ' btnMPInventura: after the store received A1 10 and A2 20, a new inventory (its dialog: the header only) gets a note
    ' and A1 counted 8 and A2 20 through the line mask; its print (btnPrint) previews both lines with the articles' names
    ' under the note (the lines' order is their saves', which run side by side).
    <Fact>
    Public Sub InventoryPrintShowsTheCountedLinesWithTheirArticles()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim n = Otvori(Of InventuraForm)(f, f.rpMP, f.btnMPInventura)
            JobsInventureTests.Ucitana(n)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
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
                Klik(n.btnNovoZaglavlje)
                t.Stop()
            End Using
            Assert.True(napravljen)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            ZatvoriPoruke(Sub() Klik(n.btnIzmjeniZaglavlje))
            n.txtNapomena.Text = "Godisnji popis"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiZag)))
            Assert.True(SacekajDok(Function() Convert.ToString(n.GVZag.GetFocusedRowCellValue(n.colRMZ_NAPOMENA)) = "Godisnji popis"))
            ZatvoriPoruke(Sub() Klik(n.btnNovaStavka))
            For Each s In {({"A1", 8D}), ({"A2", 20D})}
                Unesi(n.txtSifra, CStr(s(0)))
                n.ceInvStanje.EditValue = s(1)
                Unesi(n.ceInvStanje, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            Assert.True(SacekajStavke(n.GVSta))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(n.btnPrint))
            Assert.Contains("Mlijeko", tekst)
            Assert.Contains("Hljeb", tekst)
            Assert.Contains("Godisnji popis", tekst)
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' btnMPKalkulacije: after the calculation of the supplier's invoice F-17, a second header of the same invoice is
    ' refused with a warning and not saved; with its own invoice number it is saved.
    <Fact>
    Public Sub SecondCalculationOfTheSameSupplierInvoiceIsRefused()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpMP, f.btnMPKalkulacije)
            JobsInventureTests.Ucitana(k)
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1))
            Klik(k.btnNovoZaglavlje)
            Unesi(k.txtDobavljac, "D1")
            Unesi(k.txtKontoPar, "4320")
            Unesi(k.txtKontoUlazniPDV, "2700")
            Unesi(k.txtFakturaDobav, "F-17")
            k.txtBroj.Text = "2"
            k.deDatumFaktura.EditValue = Today
            k.ceNetoFaktVrijednostEUR.EditValue = 10D
            ' The warning (under load a late refresh's box may come with it), and no second header.
            Assert.True(ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)) >= 1)
            Sacekaj(10)
            Assert.Equal(1, k.GVZag.RowCount)
            Unesi(k.txtFakturaDobav, "F-18")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 2))
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' The retail calculation after JobsInventureTests' (A1 10, A2 20 in store 2), opened on its screen with its two lines.
    Private Shared Function Kalkulacija(ByVal f As MainForm) As KalkulacijeForm
        JobsInventureTests.Kalkulacija(f)
        Dim k = Otvori(Of KalkulacijeForm)(f, f.rpMP, f.btnMPKalkulacije)
        JobsInventureTests.Ucitana(k)
        Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso k.GVSta.RowCount = 2))
        Return k
    End Function

    ' The sheet's columns and rows put into the Excel import's dialog (RMUpitnaImportExcel) and saved; gives the messages shown.
    Private Shared Function Uvezi(ByVal otvori As Action, ByVal kolone As String(), ByVal ParamArray redovi As Object()()) As Integer
        Return JobsStalna3Tests.Dijalog(Of RMUpitnaImportExcel)(otvori,
                                                              Sub(u)
                                                                  Dim t As New DataTable("List")
                                                                  For i = 0 To kolone.Length - 1
                                                                      t.Columns.Add(kolone(i), redovi(0)(i).GetType())
                                                                  Next
                                                                  For Each r In redovi
                                                                      t.Rows.Add(r)
                                                                  Next
                                                                  Dim sheet = u.RennovelExcel.Document.Worksheets.ActiveWorksheet
                                                                  sheet.Import(t, True, 0, 0)
                                                                  sheet.Selection = sheet.GetDataRange()
                                                                  Klik(u.btnSnimi)
                                                              End Sub)
    End Function

    ' A line of the screen's grid found by its code and quantity in: the values of the fields asked.
    Private Shared Function Linija(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal sifra As String, ByVal ulaz As Decimal, ByVal ParamArray polja As String()) As Decimal()
        Dim i = Enumerable.Range(0, gv.RowCount).Single(Function(x) CStr(gv.GetRowCellValue(x, "RMS_SIFRA")) = sifra AndAlso CDec(gv.GetRowCellValue(x, "RMS_ULAZ")) = ulaz)
        Return polja.Select(Function(p) Math.Round(CDec(gv.GetRowCellValue(i, p)), 4)).ToArray()
    End Function

    ' btnMPKalkulacije, Import Excel (code, quantity, price, discount): A2 4 at 0.50 less 10 % comes as a line in at the NC
    ' 0.45, the store's MPC 1.00 kept and its VPC taken out of it (17 % tax).
    <Fact>
    Public Sub CalculationTakesASheetsLinesAtTheSuppliersPriceLessItsDiscount()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Kalkulacija(f)
            Assert.Equal(0, Uvezi(Sub() JobsStalnaTests.KlikStavke(k.btnImportExcel), {"Sifra", "Kolicina", "Cijena", "POPUST"}, {"A2", 4D, 0.5D, 10D}))
            Assert.True(SacekajDok(Function() k.GVSta.RowCount = 3))
            Assert.Equal({0.5D, 10D, 0.45D, 1D, 0.8547D, 1.8D}, Linija(k.GVSta, "A2", 4D, "RMS_FC", "RMS_POPUSTPOS", "RMS_NC", "RMS_MPC", "RMS_VPC", "RMS_ULAZNV"))
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' btnMPKalkulacije, Import Cloud XML: an invoice as a supplier's LineWin exports it for its customer (FaktureForm's cloud
    ' XML: the header and its lines' code, quantity out, VPC and discount) gives the calculation a line in of A1 6 at the
    ' invoice's VPC less its discount, 0.80 less 25 %.
    <Fact>
    Public Sub CalculationTakesTheLinesOfACustomersExportedInvoice()
        Dim fajl = Path.Combine(Path.GetTempPath(), "Faktura_" & Guid.NewGuid().ToString("N") & ".xml")
        Dim ds As New DataSet("Faktura")
        Dim z = ds.Tables.Add("tblRMZag")
        For Each c In {"zagid", "datumdokumenta", "vrstadokumenta", "kupac", "brojdokumenta"}
            z.Columns.Add(c)
        Next
        z.Rows.Add("7", Today.ToString("yyyy-MM-dd"), "21", "K1", "F-7")
        Dim st = ds.Tables.Add("tblRMSta")
        For Each c In {"sifra", "izlaz", "vpc", "mpc", "tarifa", "popustpos", "dodatniopis", "zagid"}
            st.Columns.Add(c)
        Next
        st.Rows.Add("A1", "6", "0.8", "1.1", "E", "25", "ExportCloud", "7")
        ds.WriteXml(fajl, XmlWriteMode.IgnoreSchema)
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = Kalkulacija(f)
                JobsStalnaTests.KlikStavke(k.btnImportCloudXML)
                Dim d = Application.OpenForms.OfType(Of KalkImportTekDok)().Single()
                d.txtDatoteka.Text = fajl
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(d.btnPrihvati)))
                Assert.True(SacekajDok(Function() k.GVSta.RowCount = 3))
                Assert.Equal({0.8D, 25D, 0.6D, 2D}, Linija(k.GVSta, "A1", 6D, "RMS_FC", "RMS_POPUSTPOS", "RMS_NC", "RMS_MPC"))
                ZatvoriPoruke(Sub() k.Close())
            End Using
        Finally
            File.Delete(fajl)
        End Try
    End Sub

    ' btnMPNivelacija: a new levelling of store 2 (its dialog: the header only), then Import Excel (SIFRA, CIJENA) A1 at 2.50:
    ' its line counts the book of the day, 10 at 2.00 (20.00), to the new MPC, a levelling of 5.00, its tax 0.73.
    <Fact>
    Public Sub LevellingFromASheetCountsEachNewPriceAgainstTheBook()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim n = Otvori(Of NivelacijaForm)(f, f.rpMP, f.btnMPNivelacija)
            JobsInventureTests.Ucitana(n)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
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
                Klik(n.btnNovoZaglavlje)
                t.Stop()
            End Using
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.Equal(0, Uvezi(Sub() JobsStalnaTests.KlikStavke(n.btnImportExcel), {"SIFRA", "CIJENA"}, {"A1", 2.5D}))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1))
            Assert.Equal({2D, 2.5D, 5D, 0.73D}, {"RMS_FC", "RMS_MPC", "RMS_ULAZMPV", "RMS_ULAZPOREZV"}.Select(Function(p) Math.Round(CDec(n.GVSta.GetRowCellValue(0, p)), 2)).ToArray())
            Assert.Equal(2D, Decimal.Parse(CStr(n.GVSta.GetRowCellValue(0, "RMS_POS_DOKTOR")), Globalization.CultureInfo.InvariantCulture))
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' The calculation's serial numbers (SN-1 for the whole 10 of A1, kept as its serial numbers' screen keeps them): its
    ' menu "check the auxiliary records" shows A1's 10 in covered by them and A2's 20 not; AL "Evidencije" finds SN-1 on A1.
    <Fact>
    Public Sub CalculationsSerialNumbersAreCheckedAgainstItsLinesAndFound()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Kalkulacija(f)
            Dim a1 = k.GVSta.LocateByValue(0, k.colRMS_SIFRA, "A1")
            Dim t As New DataTable("SerBr")
            For Each c In {"SB_ID", "SB_STAID", "SB_SIFRA", "SB_SERBR", "SB_SKLAD", "SB_DOK", "SB_DATDOK", "SB_ULAZ", "SB_IZLAZ", "SB_GARANCIJAMJESECI", "SB_CT", "SB_ROK", "SB_VD", "SB_ZAGID", "SB_TIP"}
                t.Columns.Add(c, If(c = "SB_ULAZ" OrElse c = "SB_IZLAZ", GetType(Decimal), If(c = "SB_DATDOK" OrElse c = "SB_ROK", GetType(Date), GetType(String))))
            Next
            Dim zag = CStr(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID))
            t.Rows.Add("-1", CStr(k.GVSta.GetRowCellValue(a1, "RMS_ID")), "A1", "SN-1", "2", "1", Today, 10D, 0D, "12", "", DBNull.Value, "62", zag, "0")
            Assert.Equal("", classRMSta.SerijskiSnimi_DT_ZagID(zag, t, 0))
            k.cm_ProvjeraPomocneEvidencije.PerformClick()
            Dim p = f.MdiChildren.OfType(Of ProvjeraPomEvidencijeForm)().Single()
            JobsInventureTests.Ucitana(p)
            Dim provjera = CType(p.GCC.DataSource, DataTable)
            Assert.Equal({"A1 10 10 True", "A2 20 0 False"}, provjera.Rows.Cast(Of DataRow)().Select(Function(r) r("RMS_SIFRA") & " " & CDec(r("RMS_ULAZ")).ToString("0") & " " & CDec(r("SB_ULAZ")).ToString("0") & " " & CStr(r("SB_OK"))).OrderBy(Function(x) x))
            p.Close()
            Dim e = Otvori(Of PomocneEvidencijeForm)(f, f.rpALATI, f.ALEvidencije)
            e.txtSerBr.Text = "SN-1"
            Klik(e.btnPrikazi)
            Dim nadjeno = CType(e.GControl.DataSource, DataTable)
            Assert.Equal({"A1 Mlijeko SN-1"}, nadjeno.Rows.Cast(Of DataRow)().Select(Function(r) r("SB_SIFRA") & " " & r("ART_NAZIV") & " " & r("SB_SERBR")))
            e.Close()
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' AL "cijene dobavljaca" on our price list of store 2 (the firm's setting): A1's info shows store 2's stock 10 after the
    ' calculation and its lowest purchase price, 1.20 of today.
    <Fact>
    Public Sub SupplierPriceListsShowAnArticlesStockAndLowestPurchasePrice()
        Dim kljuc = FirmaSettingsEnum.CD_.ToString & "LokalniCjenovnik"
        FirmaSettings.Add(New classFirmaSettings With {.Naziv = kljuc, .Value1 = "2", .Value2 = "", .uBazi = 0}, kljuc)
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsInventureTests.Kalkulacija(f)
                Dim d = JobsAlatiTests.Pokreni(Of CjenDobavBeldeliaForm)(f, f.rpALATI, f.ALCjeneDobavljaca)
                Assert.True(SacekajDok(Function() d.gvCijene.RowCount = 2))
                ' A change of focus asks for the article's info on a worker thread; where A1 is focused already, A2 is focused
                ' first and its answer awaited, so that it cannot come after A1's.
                Dim info = Function() TryCast(d.GCArtikalInfo.DataSource, DataTable)
                Dim a1 = d.gvCijene.LocateByValue(0, d.colSKC_SIFRA, "A1")
                If d.gvCijene.FocusedRowHandle = a1 Then
                    d.gvCijene.FocusedRowHandle = d.gvCijene.LocateByValue(0, d.colSKC_SIFRA, "A2")
                    Assert.True(SacekajDok(Function() info() IsNot Nothing AndAlso info().Rows.Count = 1 AndAlso CStr(info().Rows(0)("ART_SIFRA")) = "A2"))
                End If
                d.gvCijene.FocusedRowHandle = a1
                Assert.True(SacekajDok(Function() info() IsNot Nothing AndAlso info().Rows.Count = 1 AndAlso CStr(info().Rows(0)("ART_SIFRA")) = "A1"))
                Assert.Equal("2 Prodavnica 1 10", info().Rows(0)("SKLADISTE") & " " & info().Rows(0)("SKLADISTENAZIV") & " " & CDec(info().Rows(0)("STANJE")).ToString("0"))
                Assert.True(SacekajDok(Function() d.lblNajnizaNC.Text.Contains(FormatDateTime(Today, DateFormat.ShortDate))))
                Assert.Contains(FMDec(1.2D, gNC).ToString(), d.lblNajnizaNC.Text)
                d.Close()
            End Using
        Finally
            FirmaSettings.Remove(kljuc)
        End Try
    End Sub

    ' The same screen: A2 is focused while the network is slow for one of its two questions (held until A1's are
    ' answered), then A1; when A2's answer comes late, the info still shows A1's stock and purchases.
    <Fact>
    Public Sub SupplierPriceListsKeepTheFocusedArticlesInfoWhenAnEarlierArticlesAnswerComesLate()
        Dim kljuc = FirmaSettingsEnum.CD_.ToString & "LokalniCjenovnik"
        FirmaSettings.Add(New classFirmaSettings With {.Naziv = kljuc, .Value1 = "2", .Value2 = "", .uBazi = 0}, kljuc)
        ' A connection to the server for the forwarding below, besides the two the program's questions may take.
        Dim spojevi = Net.ServicePointManager.FindServicePoint(New Uri(CloudBaseAddress()))
        spojevi.ConnectionLimit += 1
        Try
            Using f As New MainForm, l As New Net.HttpListener
                Dim h = f.Handle
                JobsInventureTests.Kalkulacija(f)
                Dim d = JobsAlatiTests.Pokreni(Of CjenDobavBeldeliaForm)(f, f.rpALATI, f.ALCjeneDobavljaca)
                Assert.True(SacekajDok(Function() d.gvCijene.RowCount = 2))
                ' The article of the sales-and-stock grid and the NC of the purchases grid.
                Dim tabela = Function(g As DevExpress.XtraGrid.GridControl) TryCast(g.DataSource, DataTable)
                Dim prikaz = Function() If(tabela(d.GCArtikalInfo)?.Rows.Count = 1, CStr(tabela(d.GCArtikalInfo).Rows(0)("ART_SIFRA")), "") & " " &
                                        If(tabela(d.GCNabavka)?.Rows.Count = 1, CDec(tabela(d.GCNabavka).Rows(0)("RMS_NC")).ToString("0.00"), "")
                ' A question taken by a listener of the service's own address is put to the server and its answer handed back.
                Dim proslijedi = Sub(z As Net.HttpListenerContext)
                                     Using w As New Net.WebClient
                                         w.Headers("SOAPAction") = z.Request.Headers("SOAPAction")
                                         w.Headers("Content-Type") = z.Request.ContentType
                                         Dim odgovor = w.UploadData(z.Request.Url, New BinaryReader(z.Request.InputStream).ReadBytes(CInt(z.Request.ContentLength64)))
                                         Try
                                             z.Response.ContentType = w.ResponseHeaders("Content-Type")
                                             z.Response.OutputStream.Write(odgovor, 0, odgovor.Length)
                                             z.Response.Close()
                                         Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
                                             ' The question was given up (its caller hung up).
                                         End Try
                                     End Using
                                 End Sub
                d.gvCijene.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
                Dim adresa = Get_BL_Service_URI("CloudRMServisi") & "/"
                l.Prefixes.Add(adresa)
                l.Start()
                Dim prvi = l.GetContextAsync()
                d.gvCijene.FocusedRowHandle = d.gvCijene.LocateByValue(0, d.colSKC_SIFRA, "A2")
                Assert.True(SacekajDok(Function() prvi.IsCompleted))
                Dim drugi = l.GetContextAsync()
                Assert.True(SacekajDok(Function() drugi.IsCompleted))
                l.Prefixes.Remove(adresa)
                proslijedi(drugi.Result)
                d.gvCijene.FocusedRowHandle = d.gvCijene.LocateByValue(0, d.colSKC_SIFRA, "A1")
                Assert.True(SacekajDok(Function() prikaz() = "A1 1.20"))
                proslijedi(prvi.Result)
                Sacekaj()
                Assert.Equal("A1 1.20", prikaz())
                d.Close()
            End Using
        Finally
            spojevi.ConnectionLimit -= 1
            FirmaSettings.Remove(kljuc)
        End Try
    End Sub

    ' btnMPPomDok, the stock's spread (PomocniDokumentiRasporedPRI) from store 2: its stock A1 10 and A2 20; 4 of A1 to
    ' warehouse 1 saved makes the transfer, after which the store's stock shows A1 6.
    <Fact>
    Public Sub StoresStockIsSpreadToAnotherWarehouse()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim p = Otvori(Of PomocniDokumentiForm)(f, f.rpMP, f.btnMPPomDok)
            JobsNarudzbeTests.Ucitana(p)
            JobsStalnaTests.KlikStavke(p.btnServisRaspodjeleLagera)
            Dim r = f.MdiChildren.OfType(Of PomocniDokumentiRasporedPRI)().Single()
            JobsInventureTests.Ucitana(r)
            Dim lager = Function() Enumerable.Range(0, r.GVSta.RowCount).Select(Function(i) r.GVSta.GetRowCellValue(i, "RMS_SIFRA") & " " & CDec(r.GVSta.GetRowCellValue(i, "RMS_ULAZ")).ToString("0")).ToArray()
            r.LookUpSkladista.EditValue = 2S
            Assert.Equal({"A1 10", "A2 20"}, lager())
            Assert.True(SacekajDok(Function() r.gvArtikalInfo.RowCount = 1))
            r.gvArtikalInfo.FocusedRowHandle = 0
            r.gvArtikalInfo.SetRowCellValue(0, r.colPRENOS, 4D)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnSnimi)))
            r.LookUpSkladista.EditValue = 1S
            r.LookUpSkladista.EditValue = 2S
            Assert.Equal({"A1 6", "A2 20"}, lager())
            r.Close()
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' btnMPKalkulacije: the calculation (net invoice value 29.25) changed to carry transport 2.925 (no VAT, from D1) and
    ' saved, then its service "spread the dependent costs": each line's NC takes its 10 % share, A1 1.20 -> 1.32, A2 0.60 -> 0.66.
    <Fact>
    Public Sub CalculationsDependentCostIsSpreadOverItsLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Kalkulacija(f)
            Klik(k.btnIzmjeniZaglavlje)
            Dim greska As Exception = Nothing
            JobsPodformeTests.UDijalogu(Of ZavisniTroskoviForm)(Sub() Klik(k.btnNoviZavisni),
                                                               Sub(d)
                                                                   Try
                                                                       d.LookUpZavisniTrosak.EditValue = CType(d.LookUpZavisniTrosak.Properties.DataSource, DataTable).Rows(0)("VM")
                                                                       JobsPodformeTests.RM("Unesi", d.txtKontoOsnovica, "1310")
                                                                       JobsPodformeTests.RM("Unesi", d.txtDobavljac, "D1")
                                                                       JobsPodformeTests.RM("Unesi", d.txtKontoPar, "4320")
                                                                       JobsPodformeTests.RM("Unesi", d.txtKontoPDV, "2700")
                                                                       d.txtFaktura.Text = "T-5"
                                                                       d.deDatumFakture.EditValue = Today
                                                                       d.ceOsnovica.EditValue = 2.925D : d.cePDV.EditValue = 0D : d.ceIznos.EditValue = 2.925D
                                                                       ZatvoriPoruke(Sub() Klik(d.btnSnimi))
                                                                   Catch ex As Exception
                                                                       greska = ex
                                                                   Finally
                                                                       If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                                                                   End Try
                                                               End Sub)
            If greska IsNot Nothing Then Throw greska
            Assert.Equal(1, k.GVZavTroskovi.RowCount)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Sacekaj(10)
            Assert.Equal(0, ZatvoriPoruke(Sub() JobsStalnaTests.KlikStavke(k.btnServisRasporedZavTroskova)))
            Dim nc = Function(sifra As String, ulaz As Decimal) Linija(k.GVSta, sifra, ulaz, "RMS_NC", "RMS_ZAVISNI_NIV")
            Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2 AndAlso nc("A1", 10D)(0) <> 1.2D))
            Assert.Equal({1.32D, 0.12D}, nc("A1", 10D))
            Assert.Equal({0.66D, 0.06D}, nc("A2", 20D))
            Sacekaj(10)
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' btnMPPomDok: a line taken by its barcode 3870001 before any article has it keeps no code; once A1 has the barcode (kept
    ' as the articles' barcodes keep it, the cache reloaded), "check the articles" gives the line A1 and its name.
    <Fact>
    Public Sub AuxiliaryDocumentsBarcodeLineTakesItsArticleOnceTheBarcodeIsKnown()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of PomocniDokumentiForm)(f, f.rpMP, f.btnMPPomDok)
            JobsNarudzbeTests.Ucitana(p)
            Assert.True(JobsProizvodnjaTests.Ucitan(p))
            ZatvoriPoruke(Sub() Klik(p.btnNovoZaglavlje))
            p.txtNaslov.Text = "Prijem po barkodu"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colPZ_ID)) > 0))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnNovaStavka)))
            p.txtBarKod.Text = "3870001"
            p.ceKolicina.EditValue = 3D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiSta)))
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 1 AndAlso CInt(p.GVSta.GetRowCellValue(0, p.colPS_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(p.btnOtkaziSta))
            Assert.Equal("", CStr(p.GVSta.GetRowCellValue(0, p.colPS_SIFRA)))
            Dim b = classArtikalBarkodovi.InicijalizacijaPraznogDS().Tables(0).NewRow()
            b("ART_BARKOD") = "3870001" : b("ART_SIFRA") = "A1" : b("ART_MULTIPLIKATOR") = 1S
            Assert.Equal("", CStr(New classArtikalBarkodovi().SnimiSync(True, b)))
            classArtikal.QueueArtikalBarkodovi(1)
            Assert.True(SacekajDok(Function() classArtikal.cacheArtikalBarkodovi IsNot Nothing AndAlso classArtikal.cacheArtikalBarkodovi.Rows.Find("3870001") IsNot Nothing))
            JobsStalnaTests.KlikStavke(p.btnProvjeraArtikala)
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 1 AndAlso CStr(p.GVSta.GetRowCellValue(0, p.colPS_SIFRA)) = "A1"))
            Assert.Equal("Mlijeko", CStr(p.GVSta.GetRowCellValue(0, "ART_NAZIV")))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' The same spread saved twice: the second save, with nothing newly entered, makes no second transfer, so the
    ' store's stock shows A1 6, not 2.
    <Fact>
    Public Sub StoresStockSpreadSavedTwiceIsTransferredOnce()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim p = Otvori(Of PomocniDokumentiForm)(f, f.rpMP, f.btnMPPomDok)
            JobsNarudzbeTests.Ucitana(p)
            JobsStalnaTests.KlikStavke(p.btnServisRaspodjeleLagera)
            Dim r = f.MdiChildren.OfType(Of PomocniDokumentiRasporedPRI)().Single()
            JobsInventureTests.Ucitana(r)
            Dim lager = Function() Enumerable.Range(0, r.GVSta.RowCount).Select(Function(i) r.GVSta.GetRowCellValue(i, "RMS_SIFRA") & " " & CDec(r.GVSta.GetRowCellValue(i, "RMS_ULAZ")).ToString("0")).ToArray()
            r.LookUpSkladista.EditValue = 2S
            Assert.True(SacekajDok(Function() r.gvArtikalInfo.RowCount = 1))
            r.gvArtikalInfo.FocusedRowHandle = 0
            r.gvArtikalInfo.SetRowCellValue(0, r.colPRENOS, 4D)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnSnimi)))
            ZatvoriPoruke(Sub() Klik(r.btnSnimi))
            r.LookUpSkladista.EditValue = 1S
            r.LookUpSkladista.EditValue = 2S
            Assert.Equal({"A1 6", "A2 20"}, lager())
            r.Close()
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' btnMPKalkulacije: a dependent cost of goods not yet invoiced (the calculation's "unbilled goods" ticked) keeps its
    ' delivery note's caption and no VAT row once its cost type is chosen.
    <Fact>
    Public Sub UnbilledGoodsDependentCostKeepsItsCaptionOnceItsCostIsChosen()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Kalkulacija(f)
            Klik(k.btnIzmjeniZaglavlje)
            k.chkNefakturisanaRoba.Checked = True
            Dim faktura As String = Nothing
            Dim pdv = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Dim greska As Exception = Nothing
            JobsPodformeTests.UDijalogu(Of ZavisniTroskoviForm)(Sub() Klik(k.btnNoviZavisni),
                                                               Sub(d)
                                                                   Try
                                                                       d.LookUpZavisniTrosak.EditValue = CType(d.LookUpZavisniTrosak.Properties.DataSource, DataTable).Rows(0)("VM")
                                                                       faktura = d.lblFaktura.Text
                                                                       pdv = d.lblPDV.Visibility
                                                                   Catch ex As Exception
                                                                       greska = ex
                                                                   Finally
                                                                       d.Close()
                                                                   End Try
                                                               End Sub)
            If greska IsNot Nothing Then Throw greska
            Assert.Equal(LR(444, -1), faktura)
            Assert.Equal(DevExpress.XtraLayout.Utils.LayoutVisibility.Never, pdv)
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

End Class
