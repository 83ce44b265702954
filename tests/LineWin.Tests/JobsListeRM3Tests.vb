Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' More jobs whose list or sort the program sends its server encrypted (key & EncryptString(list, key)), run from the main
' window against the stand-in cloud server (stubs/CloudServer), which reads it with the program's own DecryptString.
' JobsUpitiTests' seed and documents: D1's calculation of A1 Mlijeko and A2 Hljeb in wholesale warehouse 1.
Public Class JobsListeRM3Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly staroPRO As Integer

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsUpitiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staroPRO = GL_PRO
        GL_ROBNO = 1
        GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = staroPRO
    End Sub

    ' The calculation's KCV form (VP Kalkulacije -> btnPrintObrazacKCV_KCM, ObrazacKCV: its sort sent encrypted to
    ' PrintReportsKalkulacija) with the lines sorted by name in the screen: Hljeb (A2) prints before Mlijeko (A1).
    <Fact>
    Public Sub CalculationsKCVFormFollowsTheSortSent()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
            JobsInventureTests.Ucitana(k)
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso k.GVSta.RowCount = 2))
            k.GVSta.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().First(Function(c) c.FieldName = "ART_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(k.btnPrintObrazacKCV_KCM))
            Assert.Contains("Obrazac KCV", tekst)
            Assert.True(tekst.IndexOf("Hljeb") >= 0 AndAlso tekst.IndexOf("Hljeb") < tekst.IndexOf("Mlijeko"), tekst)
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

End Class
