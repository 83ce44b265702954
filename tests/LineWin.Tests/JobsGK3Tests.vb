Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The electronic KUF/KIF (the general ledger's VAT group, gkElektroKUFKIF -> GKElektroKUFKIF) as the program runs it:
' the book of the chosen month read from the VAT book's print (KUFKIF_Standard, stubs/CloudServer/GK3.vb) and its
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
        For Each k In {"GKM_ID", "GKM_VN", "GKM_NALOG", "GKM_DATNALOG", "GKM_KONTO", "GKM_PARTNER", "GKM_OPIS", "GKM_DOK", "GKM_DATDOK", "GKM_DUGUJE", "GKM_POTRAZUJE", "GKM_PDVKNJIGA", "GKM_PDVOSNOVICAULAZ", "GKM_PDVIZNOS", "GKM_GRADID"}
            t.Columns.Add(k)
        Next
        Dim d = Today.ToString("yyyy-MM-dd")
        t.Rows.Add(1, "20", "2", d, "4320", "D2", "04 uvoz", "UV-7", d, 0, 117, 0, 100, 17, 0)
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

End Class
