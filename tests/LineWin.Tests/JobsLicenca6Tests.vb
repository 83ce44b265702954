Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The production and goods jobs that change under a licence option (LomPoslova, Braravik, SofaMM), run behind it: the
' stand-in licence server refuses, so each test grants its option itself (modMain's set of options) and takes it back;
' the main window opens the job, the stand-in cloud server (stubs/CloudServer) answers it from what was kept. The seed is
' JobsUpitiTests' (warehouses 1 and 4 wholesale, 2 retail, 3 production, D1, K1, A1 and A2 with their prices).
Public Class JobsLicenca6Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly folder As String
    Private ReadOnly glavne As New List(Of MainForm)
    Private ReadOnly staro As Integer()

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In glavne
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server?.Stop()
        GL_ROBNO = staro(0) : GL_PRO = staro(1)
    End Sub

    ''' <summary>The stand-in server started on the seed folder as it is now, the articles with their replacement codes and the TecDoc
    ''' export's brand, supplier and TecDoc numbers (A3 without its TecDoc number), the code lists loaded.</summary>
    Private Sub Pokreni()
        Dim ds As New DataSet("Artikli")
        Dim t = ds.Tables.Add("tblArtikli")
        For Each k In {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE", "ART_ZAMJENSKI", "ART_MARKA", "ART_PROIZVID", "ART_TEKDOK"}
            t.Columns.Add(k)
        Next
        t.Rows.Add("A1", "Mlijeko", "l", "1", "E", "346", "true", "1", "Z-101", "M-1", "P1", "T-1") : t.Rows.Add("A2", "Hljeb", "kom", "1", "E", "346", "true", "2", "Z-202", "M-2", "P1", "T-2")
        t.Rows.Add("A3", "Sol", "kg", "1", "E", "346", "true", "5", "", "M-3", "P1", "")
        ds.WriteXml(Path.Combine(folder, "Artikli.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsUpitiTests.Ucitaj()
    End Sub

    ''' <summary>The main window shown as the program starts it for the signed-in user (its start sets the licence, so a test grants its
    ''' option after it); a field shown only under the licence is then visible.</summary>
    Private Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        glavne.Add(f)
        ZatvoriPoruke(Sub() f.Show())
        Sacekaj(10)
        Return f
    End Function

    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
        Return forma
    End Function

    ''' <summary>A field as a person fills it: the text, then leaving the field (Validating, Validated).</summary>
    Private Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        ZatvoriPoruke(Sub()
                          GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                          If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                      End Sub)
    End Sub

    ' LomPoslova: the article's card and simple card (VP) name the article's replacement code in their subtitle, the stock
    ' list gives it in its column "Zamjenska-Šifra" (A1 Z-101, A2 Z-202).
    <Fact>
    Public Sub CardsAndStockListNameTheReplacementCodeUnderLomPoslova()
        Pokreni()
        JobsUpitiTests.Dokumenti()
        JobsLicencaTests.SaLicencom("LomPoslova",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    For Each stavka In {f.btnVPKarticaArtikla, f.btnVPKarticaArtiklaSimple}
                        Dim k = Ucitaj(Otvori(Of RMKarticaUpitnaForm)(f, f.rpVP, stavka))
                        Unesi(k.txtSifra, "A1")
                        Assert.Contains("[Z-101]", JobsBezMenija2Tests.TekstPregleda(Sub() Klik(k.btnPrintaj)))
                        ZatvoriPoruke(Sub() k.Close())
                    Next
                    Dim l = Ucitaj(Otvori(Of RMLagerUpitnaForm)(f, f.rpVP, f.btnVPLagerLista))
                    Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(l.btnPrintaj))
                    Assert.Contains("Zamjenska-Šifra", tekst)
                    Assert.True(tekst.IndexOf("Z-101") < tekst.IndexOf("Z-202") AndAlso tekst.IndexOf("Z-101") > 0, tekst)
                    ZatvoriPoruke(Sub() l.Close())
                End Using
            End Sub)
    End Sub

    ''' <summary>The product dialog a work order opens (modal): the code, quantity and labour price typed, then its save.</summary>
    Private Shared Function Proizvod(ByVal otvori As Action, ByVal sifra As String, ByVal kolicina As Decimal, ByVal cijenaRada As Decimal) As Boolean
        Dim vidljiva = False
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of RadniNalogArtikalForm)().FirstOrDefault()
                                   If d Is Nothing OrElse Not d.Visible Then Exit Sub
                                   t.Stop()
                                   Unesi(d.txtSifra, sifra)
                                   d.ceKolicinaA.EditValue = kolicina
                                   vidljiva = d.ceCijenaRada.Visible
                                   d.ceCijenaRada.EditValue = cijenaRada
                                   Klik(d.btnSnimi)
                                   If d.Visible Then d.Close()
                               End Sub
            t.Start()
            otvori()
            t.Stop()
        End Using
        Return vidljiva
    End Function

    ' LomPoslova: a work order of production warehouse 3 (PRO Radni nalozi) takes its products' labour price (A1 10 at
    ' 2.5, A2 5 at 1.25) and its material's piece count (A2 3 for A1, 4 pieces); the order read back keeps them.
    <Fact>
    Public Sub WorkOrderKeepsTheLabourPriceAndPieceCountUnderLomPoslova()
        Pokreni()
        Dim f = Glavna()
        JobsLicencaTests.SaLicencom("LomPoslova",
            Sub()
                Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
                Assert.True(JobsProizvodnjaTests.Ucitan(r))
                ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
                r.LookUpSkladistaNa.EditValue = 3S
                Assert.True(Proizvod(Sub() Klik(r.btnNoviArtikal), "A1", 10D, 2.5D))
                Assert.True(Proizvod(Sub() Klik(r.btnNoviArtikal), "A2", 5D, 1.25D))
                r.txtBroj.Text = "1"
                Assert.True(JobsProizvodnjaTests.Ucitan(r))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
                Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
                Assert.True(SacekajDok(Function() r.LookUpZaSifru.Properties.DataSource IsNot Nothing AndAlso CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 2))
                Dim proizvodi = CType(r.LookUpZaSifru.Properties.DataSource, DataTable)
                Assert.Equal({"A1|2.5", "A2|1.25"}, proizvodi.Rows.Cast(Of DataRow)().Select(Function(p) p("RMS_SIFRA") & "|" & CDec(p("RMS_POS_UDIOZAVODA")).ToString("0.##", Globalization.CultureInfo.InvariantCulture)).OrderBy(Function(x) x).ToArray())
                ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
                Assert.True(r.ceKoeficijentKolicine.Visible)
                Unesi(r.txtSifra, "A2")
                r.ceKolicina.EditValue = 3D
                Unesi(r.ceKolicina, "3")
                r.ceKoeficijentKolicine.EditValue = 4D
                r.LookUpZaSifru.EditValue = proizvodi.Select("RMS_SIFRA = 'A1'")(0)("RMS_ID")
                ZatvoriPoruke(Sub() Klik(r.btnSnimiSta))
                Assert.True(SacekajDok(Function() r.GVSta.RowCount = 1 AndAlso CInt(r.GVSta.GetRowCellValue(0, "RMS_ID")) > 0))
                Dim id = CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID))
                ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
                Sacekaj(10)
                ZatvoriPoruke(Sub() r.Close())
                Dim materijal = classRMSta.PopulateGridStaFakt(id).Rows.Cast(Of DataRow)().Single()
                Assert.Equal(4D, CDec(materijal("RMS_POS_UDIOZAVODA")))
            End Sub)
    End Sub

    ' An invoice or pro-forma of the page's item (PRO Fakture: warehouse 3) to K1 with a note: A1 4 at 2.00 with the share
    ' 0.123456, A2 10 at 1.00.
    Private Shared Function Faktura(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As FaktureForm
        Dim fak = Otvori(Of FaktureForm)(f, strana, komanda)
        Dim h = fak.Handle
        Ucitaj(fak)
        Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
        Klik(fak.btnNovoZaglavlje)
        Unesi(fak.txtKupac, "K1") : Unesi(fak.txtKontoPar, "2110") : Unesi(fak.txtObrJed, "1")
        fak.txtNapomena.Text = "Isporuka do petka"
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
        For Each s In {({"A1", 4D, 2D, 0.123456D}), ({"A2", 10D, 1D, 0D})}
            Klik(fak.btnNovaStavka)
            Unesi(fak.txtSifra, CStr(s(0)))
            SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text))
            fak.ceKolicina.EditValue = s(1) : Unesi(fak.ceKolicina, CStr(s(1)))
            fak.ceVPC.EditValue = s(2) : Unesi(fak.ceVPC, CStr(s(2)))
            fak.cePOSUdioZavoda.EditValue = s(3)
            JobsDokumenti2Tests.Tekstovi(Sub() Klik(fak.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
        Klik(fak.btnOtkaziSta)
        Sacekaj(10)
        Return fak
    End Function

    ''' <summary>The text of the preview the invoice's print window opens for the print kind (rgVrstaDokumenta).</summary>
    Private Shared Function Ispis(ByVal fak As FaktureForm, ByVal vrsta As Short) As String
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
        Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
        p.rgVrstaDokumenta.EditValue = vrsta
        Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnPrint))))
        p.Close()
        Return tekst
    End Function

    ' The production invoice under LomPoslova: its line shows the share to 6 decimals (0.123456); the print kind 6 is the
    ' production invoice with service (RMFakturaUCD: each line's "Kat:" text), the delivery note (kind 5) leaves out the
    ' packaging (no " pk:" after the names), as the barcode delivery note does (kind 13: no packaging 0.00 in A1's row).
    ' Under SofaMM the warranty print (kind 3) leaves out the invoice's note.
    <Fact>
    Public Sub ProductionInvoicePrintsUnderLomPoslovaAndSofaMM()
        Pokreni()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Faktura(f, f.rpPRO, f.btnPROFakture)
            JobsLicencaTests.SaLicencom("LomPoslova",
                Sub()
                    fak.GVSta.FocusedRowHandle = fak.GVSta.LocateByValue(0, fak.colRMS_SIFRA, "A1")
                    ZatvoriPoruke(Sub() Klik(fak.btnIzmjeniStavku))
                    Assert.Equal(0.123456D, CDec(fak.cePOSUdioZavoda.EditValue))
                    Klik(fak.btnOtkaziSta)
                    Assert.Contains("Kat:", Ispis(fak, 6S))
                    Dim otpremnica = Ispis(fak, 5S)
                    Assert.Contains("Mlijeko", otpremnica)
                    Assert.DoesNotContain(" pk:", otpremnica)
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
                    Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                    p.rgVrstaDokumenta.EditValue = 13S
                    Dim red = JobsUpitiTests.Ispisano(p.btnPrint).Single(Function(r) r.Contains("A1"))
                    p.Close()
                    Assert.DoesNotContain(FormatNumber(0, 2), red)
                End Sub)
            Assert.Contains("Isporuka do petka", Ispis(fak, 3S))
            JobsLicencaTests.SaLicencom("SofaMM", Sub() Assert.DoesNotContain("Isporuka do petka", Ispis(fak, 3S)))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' Braravik: a customer order's warehouse order (VP Narudzbe kupaca, its print menu) and a pro-forma's (VP Predracuni, print
    ' kind 3) list the lines by their location (the price list's description: A2 on shelf A before A1 on shelf B) and print
    ' the location in place of the serial number.
    <Fact>
    Public Sub WarehouseOrderListsTheLinesByLocationUnderBraravik()
        Dim podaci = JobsDokumenti2Tests.Podaci()
        Dim ds As New DataSet("SkladCijene_Stream")
        Dim t = ds.Tables.Add("tblSkladCijene")
        For Each k In {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_OPIS"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "A1", "8", "10", "11.70", "true", "true", "Regal B") : t.Rows.Add(1, "A2", "4", "5", "5.85", "true", "true", "Regal A")
        ds.WriteXml(Path.Combine(podaci, "SkladCijene_Stream.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, podaci, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsDokumenti2Tests.Sifre()
        JobsDokumenti2Tests.Narudzba()
        JobsLicencaTests.SaLicencom("Braravik",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim nar = JobsDokumenti2Tests.Kupaca(f, f.rpVP, f.btnVPNarudzbeKupaca)
                    Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso nar.GVSta.RowCount = 2))
                    Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Assert.Equal(0, ZatvoriPoruke(Sub() JobsDokumenti2Tests.KlikStavke(nar.btnNalogSkladistu))))
                    Assert.True(tekst.IndexOf("Regal A") > 0 AndAlso tekst.IndexOf("Regal A") < tekst.IndexOf("Regal B"), tekst)
                    Assert.True(tekst.IndexOf("Hljeb") < tekst.IndexOf("Mlijeko"), tekst)
                    ZatvoriPoruke(Sub() nar.Close())
                    Dim pre = Faktura(f, f.rpVP, f.btnVPPredracuni)
                    tekst = Ispis(pre, 3S)
                    Assert.True(tekst.IndexOf("Regal A") > 0 AndAlso tekst.IndexOf("Regal A") < tekst.IndexOf("Regal B"), tekst)
                    ZatvoriPoruke(Sub() pre.Close())
                End Using
            End Sub)
    End Sub


    ' The articles' options (SIF Artikli, its options list): under LomPoslova the list has the GS replacement groups' import
    ' (9), which sets the import panel to it (its code "0", the DBF import's "1"); under SofaMM the TecDoc export (13) takes HARTNR from the
    ' brand (ART_MARKA): A1 and A2 go out, A3 without its TecDoc number does not.
    <Fact>
    Public Sub ArticlesOptionsUnderLomPoslovaAndSofaMM()
        Pokreni()
        Dim f As New MainForm
        Dim h = f.Handle
        Dim opcija = Function(a As ArtikliForm, id As Integer) CType(a.cboOpcije.Properties.DataSource, DataTable).Select("ID = " & id).Select(Function(r) r("ID")).SingleOrDefault()
        JobsLicencaTests.SaLicencom("LomPoslova",
            Sub()
                Dim a = Ucitaj(Otvori(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli))
                a.cboOpcije.EditValue = opcija(a, 10)
                Assert.Equal("1", a.lblCodeImport.Text)
                a.cboOpcije.EditValue = opcija(a, 9)
                Assert.Equal("0", a.lblCodeImport.Text)
                Klik(a.btnOtkazImport)
                a.Close()
            End Sub)
        JobsLicencaTests.SaLicencom("SofaMM",
            Sub()
                Dim a = Ucitaj(Otvori(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli))
                Assert.Null(opcija(a, 9))
                Dim izvoz As String() = Nothing
                Using tm As New Timer With {.Interval = 100}
                    AddHandler tm.Tick, Sub()
                                            Dim d = Application.OpenForms.OfType(Of ExportToExcelForm)().FirstOrDefault(Function(x) x.Visible)
                                            If d Is Nothing Then Exit Sub
                                            tm.Stop()
                                            izvoz = d.inDT.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r("HARTNR"), r("SUPPLIERNR"), r("EARTNR"))).OrderBy(Function(x) x).ToArray()
                                            d.Close()
                                        End Sub
                    tm.Start()
                    a.cboOpcije.EditValue = opcija(a, 13)
                End Using
                Assert.Equal({"M-1|P1|T-1", "M-2|P1|T-2"}, izvoz)
                a.Close()
            End Sub)
        f.Dispose()
    End Sub

    ' LomPoslova: a receipt calculation (VP Kalkulacije, warehouse 1) shows the supplementary unit's coefficient; its line
    ' of A1 (10 at 1.20, sold at 1.71) keeps the coefficient 2.5 given.
    <Fact>
    Public Sub CalculationLineKeepsTheCoefficientUnderLomPoslova()
        Pokreni()
        Dim f = Glavna()
        JobsLicencaTests.SaLicencom("LomPoslova",
            Sub()
                Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
                Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
                Klik(k.btnNovoZaglavlje)
                Unesi(k.txtDobavljac, "D1") : Unesi(k.txtKontoPar, "4320") : Unesi(k.txtKontoUlazniPDV, "2700") : Unesi(k.txtFakturaDobav, "F-17")
                k.txtBroj.Text = "1"
                k.deDatumFaktura.EditValue = Today
                k.ceNetoFaktVrijednostEUR.EditValue = 12D
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
                Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0))
                ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                Assert.True(k.ceKoeficijentKolicineA.Visible)
                Unesi(k.txtSifraA, "A1")
                k.ceKolicinaA.EditValue = 10D : Unesi(k.ceKolicinaA, "10")
                k.ceFCA.EditValue = 1.2D : Unesi(k.ceFCA, "1.2")
                k.ceVPCA.EditValue = 1.71D : Unesi(k.ceVPCA, "1.71")
                k.ceKoeficijentKolicineA.EditValue = 2.5D
                Assert.Empty(JobsDokumenti2Tests.Tekstovi(Sub() Klik(k.btnSnimiSta)))
                Assert.True(SacekajDok(Function() k.GVSta.RowCount = 1 AndAlso CInt(k.GVSta.GetRowCellValue(0, k.colRMS_ID)) > 0))
                Dim id = CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID))
                ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                Sacekaj(10)
                ZatvoriPoruke(Sub() k.Close())
                Assert.Equal(2.5D, CDec(classRMSta.PopulateGridStaFakt(id).Rows.Cast(Of DataRow)().Single()("RMS_POS_UDIOZAVODA")))
            End Sub)
    End Sub
End Class
