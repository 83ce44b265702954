Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' More jobs that a licence option opens or changes, run behind it: each test grants its option itself (modMain's
' set of options, as JobsLicencaTests' SaLicencom) and takes it back; the main window opens the screen, the stand-in cloud
' server (stubs/CloudServer) answers from what was kept. The seed is JobsUpitiTests' (warehouses, K1/D1, A1/A2, U1/U2).
Public Class JobsLicenca3Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly folder As String

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        Pokreni()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Sub Pokreni()
        If server IsNot Nothing Then server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>Runs the job with the licence options granted (as the licence server's answer would), then takes them back.</summary>
    Private Shared Sub SaLicencom(ByVal posao As Action, ParamArray opcije As String())
        JobsLicencaTests.SaLicencom(opcije, posao)
    End Sub

    ''' <summary>Whether the screen shows the control once it is shown itself (Mono's own flag; Visible is False on a hidden screen).</summary>
    Private Shared Function Prikazano(ByVal c As Control) As Boolean
        Return CBool(GetType(Control).GetField("is_visible", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(c))
    End Function

    ' Upravitelj and CyteRen: the journal's extended entry (GK -> GKUnosPodataka -> "novi prosireni") stores a line's month
    ' and year (not the two Galrania fields); after a saved line of a non-partner account the partner stays for the next
    ' one. The journal's AVR menu on each kept line reads its month and year back.
    <Fact>
    Public Sub ExtendedLedgerEntryKeepsMonthYearAndPartnerUnderTheManagerLicence()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"5500", "Troskovi osiguranja", ""}, {"5510", "Troskovi zakupa", ""})
        classPartneri.QueuePartneri(1)
        classGKDnevni.cachoGKMaster_CreateStructure()
        Dim pro = GL_PRO
        GL_PRO = 1
        Try
            SaLicencom(Sub()
                           Using f As New MainForm
                               Dim d = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                               JobsStalnaTests.KlikStavke(d.btnNoviProsireni)
                               Dim s = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
                               Assert.Equal({True, False}, {Prikazano(s.seMjesec), Prikazano(s.MRUGalrania1)})
                               s.LookUpVN.EditValue = "10"
                               JobsGKExportTests.Potvrdi(s.LookUpVN)
                               s.txtBrojNaloga.Text = "1"
                               s.deDatumNaloga.EditValue = New Date(Now.Year, 1, 15)
                               For Each stavka In {({"5500", "POL-1", "3"}), ({"5510", "ZAK-2", "4"})}
                                   JobsAlatiTests.Unesi(s.txtKonto, stavka(0))
                                   If stavka(0) = "5500" Then JobsAlatiTests.Unesi(s.txtPartner, "K1")
                                   s.txtDokument.Text = stavka(1)
                                   s.deDatumDok.EditValue = New Date(Now.Year, 1, 15)
                                   s.MruOpisKnjizenja.Text = stavka(1)
                                   s.ceDuguje.EditValue = 100D
                                   s.seMjesec.Value = CInt(stavka(2))
                                   s.seGodina.Value = 2025
                                   Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimi))
                                   Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                                   Assert.Equal("K1", s.txtPartner.Text)
                                   Sacekaj(5)
                               Next
                               s.Close()
                               d.Close()
                               Sacekaj(10)
                               d = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                               Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
                               For Each stavka In {({"POL-1", "3"}), ({"ZAK-2", "4"})}
                                   d.GView.FocusedRowHandle = d.GView.LocateByValue(0, "GKM_DOK", stavka(0))
                                   d.cm_AVR.PerformClick()
                                   s = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
                                   Assert.Equal({CDec(stavka(1)), 2025D}, {s.seMjesec.Value, s.seGodina.Value})
                                   Assert.Equal("K1", s.txtPartner.Text)
                                   s.Close()
                               Next
                               d.Close()
                           End Using
                       End Sub, "Upravitelj", "CyteRen")
        Finally
            GL_PRO = pro
        End Try
    End Sub

    ' CyteRen: an auxiliary document's line (VP PomDok) shows the Code128 field and needs no code or barcode: the barcode is
    ' cut from the Code128 text (two characters skipped, fourteen taken); a Code128 text too short for it leaves the barcode
    ' empty. The reloaded lines keep both.
    <Fact>
    Public Sub AuxiliaryDocumentLinesTakeTheirBarcodeFromCode128UnderCyteRen()
        JobsUpitiTests.Ucitaj()
        Dim robno = GL_ROBNO
        GL_ROBNO = 1
        Try
            SaLicencom(Sub()
                           Using f As New MainForm
                               Dim h = f.Handle
                               Dim p = Otvori(Of PomocniDokumentiForm)(f, f.rpVP, f.btnVPPomDok)
                               JobsNarudzbeTests.Ucitana(p)
                               Assert.True(JobsProizvodnjaTests.Ucitan(p))
                               Assert.True(Prikazano(p.txtCode128))
                               ZatvoriPoruke(Sub() Klik(p.btnNovoZaglavlje))
                               p.txtNaslov.Text = "Popis po Code128"
                               Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
                               Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colPZ_ID)) > 0))
                               For Each s In {({"0138712345678901", 2D}), ({"0138", 3D})}
                                   Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnNovaStavka)))
                                   p.txtCode128.Text = CStr(s(0))
                                   p.ceKolicina.EditValue = s(1)
                                   Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiSta)))
                               Next
                               Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(p.GVSta.GetRowCellValue(i, p.colPS_ID)) > 0)))
                               ZatvoriPoruke(Sub() Klik(p.btnOtkaziSta))
                               ZatvoriPoruke(Sub() p.Close())
                               p = Otvori(Of PomocniDokumentiForm)(f, f.rpVP, f.btnVPPomDok)
                               JobsNarudzbeTests.Ucitana(p)
                               Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 2))
                               Assert.Equal({"0138|3||", "0138712345678901|2|38712345678901|"}, Enumerable.Range(0, 2).Select(Function(i) String.Join("|", p.GVSta.GetRowCellValue(i, "PS_CODE128"), CDec(p.GVSta.GetRowCellValue(i, "PS_KOLICINA")).ToString("0"),
                                                                                                                                        p.GVSta.GetRowCellValue(i, "PS_UNESENIBARKOD"), p.GVSta.GetRowCellValue(i, "PS_SIFRA"))).OrderBy(Function(x) x).ToArray())
                               ZatvoriPoruke(Sub() p.Close())
                           End Using
                       End Sub, "CyteRen")
        Finally
            GL_ROBNO = robno
        End Try
    End Sub

    ' CjenovnikSamoAktivni: the price list loads only the active prices (warehouse 1: A1, not the inactive A2); the VP price
    ' list's option 3 adds the inactive prices of its warehouse (A2 of 1, not that of 4).
    <Fact>
    Public Sub PriceListLoadsActivePricesAndItsWarehousesInactiveOnesOnRequest()
        Dim ds As New DataSet("SkladCijene_Stream")
        Dim t = ds.Tables.Add("tblSkladCijene")
        For Each k In {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"}
            t.Columns.Add(k)
        Next
        For Each c In {({1, "A1", "true"}), ({1, "A2", "false"}), ({4, "A1", "true"}), ({4, "A2", "false"})}
            t.Rows.Add(c(0), c(1), "1.00", "1.71", "2.00", c(2), "true", "0")
        Next
        ds.WriteXml(Path.Combine(folder, "SkladCijene_Stream.xml"), XmlWriteMode.IgnoreSchema)
        Pokreni()
        JobsUpitiTests.Ucitaj()
        SaLicencom(Sub()
                       classCjenovnik.QueueSkladCijene_Stream(1)
                       Assert.Equal({"1|A1", "4|A1"}, classCjenovnik.cacheSkladCijene.Rows.Cast(Of DataRow)().Select(Function(r) r("SKC_SKLADISTE") & "|" & r("SKC_SIFRA")).OrderBy(Function(x) x).ToArray())
                       Using f As New MainForm
                           Dim h = f.Handle
                           Dim c = JobsAlatiTests.Pokreni(Of CjenovnikForm)(f, f.rpVP, f.btnVPCjenovnik)
                           Assert.True(SacekajDok(Function() c.GView.RowCount = 1))
                           Assert.Equal(0, ZatvoriPoruke(Sub() c.cboOpcije.EditValue = 3S))
                           Assert.True(SacekajDok(Function() c.GView.RowCount = 2))
                           Assert.Equal({"A1", "A2"}, Enumerable.Range(0, 2).Select(Function(i) CStr(c.GView.GetRowCellValue(i, "SKC_SIFRA"))).OrderBy(Function(x) x).ToArray())
                           Assert.Equal(3, classCjenovnik.cacheSkladCijene.Rows.Count)
                           c.Close()
                       End Using
                   End Sub, "CjenovnikSamoAktivni")
        classCjenovnik.QueueSkladCijene_Stream(1)
    End Sub
    ' CyteRen and JaldaVan: articles may share a catalogue number. Without either option a new article with A1's number
    ' (K-1) is refused with a warning; under CyteRen the same is saved by the article screen's save, under JaldaVan another
    ' by its barcodes' button (which then opens the barcodes' editor).
    <Fact>
    Public Sub ArticlesShareACatalogueNumberUnderCyteRenOrJaldaVan()
        Dim ds As New DataSet("Artikli")
        Dim t = ds.Tables.Add("tblArtikli")
        For Each k In {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_KATBR"}
            t.Columns.Add(k)
        Next
        t.Rows.Add("A1", "Mlijeko", "l", "1", "E", "346", "true", "K-1")
        ds.WriteXml(Path.Combine(folder, "Artikli.xml"), XmlWriteMode.IgnoreSchema)
        ds = New DataSet("GrupeArtikala")
        t = ds.Tables.Add("tblArtGrupe")
        For Each k In {"AGP_ID", "AGP_NAZIV", "AGP_Aktivno", "AGP_LYONESS"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "Namirnice", 1, 0)
        ds.WriteXml(Path.Combine(folder, "GrupeArtikala.xml"), XmlWriteMode.IgnoreSchema)
        Pokreni()
        JobsUpitiTests.Ucitaj()
        Using f As New MainForm
            Dim h = f.Handle
            Dim a = JobsAlatiTests.Pokreni(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli)
            Dim novi = Sub(sifra As String)
                           Klik(a.btnNovi)
                           a.txtSifra.Text = sifra : a.txtNaziv.Text = "Mlijeko " & sifra : a.txtJM.Text = "l" : a.txtKatBr.Text = "K-1"
                           a.LookUpGrupa.EditValue = 1 : a.LookUpTarifa.EditValue = "E"
                       End Sub
            novi("A5")
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(a.btnPrintaj)))
            SaLicencom(Sub() Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnPrintaj))), "CyteRen")
            Assert.True(SacekajDok(Function() Prikazano(a.GControl)))
            novi("A6")
            Dim poruke As List(Of String) = Nothing
            SaLicencom(Sub() poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(a.btnBarkodovi)), "JaldaVan")
            Assert.Equal("ArtikliBarKodoviForm", Assert.Single(poruke).Split(":"c)(0))
            Assert.True(SacekajDok(Function()
                                       classArtikal.QueueArtikli(1)
                                       Return {"A5", "A6"}.All(Function(x) classArtikal.cacheArtikli.Rows.Find(x) IsNot Nothing)
                                   End Function))
            Assert.Equal({"K-1", "K-1"}, {"A5", "A6"}.Select(Function(x) CStr(classArtikal.cacheArtikli.Rows.Find(x)("ART_KATBR"))))
            ZatvoriPoruke(Sub() a.Close())
        End Using
    End Sub

    ' CyteRen: a template of the automatic invoices (AL -> ALAutoTemplate) saved with no mark is marked FR; one with its own
    ' mark keeps it. Each template opened again shows its mark.
    <Fact>
    Public Sub AutomaticInvoiceTemplateWithoutAMarkIsMarkedFRUnderCyteRen()
        JobsUpitiTests.Ucitaj()
        SaLicencom(Sub()
                       Using f As New MainForm
                           Dim h = f.Handle
                           Dim s = JobsAlatiTests.Pokreni(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate)
                           Assert.True(SacekajDok(Function() s.GCZag.DataSource IsNot Nothing))
                           For Each oznaka In {"", "X1"}
                               Klik(s.btnNovoZaglavlje)
                               ZatvoriPoruke(Sub() JobsAlatiTests.Unesi(s.txtKupac, "K1"))
                               JobsAlatiTests.Unesi(s.txtKontoPar, "2110")
                               JobsAlatiTests.Unesi(s.txtObrJed, "1")
                               s.txtOznaka.Text = oznaka
                               s.deDatumOd.EditValue = New Date(Today.Year + 1, 3, 3)
                               s.ceBezKrajnjegDatuma.Checked = True
                               Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimiZag))
                               Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                               Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colRMZ_ID)) > 0))
                           Next
                           ZatvoriPoruke(Sub() s.Close())
                           s = JobsAlatiTests.Pokreni(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate)
                           Assert.True(SacekajDok(Function() s.GVZag.RowCount = 2))
                           Dim oznake As New List(Of String)
                           For i = 0 To 1
                               s.GVZag.FocusedRowHandle = i
                               Klik(s.btnIzmjeniZaglavlje)
                               oznake.Add(s.txtOznaka.Text)
                               Klik(s.btnOtkaziZag)
                           Next
                           Assert.Equal({"FR", "X1"}, oznake.OrderBy(Function(x) x).ToArray())
                           ZatvoriPoruke(Sub() s.Close())
                       End Using
                   End Sub, "CyteRen")
    End Sub
    ' CyteRen: the stock by expiry (VP -> Rok, RMRokUpitna) offers FEFO only. D1's receipt with A1 (10, expiring in 10 days)
    ' and A2 (20, in 60 days), 4 of A1 taken out: up to 30 days from now the print lists A1's 6 left; an article with no
    ' line lists nothing.
    <Fact>
    Public Sub StockByExpiryOffersOnlyFefoUnderCyteRen()
        Dim ds As New DataSet("Robno")
        Dim z = ds.Tables.Add("tblRMZag"), st = ds.Tables.Add("tblRMSta")
        For Each k In {"RMZ_ID", "RMZ_VD", "RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER"}
            z.Columns.Add(k)
        Next
        For Each k In {"RMS_ID", "RMZ_ID", "RMS_SIFRA", "RMS_ULAZ", "RMS_IZLAZ", "RMS_ROK"}
            st.Columns.Add(k)
        Next
        z.Rows.Add(1, 61, 1, "1", Today.ToString("yyyy-MM-dd"), "D1")
        st.Rows.Add(2, 1, "A1", 10, 4, Today.AddDays(10).ToString("yyyy-MM-dd"))
        st.Rows.Add(3, 1, "A2", 20, 0, Today.AddDays(60).ToString("yyyy-MM-dd"))
        ds.WriteXml(Path.Combine(folder, "Robno.xml"), XmlWriteMode.IgnoreSchema)
        Pokreni()
        JobsUpitiTests.Ucitaj()
        Dim ispisano = Function(komanda As Action) CType(GetType(JobsLicencaTests).GetMethod("Ispisano", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {komanda}), List(Of String()))
        Dim robno = GL_ROBNO
        GL_ROBNO = 1
        Try
            SaLicencom(Sub()
                           Using f As New MainForm
                               Dim h = f.Handle
                               Dim u = JobsAlatiTests.Pokreni(Of RMRokUpitna)(f, f.rpVP, f.btnVPRok)
                               Assert.Equal(1, u.rgSintAnalitika.Properties.Items.Count)
                               u.deRok.EditValue = Today.AddDays(30)
                               Dim redovi = ispisano(Sub() Klik(u.btnPrintaj))
                               Assert.Contains("6.00", Assert.Single(redovi, Function(r) r.Contains("A1") OrElse r.Contains("A2")))
                               u.txtSifra.Text = "U1"
                               Assert.DoesNotContain(ispisano(Sub() Klik(u.btnPrintaj)), Function(r) r.Contains("A1"))
                               u.Close()
                           End Using
                       End Sub, "CyteRen")
        Finally
            GL_ROBNO = robno
        End Try
    End Sub
End Class
