Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the SIF page's first group (rpgSIF) as the program runs them: the ribbon click of MainForm opens
' the screen, the screen takes two new items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsSifTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Function Stavka(ByVal items As ToolStripItemCollection, ByVal tekst As String) As ToolStripItem
        For Each ti As ToolStripItem In items
            If ti.Text = tekst Then Return ti
            Dim mi = TryCast(ti, ToolStripMenuItem)
            If mi IsNot Nothing Then
                Dim r = Stavka(mi.DropDownItems, tekst)
                If r IsNot Nothing Then Return r
            End If
        Next
        Return Nothing
    End Function

    ' Clicks the SIF page's ribbon command and gives the screen it opened.
    Private Shared Function Otvori(Of T As Form)(ByVal f As MainForm, ByVal komanda As Object) As T
        Dim h = f.Handle
        Dim strana = Stavka(CType(f.RibonAplikacije, MenuStrip).Items, f.rpSIF.Text)
        Stavka(CType(strana, ToolStripMenuItem).DropDownItems, komanda.Caption).PerformClick()
        Return f.MdiChildren.OfType(Of T)().Single()
    End Function

    Private Shared Sub Klik(ByVal b As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ' The saves answer on worker threads; this lets them finish.
    Private Shared Sub Sacekaj()
        For i = 1 To 30
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        Next
    End Sub

    <Fact>
    Public Sub KontniPlanSavesTwoAccountsAndWarnsOfAnEmptyCode()
        classKonta.QueueKonta(1)
        Using f As New MainForm
            Dim k = Otvori(Of KontniPlanForm)(f, f.SIFKontniPlan)
            For Each par In {({"2020", "Kupci u zemlji"}), ({"4320", "Dobavljaci u zemlji"})}
                Klik(k.btnNovi)
                k.txtK_KONTO.Text = par(0)
                k.txtK_OPISKONTA.Text = par(1)
                Assert.True(k.Snimi())
            Next
            Klik(k.btnNovi)
            Dim ok As Boolean = True
            Assert.Equal(1, ZatvoriPoruke(Sub() ok = k.Snimi()))
            Assert.False(ok)
            Assert.Equal(2, classKonta.cacheKonta.Rows.Count)
        End Using
        Sacekaj()
        classKonta.QueueKonta(1)
        Assert.Equal("Kupci u zemlji", classKonta.cacheKonta.Rows.Find("2020")("K_OPISKONTA"))
        Assert.Equal("Dobavljaci u zemlji", classKonta.cacheKonta.Rows.Find("4320")("K_OPISKONTA"))
    End Sub

End Class
