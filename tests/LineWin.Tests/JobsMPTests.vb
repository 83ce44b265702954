Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the MP page (retail with POS) as the program runs them: the ribbon click of MainForm opens the
' screen, the screen takes two items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsMPTests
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
    Public Sub POSTillRefusesAnArchiveDatabaseAndOpensOnce()
        Dim staro = GL_PRO
        Try
            Using f As New MainForm
                GL_PRO = 0
                Assert.Equal(1, ZatvoriPoruke(Sub() KlikniMeni(f, f.rpMP, f.btnMPPOS)))
                Assert.Empty(f.MdiChildren)
                GL_PRO = 1
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                KlikniMeni(f, f.rpMP, f.btnMPPOS)
                Assert.Same(kasa, f.MdiChildren.OfType(Of POSForm)().Single())
                Dim h = kasa.Handle
                kasa.Close()
                Dim ponovo = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.NotSame(kasa, ponovo)
                ponovo.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

End Class
