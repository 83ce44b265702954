Imports System.Windows.Forms
Imports LineWin

' The main window's online/offline status item (btnOnLineOffLine) as a person uses it: the window shown as the program starts
' it (its start begins the server check), the item clicked and its questions answered; an online-only command of the
' application menu (OsnovniAdminManager) shows whether the rights followed. Helpers are the siblings' (JobsGKTests,
' JobsStalnaTests, JobsAlatiTests, JobsHotelTests), called, not copied.
Public Class JobsOsnovni2Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    <Fact>
    Public Sub ForcedOffLineRefusesOnlineOnlyItemsUntilTheUserGoesBackOnline()
        gAutoLoginKorisnik = "admin" : gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        Try
            ZatvoriPoruke(Sub() f.Show())
            JobsHotelTests.SacekajUcitavanja()
            Assert.True(SacekajDok(Function() f.btnOnLineOffLine.Caption = "Server Online | Client Online"))
            ' Online, the question to go offline: No keeps the client online and the screen open.
            KlikniMeni(f, Nothing, f.OsnovniAdminManager)
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.No, Sub() JobsGKTests.KlikniStatus(f, f.btnOnLineOffLine)))
            Assert.Equal(1S, gOnlineOffLine)
            Assert.Single(f.MdiChildren.OfType(Of AdminManagerForm)())
            ' Yes: offline by force, the screen closed, and the online-only command refused.
            Assert.Equal({"2742"}, JobsAlatiTests.Odgovori(Sub() JobsGKTests.KlikniStatus(f, f.btnOnLineOffLine)).Select(Function(t) t.Split("|"c)(0).Trim()))
            Assert.Equal("Server Offline | Client Offline", f.btnOnLineOffLine.Caption)
            Assert.True(SacekajDok(Function() f.MdiChildren.Length = 0))
            Dim odbijeno = JobsAlatiTests.Odgovori(Sub() KlikniMeni(f, Nothing, f.OsnovniAdminManager))
            Assert.Contains("OffLine", Assert.Single(odbijeno))
            Assert.Empty(f.MdiChildren)
            ' Offline by force, the question to go back online: No stays offline (and the timer's checks stay stopped).
            Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.No, Sub() JobsGKTests.KlikniStatus(f, f.btnOnLineOffLine)))
            Sacekaj(20)
            Assert.Equal(0S, gOnlineOffLine)
            Assert.Equal("Server Offline | Client Offline", f.btnOnLineOffLine.Caption)
            ' Yes: online again; the restarted server check brings the caption back and the command opens its screen.
            Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() JobsGKTests.KlikniStatus(f, f.btnOnLineOffLine)).Count)
            Assert.True(SacekajDok(Function() f.btnOnLineOffLine.Caption = "Server Online | Client Online"))
            Assert.Equal(1S, gOnlineOfflineClient)
            Assert.Equal(0, ZatvoriPoruke(Sub() KlikniMeni(f, Nothing, f.OsnovniAdminManager)))
            Assert.Single(f.MdiChildren.OfType(Of AdminManagerForm)())
        Finally
            For Each c In f.MdiChildren
                c.Close()
            Next
            f.Dispose()
        End Try
    End Sub

End Class
