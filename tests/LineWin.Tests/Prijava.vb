Imports System.IO
Imports LineWin

' The program opens its screens only after sign-in. A test whose screen reads the signed-in user (name, id, rights for
' the company) signs in first, through the program's AppLogin against the stand-in cloud server (stubs/CloudServer)
' on the address of app.config.
Public Module Prijava

    Public Const DemoFirma As String = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"

    ''' <summary>Picks the demo company and signs in its administrator, unless a user is signed in already.</summary>
    Public Sub Prijavi()
        gFirmaGUID = DemoFirma
        ' Signed in, the program is online (modConstants' start values); a main window of an earlier test whose
        ' online check ran after its server stopped has left it offline.
        gOnlineOffLine = 1
        gOnlineOfflineClient = 1
        If Not String.IsNullOrEmpty(GetUser.UserID) Then Exit Sub
        Dim server = StandInServer()
        Try
            Assert.Equal(2S, AppLogin("admin", "admin123", False, DemoFirma, "-1"))
        Finally
            server.Stop()
        End Try
    End Sub

    ''' <summary>Starts the stand-in cloud server, with no seeded data, on the address of app.config.</summary>
    Public Function StandInServer() As CloudServer.Server
        Dim server As New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Return server
    End Function

End Module
