Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The File Maker import of the FU page (fuIzvjestaji > btnALImportFileMaker, ALImportFileMaker) as a person runs it: the sheet
' browsed through the file dialog, Snimi; the service invoices and incoming invoices it makes are read back by the FU
' page's own screens. The stand-in server (ImportFileMaker.vb) keeps them where those screens' saves keep theirs.
Public Class JobsImportFMTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly Shared Kolone As String() = {"Docnumber", "Docdate", "Doctype", "Customercode", "Docduedate", "Relationdoc", "Servicecode", "Quantity", "Pricewovat", "Pricewithvat", "Tax", "Discount", "Remarks", "Cash"}

    Public Sub New()
        Prijavi()
        ' The FU page's seed, the supplier with its tax number (JIB), which the import looks customers up by.
        Dim folder = JobsFUTests.Podaci()
        Dim ds As New DataSet("Partneri")
        Dim t = ds.Tables.Add("tblPartneri")
        For Each k In {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_JIB"}
            t.Columns.Add(k)
        Next
        t.Rows.Add("K1", "Kupac d.o.o.", "254", 1, "") : t.Rows.Add("D1", "Dobavljac d.o.o.", "254", 1, "4200000000001")
        ds.WriteXml(Path.Combine(folder, "Partneri.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Writes an xlsx of a header row (the columns given) and the rows, in the temporary folder; gives its path.</summary>
    Private Shared Function Tabela(ByVal zaglavlje As String(), ParamArray redovi As Object()()) As String
        Dim put = Path.Combine(Path.GetTempPath(), "filemaker_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Dim t As New DataTable("Sheet")
        For Each k In zaglavlje
            t.Columns.Add(k, GetType(Object))
        Next
        For Each r In redovi
            t.Rows.Add(zaglavlje.Select(Function(k) r(Array.IndexOf(Kolone, k))).ToArray())
        Next
        Using x As New DevExpress.XtraSpreadsheet.SpreadsheetControl
            x.Document.Worksheets(0).Import(t, True, 0, 0)
            x.SaveDocument(put)
        End Using
        Return put
    End Function

    ' Two rows of service invoice F-100 for buyer K1 (U1: 2 x 50 at 17%, paid 50 in cash; U2: 3 x 30 less 10% at 17%) and
    ' incoming invoice UR-5 of the supplier given by its JIB. Once a sheet without Servicecode (warned, the column named),
    ' once buyer K9 in the third row (warned, naming its line 4 of the sheet); nothing is kept by them. The good sheet closes the screen with the
    ' confirmation; the FU invoices list shows F-100 with its lines and amounts, the incoming invoices list UR-5 of the supplier.
    <Fact>
    Public Sub ImportMakesTheServiceAndIncomingInvoicesOfTheSheetAndWarnsOfAMissingColumnAndAnUnknownCustomer()
        classPartneri.QueuePartneri(1) : classKonta.QueueKonta(1) : classObrJed.QueueObrJed(1) : classTarife.QueueTarife(1)
        classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1) : classSklad.QueueSklad(1) : OsvjeziMojaFirma(gFirmaGUID)
        classDrzaveKantoniOpcine.QueueDrzave(1) : classDrzaveKantoniOpcine.QueueKantoni(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
        Dim dan = New Date(Today.Year, 3, 10), rok = New Date(Today.Year, 4, 9)
        Dim redovi = {New Object() {"F-100", dan, 0, "K1", rok, "", "U1", 2, 50, 58.5, 17, 0, "servis", 50},
                      New Object() {"F-100", dan, 0, "K1", rok, "", "U2", 3, 30, 35.1, 17, 10, "", 0},
                      New Object() {"UR-5", dan, 1, "4200000000001", rok, "F-100", "U1", 1, 100, 117, 17, 0, "", 0}}
        Dim bez = Tabela(Kolone.Where(Function(k) k <> "Servicecode").ToArray(), redovi)
        Dim nepoznat = Tabela(Kolone, redovi(0), redovi(1), New Object() {"UR-5", dan, 1, "K9", rok, "", "U1", 1, 100, 117, 17, 0, "", 0})
        Dim dobar = Tabela(Kolone, redovi)
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = JobsFUTests.Pokreni(Of ALImportFileMaker)(f, f.rpFU, f.btnALImportFileMaker)
            Try
                Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(bez, Sub() Klik(o.btnBrowse)))
                Dim poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(o.btnSnimi))
                Assert.Contains("Nedostaje polje", Assert.Single(poruke))
                Assert.Contains("Servicecode", poruke(0))
                Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(nepoznat, Sub() Klik(o.btnBrowse)))
                poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(o.btnSnimi))
                Assert.Contains("nepoznat Customercode K9 u liniji 4", Assert.Single(poruke))
                Assert.False(o.IsDisposed)
                Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(dobar, Sub() Klik(o.btnBrowse)))
                poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(o.btnSnimi))
                Assert.Contains("Kreirane Ulazne Fakture i Izlazne Fakture", Assert.Single(poruke))
                Assert.True(o.IsDisposed)
            Finally
                If Not o.IsDisposed Then o.Close()
                For Each p In {bez, nepoznat, dobar}
                    File.Delete(p)
                Next
            End Try

            Dim s = JobsFUTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Assert.Equal(1, s.GVZag.RowCount)
            Assert.Equal("F-100", s.GVZag.GetFocusedRowCellValue(s.colDOK))
            Assert.Equal("Kupac d.o.o.", s.GVZag.GetFocusedRowCellValue(s.colKUPAC))
            Assert.Equal(rok, CDate(s.GVZag.GetFocusedRowCellValue(s.colDPO)))
            ' U1: 100 + 17 VAT; U2: 90 less 9 = 81 + 13.77 VAT.
            Assert.Equal(211.77D, CDec(s.GVZag.GetFocusedRowCellValue(s.colMPV)))
            Dim linije = Enumerable.Range(0, s.GVSta.RowCount).Select(Function(i) s.GVSta.GetRowCellValue(i, s.colRMS_SIFRA) & ":" & CDec(s.GVSta.GetRowCellValue(i, s.colRMS_IZLAZ)) & ":" & CDec(s.GVSta.GetRowCellValue(i, s.colRMS_IZLAZVPV))).OrderBy(Function(x) x)
            Assert.Equal({"U1:2:100", "U2:3:81"}, linije.ToArray())
            s.Close()

            Dim u = JobsFUTests.Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
            Assert.True(SacekajDok(Function() u.GView.RowCount = 1))
            Assert.Equal("UR-5", u.GView.GetRowCellValue(0, "RMZ_DOKPRATECI"))
            Assert.Equal("Dobavljac d.o.o.", u.GView.GetRowCellValue(0, "PARTNERNAZIV"))
            Assert.Equal(117D, CDec(u.GView.GetRowCellValue(0, "RMZ_FAKIZNOS")))
            Assert.Equal(17D, CDec(u.GView.GetRowCellValue(0, "RMZ_PDVDA")))
            u.Close()
        End Using
    End Sub

    ' A sheet the service refuses (a Doctype other than 0 and 1, on the sheet's line 3): its text is shown, the screen stays
    ' open for the sheet to be mended, and not even the good document of the sheet is kept.
    <Fact>
    Public Sub ImportOfAnUnknownDoctypeShowsTheServicesTextKeepsTheScreenOpenAndKeepsNothing()
        classPartneri.QueuePartneri(1) : classArtikal.QueueArtikli(1) : classSklad.QueueSklad(1)
        Dim dan = New Date(Today.Year, 5, 2)
        Dim list = Tabela(Kolone, New Object() {"F-200", dan, 0, "K1", dan, "", "U1", 1, 50, 58.5, 17, 0, "", 0},
                          New Object() {"F-201", dan, 2, "K1", dan, "", "U2", 1, 30, 35.1, 17, 0, "", 0})
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = JobsFUTests.Pokreni(Of ALImportFileMaker)(f, f.rpFU, f.btnALImportFileMaker)
            Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(list, Sub() Klik(o.btnBrowse)))
            Assert.Contains("nepoznat Doctype u liniji 3", Assert.Single(JobsGKUpitTests.PorukeOd(Sub() Klik(o.btnSnimi))))
            Assert.False(o.IsDisposed)
            o.Close()
            File.Delete(list)
            Dim s = JobsFUTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Assert.Equal(0, s.GVZag.RowCount)
            s.Close()
        End Using
    End Sub

End Class
