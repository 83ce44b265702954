Imports System.IO
Imports LineWin

' Handlers joined on the screens that EventTests does not cover: the event is raised on the
' screen's own control and the screen's handler does its job, against the stand-in cloud server
' (stubs/CloudServer) on the port of the address the program calls (modPomocneFunkcije.CloudBaseAddress).
Public Class Events2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        ' A stand-in already listening on that port (a test run beside this one) answers the same way.
        Try
            server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
            server.Start()
        Catch ex As System.Net.Sockets.SocketException
            server = Nothing
        End Try
        modConstants.gFirmaGUID = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"
        modConstants.gOnlineOffLine = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If server IsNot Nothing Then server.Stop()
    End Sub

    <Fact>
    Public Sub Obrazac1450FormPrintajInTheEditorSavesTheFormToTheList()
        Using f As New Obrazac1450Form()
            f.Show()
            f.btnNovi.PerformClick()
            Assert.True(f.xTC.Visible)
            Dim broj As String = CStr(Environment.TickCount And &HFFFFFF)
            f.t04BR.Text = broj
            f.t01A.Text = "Firma d.o.o."
            f.btnPrintaj.PerformClick()
            Assert.False(f.xTC.Visible)
            Dim red As Integer = f.GView.LocateByValue(0, f.col04BR, broj)
            Assert.True(red >= 0)
            Assert.Equal("Firma d.o.o.", Convert.ToString(f.GView.GetRowCellValue(red, "01A")))
        End Using
    End Sub

End Class
