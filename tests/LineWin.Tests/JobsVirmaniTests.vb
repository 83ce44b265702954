Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The payment orders' print and the orders made from a payroll (AL page, VirmaniForm), the ledger's order imported from a
' file and posted (GKDnevniForm), and a partner sheet's import with a code change (PartneriForm), against the stand-in cloud
' server (stubs/CloudServer, Virmani.vb), which works the answers out from what the program saved.
Public Class JobsVirmaniTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly glavne As New List(Of MainForm)

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In glavne
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server.Stop()
    End Sub

    Private Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        glavne.Add(f)
        ZatvoriPoruke(Sub() f.Show())
        Sacekaj(10)
        Return f
    End Function

    ''' <summary>The screen the ribbon command opens, as JobsSifTests finds the command (its page's groups).</summary>
    Private Shared Function Otvori(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Return CType(GetType(JobsSifTests).GetMethod("OtvoriSa", BindingFlags.NonPublic Or BindingFlags.Static).MakeGenericMethod(GetType(T)).Invoke(Nothing, {f, strana, komanda}), T)
    End Function

    Private Shared Function Oznake(ByVal v As VirmaniForm) As GridCheckMarkSelection
        Return CType(GetType(VirmaniForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(v), GridCheckMarkSelection)
    End Function

    Private Shared Function Redovi(ByVal v As VirmaniForm) As IEnumerable(Of DataRow)
        Return CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)()
    End Function

    ' Issue 43's hand run: two orders saved, both ticked, printed; the page shows both with payer, purpose, recipient,
    ' accounts and amounts.
    <Fact>
    Public Sub PrintOfTwoTickedOrdersShowsBothWithTheirValues()
        Using f = Glavna()
            Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            For Each par In {({"Alfa d.o.o.", "1610000000000011", "125.50", "Racun 12/26"}), ({"Porezna uprava", "1020000000000022", "74.50", "Porez 03/26"})}
                Klik(v.btnNovi)
                v.txtVI_UPLATIO.Text = "Demo d.o.o."
                v.txtVI_SVRHA.Text = par(3)
                v.txtVI_PRIM.Text = par(0)
                v.txtVI_RAC1.Text = "1990000000000099"
                v.txtVI_RAC2.Text = par(1)
                v.ceVI_KM.EditValue = Decimal.Parse(par(2), Globalization.CultureInfo.InvariantCulture)
                Klik(v.btnIzmjeni)
            Next
            Assert.Equal(200D, Redovi(v).Sum(Function(r) CDec(r("VI_KM"))))
            Oznake(v).SelectRow(0, True) : Oznake(v).SelectRow(1, True)
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(v.btnPrintaj))
            For Each s In {"Demo d.o.o.", "Alfa d.o.o.", "Porezna uprava", "Racun 12/26", "Porez 03/26", "1610000000000011", "1020000000000022", "125.50", "74.50"}
                Assert.Contains(s, tekst)
            Next
            Assert.Equal(2, (tekst.Length - tekst.Replace("1990000000000099", "").Length) \ "1990000000000099".Length)
            Klik(v.btnIzlaz)
        End Using
    End Sub

End Class
