Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The fixed-asset inventory's (SS page, SSInventura) jobs not run before, as the program runs them from the ribbon item: a
' header's items exported to a sheet (Alati menu, Export Excel) and the inventory from an auxiliary document (Alati menu,
' the auxiliary document chosen in SSInventuraIzPomDok). The assets come from JobsStalnaTests.Nabavka (the program's own
' saves), the auxiliary documents from this class's seed. The un-posting of a posted inventory is no job here: no control
' or code of the screen calls ICloudGK.SS_INV_Vrati (a chosen year only makes the screen read-only).
Public Class JobsSSInventuraTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' Two counted auxiliary documents: POP-1 lists the printer (101), POP-2 the laptop (100) and a code no asset has.
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsSSInventuraSeed")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "PomDok.xml"), "<PomDok><tblPomZag><PZ_ID>1</PZ_ID><PZ_DOK>POP-1</PZ_DOK><PZ_NASLOV>Popis kancelarije</PZ_NASLOV></tblPomZag>" &
                          "<tblPomZag><PZ_ID>2</PZ_ID><PZ_DOK>POP-2</PZ_DOK><PZ_NASLOV>Popis skladista</PZ_NASLOV></tblPomZag>" &
                          "<tblPomSta><PS_ID>1</PS_ID><PZ_ID>1</PZ_ID><PS_SIFRA>101</PS_SIFRA><PS_KOLICINA>1</PS_KOLICINA></tblPomSta>" &
                          "<tblPomSta><PS_ID>2</PS_ID><PZ_ID>2</PZ_ID><PS_SIFRA>100</PS_SIFRA><PS_KOLICINA>1</PS_KOLICINA></tblPomSta>" &
                          "<tblPomSta><PS_ID>3</PS_ID><PZ_ID>2</PZ_ID><PS_SIFRA>999</PS_SIFRA><PS_KOLICINA>1</PS_KOLICINA></tblPomSta></PomDok>")
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The header INV-1 made through the screen's own new-header dialog, its items made for both assets.</summary>
    Private Shared Sub Zaglavlje(ByVal inv As SSInventura)
        Klik(inv.btnNovoZaglavlje)
        Dim zag = Application.OpenForms.OfType(Of SSInventuraZag)().Single()
        Assert.True(SacekajDok(Function() zag.txtBroj.Text <> ""))
        zag.txtBroj.Text = "INV-1"
        Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(zag.btnSnimi)))
        Assert.True(SacekajDok(Function() inv.GVZag.RowCount = 1 AndAlso inv.GVSta.RowCount = 2))
    End Sub

    <Fact>
    Public Sub InventoryItemsAreExportedToASheetAndAnEmptyJournalIsRefused()
        Using f As New MainForm
            JobsStalnaTests.Nabavka(f).Close()
            Dim inv = JobsStalnaTests.Pokreni(Of SSInventura)(f, f.rpSiS, f.SSInvetura)
            ' The mistake: no inventory yet, the service's refusal shown, no sheet.
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() JobsStalnaTests.KlikStavke(inv.btlExportXLS)))
            Assert.Empty(Application.OpenForms.OfType(Of ExportToExcelForm)())
            Zaglavlje(inv)
            Assert.Equal(0, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() JobsStalnaTests.KlikStavke(inv.btlExportXLS)))
            Dim x = Application.OpenForms.OfType(Of ExportToExcelForm)().Single()
            Assert.Equal("Stalna_Inventura_INV-1", x.myFileName)
            ' Both assets' items, unchecked, in the columns the import reads back.
            Assert.Equal({"100|Laptop|0|0", "101|Printer|0|0"}, x.inDT.Rows.Cast(Of DataRow)().Select(Function(r) r("IS_SIFRA") & "|" & r("SS_NAZIV") & "|" & r("IS_STATUS") & "|" & r("IS_RASHOD")).OrderBy(Function(t) t).ToArray())
            x.Close()
            inv.Close()
        End Using
    End Sub

    <Fact>
    Public Sub InventoryFromAnAuxiliaryDocumentChecksTheAssetsOnItAndAnUnknownCodeIsRefused()
        Using f As New MainForm
            JobsStalnaTests.Nabavka(f).Close()
            Dim inv = JobsStalnaTests.Pokreni(Of SSInventura)(f, f.rpSiS, f.SSInvetura)
            Zaglavlje(inv)
            ' The auxiliary document chosen in the dialog (JobsStalna3Tests.Dijalog); gives the messages shown.
            Dim izDokumenta = Function(dok As String) JobsStalna3Tests.Dijalog(Of SSInventuraIzPomDok)(Sub() JobsStalnaTests.KlikStavke(inv.btnIzPomDok),
                                                                                        Sub(d)
                                                                                            Assert.Equal(2, d.GVDnevni.RowCount)
                                                                                            d.GVDnevni.FocusedRowHandle = d.GVDnevni.LocateByValue(0, d.colPZ_DOK, dok)
                                                                                            Klik(d.btnSave)
                                                                                        End Sub)
            Dim status = Function() {"100", "101"}.Select(Function(s) CStr(inv.GVSta.GetRowCellValue(inv.GVSta.LocateByValue(0, inv.colIS_SIFRA, s), inv.colSTATUS))).ToArray()
            ' The mistake: POP-2 names a code no asset has; the refusal is shown and nothing is taken.
            Assert.Equal(1, izDokumenta("POP-2"))
            Assert.Equal({"Nije provjeren", "Nije provjeren"}, status())
            ' POP-1: the printer counted is checked, the laptop stays unchecked.
            Assert.Equal(0, izDokumenta("POP-1"))
            Assert.True(SacekajDok(Function() status()(1) = "Provjeren"))
            Assert.Equal({"Nije provjeren", "Provjeren"}, status())
            inv.Close()
        End Using
    End Sub

End Class
