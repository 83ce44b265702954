' UI tests that open forms and a report, load their data from a CloudServer.Server on port 8733,
' and drive them by simulated input. The constructor writes the seed DataSets, with schema, into a
' unique temp folder, starts the server on it and sets the global company ID. Dispose stops the
' server and deletes the folder. Klikni fakes mouse clicks by invoking DataGridView's protected
' handlers through reflection and then pumps the message loop. The Excel test sends key presses
' the same way. The report is checked by exporting it to PDF and reading its text with PdfPig.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Forms and reports of the program used as a person uses them, on the DevExpress stand-in under Xvfb, with
' their data from the stand-in cloud server (stubs/CloudServer) on the address of app.config (127.0.0.1:8733).
Public Class StandInUseTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    ''' <summary>
    ''' A fresh GUID in "N" format (32 hex digits, no dashes) gives each test class instance its own
    ''' seed folder.
    ''' </summary>
    Private ReadOnly seed As String = Path.Combine(Path.GetTempPath(), "dxseed" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(seed)
        ' The three rows are what the grid tests rely on: RowCount 3, row 1 with ID d4e5f6, and
        ' row 2 named "Kasa 2".
        Dim ami As New DataSet("AMIUredjaja")
        Dim t = ami.Tables.Add("AMI")
        t.Columns.Add("AMI_ANDROIDID") : t.Columns.Add("AMI_NAZIV") : t.Columns.Add("AMI_KORISNIK")
        t.Columns.Add("AMI_PRVAPRIJAVA", GetType(Date)) : t.Columns.Add("AMI_ZADNJAPRIJAVA", GetType(Date))
        t.Rows.Add("a1b2c3", "Tablet skladište", "marko", #2026-01-05#, #2026-12-01#)
        t.Rows.Add("d4e5f6", "Telefon teren", "ana", #2026-02-10#, #2026-12-10#)
        t.Rows.Add("0a9b8c", "Kasa 2", "ivan", #2026-03-15#, #2026-12-12#)
        ' WriteSchema keeps the column types, such as the Date columns, when the file is read
        ' back.
        ami.WriteXml(Path.Combine(seed, "AMIUredjaja.xml"), XmlWriteMode.WriteSchema)
        ' The fixed assets the server keeps (its tiles are made from them), each with its note.
        Dim sredstva As New DataSet("Stalna")
        Dim p = sredstva.Tables.Add("tblStalna")
        p.Columns.Add("SS_SIFRA") : p.Columns.Add("SS_NAZIV") : p.Columns.Add("SS_NOMGRUPA") : p.Columns.Add("SS_OBRJED") : p.Columns.Add("SS_TEXT")
        p.Rows.Add("060106", "Laptop Dell Latitude", "N1", "1", "Ured 12")
        p.Rows.Add("060107", "Printer HP LaserJet", "N1", "1", "Recepcija")
        sredstva.WriteXml(Path.Combine(seed, "Stalna.xml"), XmlWriteMode.WriteSchema)

        ' The server gets the port, the seed folder and users.xml from the test assembly's folder.
        server = New CloudServer.Server(8733, seed, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        modConstants.gFirmaGUID = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        Directory.Delete(seed, True)
    End Sub

    ' A person's click on a cell of the grid's hosted DataGridView (mouse down, up and click at the cell's centre).
    Private Shared Sub Klikni(ByVal grid As Control, ByVal red As Integer, ByVal kolona As Integer, Optional ByVal klikova As Integer = 1)
        ' The grid must host a DataGridView child; First throws if there is none.
        Dim host = CType(grid.Controls.OfType(Of DataGridView)().First(), DataGridView)
        ' Column comes before row here. With a cell rectangle at Left 0 and Width 100, the click
        ' lands at x = 50.
        Dim r = host.GetCellDisplayRectangle(kolona, red, False)
        Dim x = r.Left + r.Width \ 2, y = r.Top + r.Height \ 2
        For i = 1 To klikova
            ' The click count i is 1 and then 2, so the second round looks like the second click
            ' of a double click.
            Dim e As New MouseEventArgs(MouseButtons.Left, i, x, y, 0)
            ' Invoking the protected On* methods raises the same events a real click would,
            ' without real mouse input.
            For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                GetType(DataGridView).GetMethod(m, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(host, {e})
            Next
            ' A double click is raised only after the second round, so klikova 2 gives one double
            ' click.
            If i = 2 Then GetType(DataGridView).GetMethod("OnMouseDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(host, {e})
        Next
        ' DoEvents lets the handlers queued by the clicks run before the caller asserts.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AmiDevicesGridShowsTheServersRowsAndFocusesTheClickedOne()
        Using f As New CRMAMIUredjaji
            f.Show()
            Application.DoEvents()
            Assert.Equal(3, f.gvUredjaji.RowCount)
            Klikni(f.GCUredjaji, 1, 0)
            Assert.Equal(1, f.gvUredjaji.FocusedRowHandle)
            Assert.Equal("d4e5f6", f.gvUredjaji.GetFocusedRowCellValue(f.colAMI_ANDROIDID))
            Assert.Equal("Telefon teren", f.gvUredjaji.GetRowCellValue(f.gvUredjaji.FocusedRowHandle, f.colAMI_NAZIV))
        End Using
    End Sub

    <Fact>
    Public Sub AmiDeviceOpenedByDoubleClickIsRenamedThroughItsFields()
        Using f As New CRMAMIUredjaji
            f.Show()
            Application.DoEvents()
            ' A double click on row 2, column 1 opens the edit panel gcUredjaj for the third seed
            ' row.
            Klikni(f.GCUredjaji, 2, 1, 2)
            Assert.True(f.gcUredjaj.Visible)
            Assert.Equal("0a9b8c", f.txtAndroidID.Text)
            Assert.Equal("Kasa 2", f.txtNaziv.Text)
            f.txtNaziv.Text = "Kasa 2 - šank"
            ' Saving is expected to hide the panel and write the new name back into grid row 2.
            f.btnSnimi.PerformClick()
            Application.DoEvents()
            Assert.False(f.gcUredjaj.Visible)
            Assert.Equal("Kasa 2 - šank", f.gvUredjaji.GetRowCellValue(2, f.colAMI_NAZIV))
        End Using
    End Sub

    <Fact>
    Public Sub FixedAssetTagsPrintTheServersAssetsWithTheirNotes()
        ' PlociceReport compiles but src/NotYetBuilt.props still lists it; it is reached by name until it comes off.
        Dim r As Object = Activator.CreateInstance(GetType(ZingPOSQRReport).Assembly.GetType("LineWin.PlociceReport", True), "", True)
        r.CreateDocument()
        Assert.Equal(1, r.Pages.Count)
        Dim fajl = Path.Combine(Path.GetTempPath(), "plocice" & Guid.NewGuid().ToString("N"))
        ' With the options dialog off, the export writes to DefaultFileName, and the file is then
        ' opened with ".pdf" appended.
        r.PrintingSystem.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        r.PrintingSystem.ExportOptions.PrintPreview.DefaultFileName = fajl
        r.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
        Using pdf = UglyToad.PdfPig.PdfDocument.Open(fajl & ".pdf")
            ' The text of every page is joined, so a value found on any page passes.
            Dim tekst = String.Join(" ", pdf.GetPages().Select(Function(s) s.Text))
            For Each v In {"060106", "Laptop Dell Latitude", "Ured 12", "060107", "Printer HP LaserJet", "Recepcija"}
                Assert.Contains(v, tekst)
            Next
        End Using
        File.Delete(fajl & ".pdf")
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(r, False)
        ' The preview form is shown without blocking, so the test can check it and close it.
        pt.ShowRibbonPreview()
        Assert.True(pt.PreviewRibbonForm.Visible)
        pt.PreviewRibbonForm.Close()
    End Sub

    <Fact>
    Public Sub ExcelImportHandsTheSelectedRowsToItsCaller()
        ' A workbook as an office program writes it (ClosedXML, which the stand-in also reads with).
        Dim xlsx = Path.Combine(Path.GetTempPath(), "sifre" & Guid.NewGuid().ToString("N") & ".xlsx")
        ' ClosedXML is loaded by name and used through late binding, like the report above.
        Dim wb As Object = Activator.CreateInstance(Assembly.Load("ClosedXML").GetType("ClosedXML.Excel.XLWorkbook", True))
        Dim ws As Object = wb.Worksheets.Add("Sifre")
        ' A header row and two data rows; ClosedXML cells are 1-based, hence r + 1 and c + 1.
        Dim redovi = {New Object() {"SIFRA", "NAZIV", "CIJENA"}, New Object() {"A-100", "Vijak M6", 0.35}, New Object() {"A-101", "Matica M6", 0.12}}
        For r = 0 To 2
            For c = 0 To 2
                ws.Cell(r + 1, c + 1).SetValue(redovi(r)(c))
            Next
        Next
        wb.SaveAs(xlsx)
        wb.Dispose()

        Dim primljeno As DataTable = Nothing
        Using f As New ImportSifrarnikaExcel With {.CallBackExcel = Sub(t) primljeno = t}
            f.Show()
            Application.DoEvents()
            f.ExcelKontrola.LoadDocument(xlsx)
            Application.DoEvents()
            ' The person extends the selection from A1 to C3 with Shift and the arrow keys, and clicks the save button.
            Dim grid = f.ExcelKontrola.Controls.OfType(Of DataGridView)().First()
            ' From A1, two Right and two Down presses with Shift extend the selection to C3, a 3
            ' by 3 block.
            For Each k In {Keys.Right, Keys.Right, Keys.Down, Keys.Down}
                GetType(DataGridView).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New KeyEventArgs(k Or Keys.Shift)})
            Next
            f.btnSnimi.PerformClick()
            f.Close()
        End Using
        File.Delete(xlsx)

        ' The first selected row becomes the column names, so three selected rows yield two data
        ' rows.
        Assert.Equal("ExportPodataka", primljeno.TableName)
        Assert.Equal({"SIFRA", "NAZIV", "CIJENA"}, primljeno.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(2, primljeno.Rows.Count)
        Assert.Equal("Matica M6", primljeno.Rows(1)("NAZIV"))
        ' The cell value is converted to Double before it is compared with 0.12.
        Assert.Equal(0.12, CDbl(primljeno.Rows(1)("CIJENA")))
    End Sub

End Class
