Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The invoices' and reversals' checks, prints and actions that the stand-in cloud server now works out from what the
' screens saved (issues 43 and 44, stubs/CloudServer/Fakture.vb): each job runs from MainForm's ribbon against the
' stand-in server (in-process on 127.0.0.1), on documents saved through the program's own screens.
Public Class JobsFaktureOdgovoriTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staro As Integer

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsDokumenti2Tests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsDokumenti2Tests.Sifre()
        staro = GL_PRO
        GL_PRO = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_PRO = staro
        server.Stop()
    End Sub

    ''' <summary>The VP page's invoice screen, loaded.</summary>
    Private Shared Function Fakture(ByVal f As MainForm) As FaktureForm
        Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
        Dim h = fak.Handle
        JobsDokumenti2Tests.Ucitana(fak)
        Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
        Return fak
    End Function

    ''' <summary>A new invoice header of K1 saved on the screen (its number as the screen proposes it, or the one given); gives the screen's warnings.</summary>
    Private Shared Function NovaFaktura(ByVal fak As FaktureForm, Optional ByVal broj As String = Nothing) As Integer
        Klik(fak.btnNovoZaglavlje)
        ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(fak.txtKupac, "K1"))
        JobsDokumenti2Tests.Unesi(fak.txtKontoPar, "2110")
        JobsDokumenti2Tests.Unesi(fak.txtObrJed, "1")
        If broj IsNot Nothing Then fak.txtBroj.Text = broj
        Return ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag))
    End Function

    ''' <summary>The lines typed into the focused invoice (code, quantity, price), each saved over the missing stock.</summary>
    Private Shared Sub Stavke(ByVal fak As FaktureForm, ByVal ParamArray stavke As Object()())
        Klik(fak.btnNovaStavka)
        For Each s In stavke
            ' (a code already on the invoice is asked about: yes)
            JobsDokumenti2Tests.Tekstovi(Sub() Assert.True(JobsDokumenti2Tests.Unesi(fak.txtSifra, CStr(s(0)))))
            Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
            fak.ceKolicina.EditValue = s(1)
            JobsDokumenti2Tests.Unesi(fak.ceKolicina, CStr(s(1)))
            fak.ceVPC.EditValue = s(2)
            JobsDokumenti2Tests.Unesi(fak.ceVPC, CStr(s(2)))
            JobsDokumenti2Tests.Tekstovi(Sub() Klik(fak.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() fak.GVSta.RowCount = stavke.Length AndAlso Enumerable.Range(0, stavke.Length).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
        Klik(fak.btnOtkaziSta)
        Sacekaj(10)
    End Sub

    ' VP invoices: a second invoice given the first one's number (000001) in the same warehouse and year is refused with
    ' a warning and not saved (CloudRM DaLiFakturaSaOvimBrojemVecPostoji); with the next number it saves.
    <Fact>
    Public Sub InvoiceWithANumberAlreadyUsedIsRefused()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Assert.Equal("000001", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
            Assert.Equal(1, NovaFaktura(fak, "000001"))
            Sacekaj(10)
            Assert.Equal(1, fak.GVZag.RowCount)
            fak.txtBroj.Text = "000002"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' VP invoices: an invoice of K1 with A1 x 2 and A2 x 3 printed from its print window as the issue slip
    ' (rgVrstaDokumenta 11, RMIzdatnica from CloudRM PrintIzdatnica): the slip shows the invoice's number, the buyer and
    ' both lines with their names and quantities.
    <Fact>
    Public Sub IssueSlipPrintsTheInvoicesBuyerAndLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D}, {"A2", 3D, 5D})
            ZatvoriPoruke(Sub() Klik(fak.btnPrint))
            Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
            p.rgVrstaDokumenta.EditValue = 11
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint))
            p.Close()
            ZatvoriPoruke(Sub() fak.Close())
            For Each dio In {"000001", "Kupac d.o.o.", "A1", "Mlijeko", "A2", "Hljeb", FormatNumber(2, 0), FormatNumber(3, 0)}
                Assert.Contains(dio, tekst)
            Next
        End Using
    End Sub

    ' VP invoices: two lines of A1 (2 at 10, 3 at 10) and one of A2; the lines' menu "merge the same codes"
    ' (CloudRMServisi3 Fakture_SpojiIsteSifre) leaves one line of A1 with 5 and its value 50, and A2's.
    <Fact>
    Public Sub MergingTheSameCodesLeavesOneLineWithTheSums()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D}, {"A2", 1D, 5D}, {"A1", 3D, 10D})
            ZatvoriPoruke(Sub() fak.cm_SpojiIstaSifra.PerformClick())
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
            Dim a1 = fak.GVSta.LocateByValue(0, fak.colRMS_SIFRA, "A1")
            Assert.Equal(5D, CDec(fak.GVSta.GetRowCellValue(a1, fak.colRMS_IZLAZ)))
            Assert.Equal(50D, CDec(fak.GVSta.GetRowCellValue(a1, fak.colRMS_IZLAZVPV)))
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' VP invoices: after an invoice of A1 x 2 (a warehouse with no stock before), a new invoice's line of A1 shows the stock
    ' the kept documents leave (-2) and the price list's figures in the article's info (CloudRM5 Artikal_ZadnjaNabavka).
    <Fact>
    Public Sub InvoiceLineShowsTheStockTheSavedInvoicesLeave()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Fakture(f)
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Stavke(fak, {"A1", 2D, 10D})
            Assert.Equal(0, NovaFaktura(fak))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Klik(fak.btnNovaStavka)
            JobsDokumenti2Tests.Tekstovi(Sub() Assert.True(JobsDokumenti2Tests.Unesi(fak.txtSifra, "A1")))
            Assert.True(SacekajDok(Function() fak.lblSkladRaspolozivo.Text = FormatNumber(-2, gK)))
            Assert.Contains("VPC Cjen.: 10.00", fak.memoInfoArtikla.Text)
            Klik(fak.btnOtkaziSta)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' PRO reversals (ReversiForm): a reversal with A1 x 4 and A2 x 1 printed (btnPrint, ReversiRpt from CloudRMServisi7
    ' PrintRevers): the reversal list shows its number and both lines with their quantities.
    <Fact>
    Public Sub ReversalPrintShowsItsLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of ReversiForm)(f, f.rpPRO, f.btnPROReversi)
            JobsDokumenti2Tests.Ucitana(r)
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.txtBroj.Text = "R-17"
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colREZ_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
            For Each s In {({"A1", 4D}), ({"A2", 1D})}
                ZatvoriPoruke(Sub() JobsDokumenti2Tests.Unesi(r.txtSifra, CStr(s(0))))
                If r.txtSifraOpis.Text = "" Then r.txtSifraOpis.Text = CStr(s(0))
                r.ceIzlaz.EditValue = s(1)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, r.colRES_ID)) > 0)))
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(r.btnPrint))
            ZatvoriPoruke(Sub() r.Close())
            For Each dio In {"R-17", "A1", "A2", FormatNumber(4, 2), FormatNumber(1, 2)}
                Assert.Contains(dio, tekst)
            Next
        End Using
    End Sub

End Class
