Imports System.IO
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
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ' What the retail jobs start from and the program gives no screen to enter here (SkladForm has no save):
    ' the store (warehouse 2, retail) and the signed-in user's right on it, a buyer, the buyers' account,
    ' a unit, two articles and their prices in the store; written as the server's seed (rows only).
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsMP_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO"}, {New Object() {2, "Prodavnica 1", 2, 1}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"}, {New Object() {1, GetUser.UserID, 2, 4}})
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"K1", "Kupac d.o.o.", "1", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"}, {New Object() {"2110", "Kupci u zemlji", "152", 1}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_CIJENABEZ", "SKC_CIJENASA"},
             {New Object() {2, "A1", "1.71", "2.00"}, New Object() {2, "A2", "0.85", "1.00"}})
        Return folder
    End Function

    Private Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1)
        classObrJed.QueueObrJed(1)
        classArtikal.QueueArtikli(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A node of a tree list as a person clicks it (the tree view inside the control selects it).
    Private Shared Sub Izaberi(ByVal tlv As DevExpress.XtraTreeList.TreeList, ByVal cvor As DevExpress.XtraTreeList.Nodes.TreeListNode)
        Dim tv = tlv.Controls.OfType(Of TreeView)().Single()
        Dim nadji As Func(Of TreeNodeCollection, TreeNode) = Function(c)
                                                               For Each n As TreeNode In c
                                                                   If n.Tag Is cvor Then Return n
                                                                   Dim d = nadji(n.Nodes)
                                                                   If d IsNot Nothing Then Return d
                                                               Next
                                                               Return Nothing
                                                           End Function
        tv.SelectedNode = nadji(tv.Nodes)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated).
    Private Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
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

    ' The retail invoices open on the store the user has a right on; a save of a new invoice without buyer is
    ' refused with a warning, and the buyer, its account and unit are found by their codes.
    <Fact>
    Public Sub RetailInvoiceOpensOnTheStoreAndWarnsOfAMissingBuyer()
        Ucitaj()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = Otvori(Of FaktureForm)(f, f.rpMP, f.btnMPFakture)
                Ucitana(fak)
                Assert.Equal("2", fak.TLV.FocusedNode.GetDisplayText(fak.tlvSKL_ID))
                Klik(fak.btnNovoZaglavlje)
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.Equal(0, fak.GVZag.RowCount)
                ' The buyer has no account of its own: the screen says so, and the account is entered.
                Assert.Equal(1, ZatvoriPoruke(Sub() Unesi(fak.txtKupac, "K1")))
                Unesi(fak.txtKontoPar, "2110")
                Unesi(fak.txtObrJed, "1")
                Assert.Equal("Kupac d.o.o.", fak.lbnKupac.Text)
                Assert.Equal("Kupci u zemlji", fak.lbnKontoPar.Text)
                Assert.Equal("Centrala", fak.lbnObrJed.Text)
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

End Class
