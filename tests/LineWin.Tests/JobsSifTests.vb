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

    <Fact>
    Public Sub KontniPlanSavesTwoAccountsAndWarnsOfAnEmptyCode()
        classKonta.QueueKonta(1)
        Using f As New MainForm
            Dim k = Otvori(Of KontniPlanForm)(f, f.rpSIF, f.SIFKontniPlan)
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
