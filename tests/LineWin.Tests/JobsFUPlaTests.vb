Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the FU page (service invoices, incoming invoices), the SS/SI page (fixed assets, small inventory) and
' the PLA page (payroll, contracts, volunteers) as the program runs them: the ribbon click of MainForm opens the
' screen, the screen takes two new items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsFUPlaTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Opens the screen from its ribbon item and runs its Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Private Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim s = Otvori(Of T)(f, strana, komanda)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
        Return s
    End Function

    <Fact>
    Public Sub SitniInventarSavesTwoItemsAndWarnsOfAnEmptyName()
        classSitni.QueueSitni(1)
        Using f As New MainForm

            Dim s = Pokreni(Of SitniForm)(f, f.rpSiS, f.SISifrarnik)
            For Each par In {({"S1", "Stolica"}), ({"S2", "Lampa"})}
                Klik(s.btnNovi)
                s.txtSI_SIFRA.Text = par(0)
                s.txtSI_NAZIV.Text = par(1)
                s.ceSI_KOL.EditValue = 3D
                Klik(s.btnPrintaj)
            Next
            Klik(s.btnNovi)
            s.txtSI_SIFRA.Text = "S3"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnPrintaj)))
            Assert.Equal(2, classSitni.cacheSitni.Rows.Count)
        End Using
        Sacekaj()
        classSitni.QueueSitni(1)
        Assert.Equal("Stolica", classSitni.cacheSitni.Rows.Find("S1")("SI_NAZIV"))
        Assert.Equal(3D, CDec(classSitni.cacheSitni.Rows.Find("S2")("SI_KOL")))
    End Sub

End Class
