Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' What the reports print where they rest on the reporting library (issue 35): a label's bracketed field names, the
' barcodes of the labels, the report footer's own total of the turnover report. Each printed through the program's
' report class and read from the printed page (its PDF).
Public Class JobsIspisTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsAlatiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>The printed document as PDF: its text and how many pictures each page holds.</summary>
    Private Shared Function Pdf(ByVal ps As DevExpress.XtraPrinting.PrintingSystem, ByRef slike As Integer) As String
        Dim fajl = Path.Combine(Path.GetTempPath(), "ispis" & Guid.NewGuid().ToString("N"))
        ps.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        ps.ExportOptions.PrintPreview.DefaultFileName = fajl
        ps.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
        Using d = UglyToad.PdfPig.PdfDocument.Open(fajl & ".pdf")
            Pdf = String.Join(" ", d.GetPages().Select(Function(s) s.Text))
            slike = d.GetPages().Sum(Function(s) s.GetImages().Count())
        End Using
        File.Delete(fajl & ".pdf")
    End Function

    ' The 3x8 barcode labels (RMLabeleUpitnaForm's layout 10, RMLabeleReport3x8Bar) of a price list's articles A1 and A2,
    ' each with the barcode the article keeps: "Ulaz: [RMZ_DOK]" prints the row's document field (blank for a price list's
    ' labels) instead of the bracketed name, and each label's barcode is drawn (a picture where the bars go).
    <Fact>
    Public Sub LabelsFillTheirBracketedFieldsAndDrawTheBarcodes()
        JobsAlatiTests.Sifre()
        Dim barkodovi = classArtikal.cacheArtikalBarkodovi
        Dim dodani As New List(Of DataRow)
        ' the articles' barcodes as the start's code list holds them
        For Each k In {"ART_SIFRA", "ART_BARKOD", "ART_MULTIPLIKATOR"}
            If Not barkodovi.Columns.Contains(k) Then barkodovi.Columns.Add(k, If(k = "ART_MULTIPLIKATOR", GetType(Integer), GetType(String)))
        Next
        For Each a In {({"A1", "3870000000012"}), ({"A2", "3870000000029"})}
            Dim r = barkodovi.NewRow()
            r("ART_SIFRA") = a(0) : r("ART_BARKOD") = a(1) : r("ART_MULTIPLIKATOR") = 1
            barkodovi.Rows.Add(r)
            dodani.Add(r)
        Next
        Try
            Dim dt As New DataTable
            dt.Columns.Add("SKC_SIFRA") : dt.Columns.Add("PLU", GetType(Integer)) : dt.Columns.Add("KOL", GetType(Integer))
            dt.Rows.Add("A1", 0, 1) : dt.Rows.Add("A2", 0, 1)
            Dim r2 As New RMLabeleReport3x8Bar(0, 1, "", False, False, dt, 1S)
            r2.CreateDocument()
            Dim slike As Integer
            Dim tekst = Pdf(r2.PrintingSystem, slike)
            Assert.Contains("Mlijeko", tekst)
            Assert.Contains("Hljeb", tekst)
            Assert.Contains("Ulaz:", tekst)
            Assert.DoesNotContain("[RMZ_DOK]", tekst)
            ' the EAN-13 of each of the two labels
            Assert.Equal(2, slike)
        Finally
            For Each r In dodani
                barkodovi.Rows.Remove(r)
            Next
        End Try
    End Sub

    ' The turnover of invoices (RMPrometFakturaReport, FU/VP "promet faktura"): the footer's margin % is worked out in its own
    ' BeforePrint from its totals' GetResult(): purchase value 800 and margin 200 over two invoices print 25.
    <Fact>
    Public Sub InvoiceTurnoverPrintsTheTotalMarginPercentOfItsTotals()
        Dim r As RMPrometFakturaReport = Nothing
        ZatvoriPoruke(Sub() r = New RMPrometFakturaReport(RMPrometFakturaReport.ReportName.PrometFaktura, Today, Today, "", "1", "1", "1", True, 1, 0))
        Dim t As New DataTable("PrometFakturaDT")
        For Each k In {"RBR", "DOK", "NV", "MV", "VPV", "POREZV", "MPV", "POPUSTV", "MARZAPOS"}
            t.Columns.Add(k, If(k = "DOK", GetType(String), GetType(Decimal)))
        Next
        t.Rows.Add(1, "F-1", 500, 100, 600, 0, 600, 0, 20)
        t.Rows.Add(2, "F-2", 300, 100, 400, 0, 400, 0, 33)
        r.DataSource = t
        r.DataMember = "PrometFakturaDT"
        r.CreateDocument()
        Dim slike As Integer
        Dim tekst = Pdf(r.PrintingSystem, slike)
        Assert.Contains(FormatNumber(800, 2), tekst)
        Assert.Equal(FormatNumber(25, 0), r.lblMarzaPosT.Text)
    End Sub

End Class
