Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' More jobs that the program changes only under a licence option, run behind it: each test grants its option itself
' (modMain's set of options, as JobsLicencaTests) and takes it back; the main window opens the job, the stand-in cloud
' server answers it from what was kept (the goods tests' seed, JobsUpitiTests.Podaci).
Public Class JobsLicenca2Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly folder As String

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        ' A1's price in each warehouse keeps a minimum margin of 30 %; A2's none.
        Pisi("SkladCijene_Stream", Tabela("tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
                                          (From s In {1, 2, 3, 4} From a In {({"A1", "1.00", "1.71", "2.00", "30"}), ({"A2", "2.00", "2.50", "3.00", "0"})}
                                           Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", a(4)}).ToArray()))
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1 : GL_PRO = 1
        JobsUpitiTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0
    End Sub

    Private Sub Pisi(ByVal porodica As String, ParamArray tabele As DataTable())
        Dim ds As New DataSet(porodica)
        ds.Tables.AddRange(tabele)
        ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
    End Sub

    Private Shared Function Tabela(ByVal ime As String, ByVal kolone As String(), ParamArray redovi As Object()()) As DataTable
        Dim t As New DataTable(ime)
        For Each k In kolone
            t.Columns.Add(k)
        Next
        For Each r In redovi
            t.Rows.Add(r)
        Next
        Return t
    End Function

    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    ''' <summary>A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the messages it closed.</summary>
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        Return ZatvoriPoruke(Sub()
                                 GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                 If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                             End Sub)
    End Function

    ''' <summary>The rows (texts by row, left to right) of the preview the command opens (JobsLicencaTests' reading).</summary>
    Private Shared Function Ispisano(ByVal komanda As Action) As List(Of String())
        Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Equal(0, ZatvoriPoruke(komanda))
        Dim p = Application.OpenForms.Cast(Of Form)().Single(Function(x) Not prije.Contains(x))
        Dim svi = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim pogled = p.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "PagesView")
        Dim ps = pogled.GetType().GetField("_ps", svi).GetValue(pogled)
        Dim stavke As New List(Of Object)
        For Each strana In CType(ps.GetType().GetProperty("Document", svi).GetValue(ps), IEnumerable)
            stavke.AddRange(CType(strana.GetType().GetField("Items", svi).GetValue(strana), IEnumerable).Cast(Of Object)())
        Next
        p.Close()
        Dim polje = Function(o As Object, ime As String) o.GetType().GetField(ime, svi).GetValue(o)
        Return stavke.Where(Function(i) CInt(polje(i, "RowKey")) >= 0 AndAlso polje(i, "Text") IsNot Nothing).GroupBy(Function(i) CInt(polje(i, "RowKey"))).
            Select(Function(g) g.OrderBy(Function(i) CType(polje(i, "Bounds"), Drawing.RectangleF).X).Select(Function(i) CStr(polje(i, "Text")).Trim()).ToArray()).ToList()
    End Function

    ' PRIBEZA, MABO, Quararix: a calculation's new line (VP Kalkulacije) skips the expiry date when tabbing (Quararix); the
    ' article's invoice price comes from its price list's purchase price (PRIBEZA: A1 1.00, A2 2.00); A1's VPC under its price
    ' list's minimum margin of 30 % (1.10) is raised to it (MABO: 1.30), A2's (no minimum) stays at 2.10; the lines are kept so.
    <Fact>
    Public Sub CalculationLineTakesThePriceListsPurchasePriceAndMinimumMargin()
        JobsLicencaTests.SaLicencom({"PRIBEZA", "MABO", "Quararix"},
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim k = Ucitaj(Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije))
                    Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
                    Klik(k.btnNovoZaglavlje)
                    Unesi(k.txtDobavljac, "D1") : Unesi(k.txtKontoPar, "4320") : Unesi(k.txtKontoUlazniPDV, "2700") : Unesi(k.txtFakturaDobav, "F-1")
                    k.txtBroj.Text = "1"
                    k.deDatumFaktura.EditValue = Today
                    k.ceNetoFaktVrijednostEUR.EditValue = 10D
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
                    Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0))
                    ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                    Assert.False(k.deRokTrajanjaA.TabStop)
                    For Each s In {({"A1", 1D, 1.1D, 1.3D}), ({"A2", 2D, 2.1D, 2.1D})}
                        Unesi(k.txtSifraA, s(0))
                        Assert.Equal(CDec(s(1)), CDec(k.ceFCA.EditValue))
                        k.ceKolicinaA.EditValue = 5D
                        Unesi(k.ceKolicinaA, "5")
                        k.ceVPCA.EditValue = s(2)
                        Unesi(k.ceVPCA, CStr(s(2)))
                        Assert.Equal(CDec(s(3)), CDec(k.ceVPCA.EditValue))
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiSta)))
                    Next
                    Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2))
                    Assert.True(SacekajStavke(k.GVSta))
                    Assert.Equal({1.3D, 2.1D}, Enumerable.Range(0, 2).Select(Function(i) CDec(k.GVSta.GetRowCellValue(i, "RMS_VPC"))).OrderBy(Function(x) x).ToArray())
                    ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                    ZatvoriPoruke(Sub() k.Close())
                End Using
            End Sub)
    End Sub

    ' ZENDELOR: the journal's extended entry (GK Unos podataka -> new extended, GKSingleForm's Flex field) offers the
    ' periods 16 .. 01; an order of two lines (2020 debit, 6110 credit) given Flex "05" keeps it with each line; a line with
    ' no account is refused.
    <Fact>
    Public Sub ExtendedJournalEntryOffersTheFlexPeriodsAndKeepsTheChosenOne()
        JobsGKTests.SifreZaNalog()
        classGKDnevni.cachoGKMaster_CreateStructure()
        JobsLicencaTests.SaLicencom({"ZENDELOR"},
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim d = Ucitaj(Otvori(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka))
                    JobsStalnaTests.KlikStavke(d.btnNoviProsireni)
                    Dim s = Ucitaj(f.MdiChildren.OfType(Of GKSingleForm)().Single())
                    Assert.Equal("Flex", s.lblFlex.Text)
                    Assert.Equal(Enumerable.Range(1, 16).Reverse().Select(Function(i) i.ToString("00")).ToArray(), s.MRUGalrania1.Properties.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToArray())
                    s.LookUpVN.EditValue = "10"
                    JobsGKExportTests.Potvrdi(s.LookUpVN)
                    s.txtBrojNaloga.Text = "1"
                    s.deDatumNaloga.EditValue = New Date(Now.Year, 3, 15)
                    For Each stavka In {({"2020", "100", "0"}), ({"6110", "0", "100"})}
                        Unesi(s.txtKonto, stavka(0))
                        s.txtDokument.Text = "IZV-7"
                        s.deDatumDok.EditValue = New Date(Now.Year, 3, 15)
                        s.MruOpisKnjizenja.Text = "Izvod 7"
                        s.ceDuguje.EditValue = CDec(stavka(1))
                        s.cePotrazuje.EditValue = CDec(stavka(2))
                        s.MRUGalrania1.EditValue = s.MRUGalrania1.Properties.Items(11)
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                        Sacekaj(5)
                    Next
                    s.txtKonto.Text = ""
                    s.ceDuguje.EditValue = 50D
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                    s.Close()
                    d.Close()
                End Using
                Dim linije = classGKDnevni.PopulateGrid("10", "1", CShort(Now.Year), 0).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("GKM_VN")) = "10").ToList()
                Assert.Equal({"2020|05", "6110|05"}, linije.Select(Function(r) CStr(r("GKM_KONTO")) & "|" & CStr(r("GKM_GALRANIA"))).OrderBy(Function(x) x).ToArray())
            End Sub)
    End Sub

    ' ZENDELOR: a supplier order's prints (VP Narudzbe dobavljaca, an order of A1 x 4 and A2 x 6; Print: RMNarudzbeDOB,
    ' Standard: RMNarudzbeDOB_STD) head the code column "code/ACC code" and the contract's number and date in plain words, and
    ' the net value (709) in place of the currency (710).
    <Fact>
    Public Sub SupplierOrderPrintsUnderZENDELOR()
        JobsLicencaTests.SaLicencom({"ZENDELOR"},
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
                    Klik(nar.btnNovoZaglavlje)
                    Unesi(nar.txtDobavljac, "D1")
                    nar.LookUpSkladista.EditValue = 1
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
                    Assert.True(SacekajDok(Function() nar.GVZag.RowCount = 1 AndAlso CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0))
                    For Each st In {({"A1", 4D}), ({"A2", 6D})}
                        Klik(nar.btnNovaStavka)
                        Unesi(nar.txtSifra, CStr(st(0)))
                        nar.ceKolicina.EditValue = st(1)
                        Unesi(nar.ceKolicina, CStr(st(1)))
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
                    Next
                    Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
                    Dim ispis = Ispisano(Sub() Klik(nar.btnPrint)).SelectMany(Function(r) r).ToList()
                    Assert.True({"181/ACC code", "Broj ugovora:", "Datum ugovora:", "709"}.All(Function(t) ispis.Contains(t)))
                    Assert.DoesNotContain("710", ispis)
                    Dim standard = Ispisano(Sub() JobsStalnaTests.KlikStavke(nar.btnPrintStandard)).SelectMany(Function(r) r).ToList()
                    Assert.True({"181/ACC code", "Broj ugovora:", "Datum ugovora:", "709"}.All(Function(t) standard.Contains(t)))
                    ZatvoriPoruke(Sub() nar.Close())
                End Using
            End Sub)
    End Sub

    ' ZENDELOR: the customers' contracts (Alati -> Ugovori kupci) call the item note "LOT" and offer the IQVIA export, which
    ' opens the export's period screen (UpitnaDatumiForm 3000).
    <Fact>
    Public Sub ContractsOfferTheIQVIAExportUnderZENDELOR()
        JobsLicencaTests.SaLicencom({"ZENDELOR"},
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim u = Otvori(Of UgovoriTenderiForm)(f, f.rpALATI, f.ALUgovoriKupci)
                    Dim hu = u.Handle
                    Ucitaj(u)
                    Assert.True(SacekajDok(Function() TypeOf u.GCZag.DataSource Is DataTable))
                    Assert.Equal("LOT", u.colUGS_NAPOMENA.Caption)
                    Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, u.btnExportIQVIA.Visibility)
                    JobsStalnaTests.KlikStavke(u.btnExportIQVIA)
                    Dim e = Ucitaj(f.MdiChildren.OfType(Of UpitnaDatumiForm)().Single())
                    Assert.Equal("Export IQVIA", e.Text)
                    Assert.Equal("Export", e.btnPrintaj.Text)
                    e.Close()
                    u.Close()
                End Using
            End Sub)
    End Sub
End Class
