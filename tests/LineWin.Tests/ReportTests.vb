' Builds a report from its code string, exports it to PDF and reads the text back to find the
' code.
Imports DevExpress.XtraPrinting
Imports UglyToad.PdfPig

' Reports lay out their own data and write it into a PDF.
Public Class ReportTests

    <Fact>
    Public Sub ZingPosQrReportPrintsItsCodeIntoThePdf()
        Dim r As New LineWin.ZingPOSQRReport("POS-QR-4711")
        r.CreateDocument()
        Assert.Equal(1, r.Pages.Count)
        ' The name has no extension because the export appends ".pdf", as the Open and Delete
        ' below expect.
        Dim fajl = IO.Path.Combine(IO.Path.GetTempPath(), "zing" & Guid.NewGuid().ToString("N"))
        r.PrintingSystem.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        r.PrintingSystem.ExportOptions.PrintPreview.DefaultFileName = fajl
        r.PrintingSystem.ExecCommand(PrintingSystemCommand.ExportPdf)
        Using pdf = PdfDocument.Open(fajl & ".pdf")
            Assert.Contains("POS-QR-4711", String.Join(" ", pdf.GetPages().Select(Function(p) p.Text)))
        End Using
        IO.File.Delete(fajl & ".pdf")
    End Sub

End Class
