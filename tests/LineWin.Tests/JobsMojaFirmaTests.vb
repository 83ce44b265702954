Imports System.Reflection
Imports LineWin
Imports Microsoft.Win32

' My company (the application menu's OsnovniMojaFirma) on a new user's first run: the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) starts with nothing but its own files, so the company's record the screen
' reads is the one the server gives each company of users.xml; the test writes none. The main window's ToDo button
' on a first run, when the user's registry has no key of the program's yet.
Public Class JobsMojaFirmaTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private glavna As MainForm

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The main window's online check runs on a timer of its own until the program stops it (as a company change does).
        If glavna IsNot Nothing Then CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(glavna), classOnlineChack)?.ZaustaviTajmer()
        server.Stop()
    End Sub

    <Fact>
    Public Sub MojaFirmaOpensOnAFirstRunSavesNameAndAddressAndShowsThemOnTheNextOpening()
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        ' The main window as the program starts it (its start reads the company's record); the sign-in window keeps the company.
        glavna = New MainForm
        Using f = glavna
            ZatvoriPoruke(Sub() f.Show())
            Sacekaj(10)
            Dim m = Otvori(Of MojaFirmaForm)(f, Nothing, f.OsnovniMojaFirma)
            Assert.Equal("Demo d.o.o.", m.txtNazivFirme.Text)
            m.txtNazivFirme.Text = "Nova Firma d.o.o."
            m.txtAdresa.Text = "Titova 5"
            Klik(m.btnSnimi)
            Assert.True(SacekajDok(Function() m.IsDisposed))
            Dim d = Otvori(Of MojaFirmaForm)(f, Nothing, f.OsnovniMojaFirma)
            Assert.Equal("Nova Firma d.o.o.", d.txtNazivFirme.Text)
            Assert.Equal("Titova 5", d.txtAdresa.Text)
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ToDoShowsItsPanelOnAUsersFirstClick()
        Registry.CurrentUser.DeleteSubKeyTree("Software\lorneTra\BelneRio", False)
        Dim prije = gShowTodo
        Try
            gShowTodo = False
            Using f As New MainForm
                KlikniMeni(f, Nothing, f.btnToDo)
                Assert.Single(f.MdiChildren.OfType(Of ToDoForm)())
            End Using
            Assert.Equal("True", Registry.CurrentUser.OpenSubKey("Software\lorneTra\BelneRio").GetValue("ShowToDo"))
        Finally
            gShowTodo = prije
        End Try
    End Sub

End Class
