Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The electronic KUF/KIF (the general ledger's VAT group, gkElektroKUFKIF -> GKElektroKUFKIF) as the program runs it:
' the book of the chosen month read from the VAT book's print (KUFKIF_Standard, stubs/CloudServer/ElektronskiKUFKIF.vb) and its
' Print's preview of the rows it makes (eKUFReport).
Public Class JobsGK3Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' The incoming invoices' start (JobsFU2Tests) and a second supplier, D2, whose JIB is a digit short, with an import
    ' invoice (UV-7: 117, base 100, VAT 17) posted on order 20-2 under a description starting "04" (the book's TD).
    Private Shared Function Podaci() As String
        Dim folder = JobsFU2Tests.Podaci()
        Dim partneri As New DataSet()
        partneri.ReadXml(Path.Combine(folder, "Partneri.xml"))
        partneri.Tables(0).Rows.Add("D2", "Uvoznik d.o.o.", "254", "420000000003", 1)
        partneri.WriteXml(Path.Combine(folder, "Partneri.xml"), XmlWriteMode.IgnoreSchema)
        Dim ds As New DataSet("GKStavke")
        Dim t = ds.Tables.Add("tblGKMaster")
        For Each k In {"GKM_ID", "GKM_VN", "GKM_NALOG", "GKM_DATNALOG", "GKM_KONTO", "GKM_PARTNER", "GKM_OPIS", "GKM_DOK", "GKM_DATDOK", "GKM_DUGUJE", "GKM_POTRAZUJE", "GKM_PDVKNJIGA", "GKM_PDVOSNOVICAULAZ", "GKM_PDVIZNOS", "GKM_GRADID", "GKM_PDVOSNOVICAIZLAZ"}
            t.Columns.Add(k)
        Next
        Dim d = Today.ToString("yyyy-MM-dd")
        t.Rows.Add(1, "20", "2", d, "4320", "D2", "04 uvoz", "UV-7", d, 0, 117, 0, 100, 17, 0, 0)
        ' K1's invoices posted on order 10-1, each in its VAT book: IF-1 the outgoing invoices' (1976), EX-1 the exports'
        ' (1977), IN-1 the internal invoices' (1979), OS-1 the exempt supplies' (1992).
        t.Rows.Add(2, "10", "1", d, "2110", "K1", "IF-1", "IF-1", d, 117, 0, 1976, 0, 17, 0, 100)
        t.Rows.Add(3, "10", "1", d, "2110", "K1", "EX-1", "EX-1", d, 300, 0, 1977, 0, 0, 0, 300)
        t.Rows.Add(4, "10", "1", d, "2110", "K1", "IN-1", "IN-1", d, 58.5, 0, 1979, 0, 8.5, 0, 50)
        t.Rows.Add(5, "10", "1", d, "2110", "K1", "OS-1", "OS-1", d, 80, 0, 1992, 0, 0, 0, 80)
        ' Last year's 40 invoices of D1 (UL-1 to UL-40: 117, base 100, VAT 17) on order 20-3, 20 in March and 20 in April.
        For i = 1 To 40
            Dim dan = New Date(Today.Year - 1, If(i <= 20, 3, 4), 1 + (i - 1) Mod 20).ToString("yyyy-MM-dd")
            t.Rows.Add(100 + i, "20", "3", dan, "4320", "D1", "UL-" & i, "UL-" & i, dan, 0, 117, 0, 100, 17, 0, 0)
        Next
        ds.WriteXml(Path.Combine(folder, "GKStavke.xml"), XmlWriteMode.IgnoreSchema)
        Return folder
    End Function

    ' With UR-1 of D1 posted through its screen (JobsFU2Tests.ProknjizenaUlazna) beside UV-7, the e-KUF of this month
    ' prints both rows: UV-7 of kind 04 (its description) with D2's short JIB marked as an error, UR-1 of kind 05 with
    ' D1's JIB; TD 04 keeps only UV-7.
    <Fact>
    Public Sub ElectronicKufPrintsTheMonthsInvoicesAndMarksAShortJib()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            JobsFU2Tests.ProknjizenaUlazna(f)
            Dim e = JobsKnjizenjeTests.Pokreni(Of GKElektroKUFKIF)(f, f.rpGK, f.gkElektroKUFKIF)
            Try
                e.cboGodinaOd.SelectedIndex = Today.Year - 2010
                e.cboMjesec.SelectedIndex = Today.Month - 1
                ' The amounts are written with "." for decimals from the culture's "," (NumberEKK): the screen's own culture.
                Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
                Dim sve As String
                Try
                    sve = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(e.btnPrint))
                Finally
                    Threading.Thread.CurrentThread.CurrentCulture = kultura
                End Try
                Assert.True(sve.Contains("04UV-7") AndAlso sve.Contains("05UR-1") AndAlso sve.Contains("ERRORJIB") AndAlso sve.Contains("4200000000002") AndAlso
                            sve.Contains("117,00") AndAlso sve.Contains("240,00"), sve)
                e.txtTD.Text = "04"
                Dim uvoz = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(e.btnPrint))
                Assert.True(uvoz.Contains("UV-7") AndAlso Not uvoz.Contains("UR-1"), uvoz)
            Finally
                e.Close()
                Sacekaj(10)
            End Try
        End Using
    End Sub

    ' The KIF's print (gkKIF: Print, then Print on its panel) of the export book (1977) shows only EX-1; the book of all
    ' books, as the report reads it, gives each invoice's amount under the column of its kind: internal (F07), export
    ' (F08), other exempt (F09), none for the outgoing invoices' book.
    <Fact>
    Public Sub KifPrintGivesExportInternalAndExemptInvoicesInTheirColumns()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = JobsKnjizenjeTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, f.gkKIF)
            Try
                Klik(k.btnPrintaj)
                k.deOdDatuma.EditValue = New Date(Now.Year, 1, 1)
                k.deDoDatuma.EditValue = New Date(Now.Year, 12, 31)
                k.cboKnjigaPrint.EditValue = 1977
                Dim izvoz = ""
                JobsFU2Tests.UJeziku(Sub() izvoz = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(k.btnPrintPrint)))
                Assert.True(izvoz.Contains("EX-1") AndAlso Not izvoz.Contains("IF-1") AndAlso Not izvoz.Contains("IN-1"), izvoz)
            Finally
                k.Close()
            End Try
            JobsFU2Tests.UJeziku(Sub()
                                     Using r As New GKKUFKIFReport("KIF", New Date(Now.Year, 1, 1), New Date(Now.Year, 12, 31), "%", "False", "", False, 0)
                                         Dim redovi = r.RmIzvjestaji1.Tables("KUFKIF").Rows.Cast(Of DataRow)().ToDictionary(Function(x) CStr(x("F02")), Function(x) {"F06", "F07", "F08", "F09"}.Select(Function(c) CDec(x(c))).ToArray())
                                         Assert.Equal({117D, 0D, 0D, 0D}, redovi("IF-1"))
                                         Assert.Equal({300D, 0D, 300D, 0D}, redovi("EX-1"))
                                         Assert.Equal({58.5D, 58.5D, 0D, 0D}, redovi("IN-1"))
                                         Assert.Equal({80D, 0D, 0D, 80D}, redovi("OS-1"))
                                     End Using
                                 End Sub)
        End Using
    End Sub

    ' The KUF's print of last year's 40 invoices (more than one page) ends with the whole book's totals: with VAT
    ' 40 x 117 = 4,680.00, without it 4,000.00.
    <Fact>
    Public Sub KufPrintOfManyPagesTotalsTheWholeBook()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = JobsKnjizenjeTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, f.gkKUF)
            Try
                Klik(k.btnPrintaj)
                k.deOdDatuma.EditValue = New Date(Now.Year - 1, 1, 1)
                k.deDoDatuma.EditValue = New Date(Now.Year - 1, 12, 31)
                Dim sve = ""
                JobsFU2Tests.UJeziku(Sub() sve = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(k.btnPrintPrint)))
                Assert.True(sve.Contains("UL-40") AndAlso sve.Contains(FormatNumber(4680D, 2)) AndAlso sve.Contains(FormatNumber(4000D, 2)), sve)
            Finally
                k.Close()
            End Try
        End Using
    End Sub

End Class
