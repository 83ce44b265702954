Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' The warehouse definition and the retail till of the MP page as the program runs them: the ribbon click of MainForm
' opens the screen, the screen takes two items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsPOSTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staroPRO As Short

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staroPRO = GL_PRO
        GL_PRO = 1
    End Sub

    ' What the till starts from and the program's other screens make (price lists, the till's parameters, the firm):
    ' the store (warehouse 2, retail, with its till row), the user's right on it, the walk-in buyer K0 and the firm
    ' that names it, cash as the retail payment, two articles with prices in the store, and till 1 of store 2, which
    ' gives a notice for an unknown code; written as the server's seed (rows only).
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsPOS_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, Prijava.DemoFirma))
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, If(porodica = "MojaFirma", Path.Combine(Prijava.DemoFirma, porodica), porodica) & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO", "SKH_OBRJED", "SKH_NAZIV", "SKH_ADRESA", "SKH_JIB", "SKH_PDV"},
             {New Object() {2, "Prodavnica 1", 2, 1, "1", "Prodavnica 1", "Glavna 1", "4200000000001", "200000000001"}})
        pisi("SkladPOS", "tblSkladPOS", {"SKL_ID", "POS_VRSTA_SKLADISTA", "POS_ENABLEGUEST"}, {New Object() {2, 2, 0}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"}, {New Object() {1, GetUser.UserID, 2, 4}})
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"K0", "Kupac gotovinski", "1", 1}})
        pisi("MojaFirma", "MojaFirma", {"GenerickiPartnerMaloprodaje", "KontoKupacBHFizicko"}, {New Object() {"K0", "2110"}})
        pisi("NaciniPlacanja", "tblNaciniPlacanja", {"NP_ID", "NP_NAZIV", "NP_TIP", "NP_AKTIVNO"}, {New Object() {1, "Gotovina", 0, 1}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", "17", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", 1}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", 1}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO"},
             {New Object() {2, "A1", "1.50", "1.71", "2.00", 1}, New Object() {2, "A2", "0.70", "0.85", "1.00", 1}})
        pisi("POS", "POSKasa", {"SPOS_KASA", "SPOS_SKLADISTE", "SPOS_UNOSPARTNERA", "SPOS_VRSTAKASE", "SPOS_KORISTESEKARTICE", "SPOS_ODABIRKOMERCIJALISTE",
                                "SPOS_PROMJENESTA", "SPOS_IZGLEDSMJENE", "SPOS_REZIMSIFRABARKOD", "SPOS_CJENOVNIKSKACE", "SPOS_DIREKTNOPRINTANJE",
                                "SPOS_UNOSPOPUSTADIREKTNO", "SPOS_NACINPRINTANJAOCISTI", "SPOS_NESASTAVLJAJSTAVKE", "SPOS_PRIMLJENIIZNOSNEMOZEBITINULA",
                                "SPOS_PORTZAKARTICE", "SPOS_PORTPRIMARNI", "SPOS_PORTSEKUNDARNI", "SPOS_DISPLAYPORT", "SPOS_PUMPEINPUT", "SPOS_PUMPEOUT",
                                "SPOS_PUMPETOTALI", "SPOS_PUMPESONDE", "SPOS_VRSTAPRINTERA", "SPOS_BROJKOPIJA"},
             {New Object() {1, 2, 2, 0, False, False, 0, 0, 0, True, False, True, False, False, False, "", "", "", "", "", "", "", "", 0, 0}})
        Return folder
    End Function

    ' The code lists and the documents' structure the program's start loads, then the firm and this machine's till (InicijalizacijaPosKase reads
    ' the store and till numbers that the till's parameters keep in the registry).
    Friend Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classSklad.QueueSkladPOS(1)
        classPartneri.QueuePartneri(1)
        classObrJed.QueueObrJed(1)
        classTarife.QueueTarife(1)
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        classArtikal.QueueArtikli(1)
        classArtikal.QueueArtikalBarkodovi(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        OsvjeziMojaFirma(gFirmaGUID)
        If Not classRMOffLine.cachoRM_Created Then classRMOffLine.CreateStructure()
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Friend Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated).
    Friend Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
    End Sub

    ' The texts of the message boxes and modal windows an action opens (each closed), as ZatvoriPoruke closes them.
    Private Shared Function Poruke(ByVal poziv As Action) As List(Of String)
        Dim teksti As New List(Of String)
        Dim skupi As Func(Of Control, String) = Function(c) c.Text & String.Concat(c.Controls.Cast(Of Control)().Select(Function(d) "/" & skupi(d)))
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim modalni = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(fm) fm.Modal)
                                   If modalni Is Nothing Then Return
                                   teksti.Add(skupi(modalni))
                                   modalni.Close()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return teksti
    End Function

    Friend Shared Function Polje(Of T)(ByVal f As Object, ByVal ime As String) As T
        Return CType(f.GetType().GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_PRO = staroPRO
        server.Stop()
    End Sub

    ' MP "definicija skladišta": a new store without a name is refused with a warning; two stores are saved with
    ' their document header, and a new screen (the program's reload of the stores from the server) lists both.
    <Fact>
    Public Sub DefinicijaSkladistaSavesTwoStoresAndWarnsOfAMissingName()
        Assert.Equal(0, ZatvoriPoruke(AddressOf Ucitaj))
        Using f As New MainForm
            Dim sk = Otvori(Of SkladForm)(f, f.rpMP, f.btnMPDefinicijaSkladista)
            ' The screen's picture thread (classSklad.LoadImages) Invokes it: its handle is made first.
            Dim hs = sk.Handle
            Assert.Equal(0, ZatvoriPoruke(Sub() Ucitana(sk)))
            Assert.Equal(1, sk.GView.RowCount)
            Klik(sk.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(sk.btnPrintaj)))
            Assert.Equal(1, sk.GView.RowCount)
            sk.txtNazivSkladista.Text = "Prodavnica 2"
            sk.txtNaziv.Text = "Poslovnica Centar"
            sk.txtAdresa.Text = "Trg 2"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(sk.btnPrintaj)))
            Klik(sk.btnNovi)
            sk.txtNazivSkladista.Text = "Prodavnica 3"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(sk.btnPrintaj)))
            Assert.Equal(3, sk.GView.RowCount)
            sk.Close()

            Dim ponovo = Otvori(Of SkladForm)(f, f.rpMP, f.btnMPDefinicijaSkladista)
            Dim hp = ponovo.Handle
            Ucitana(ponovo)
            Dim nazivi = Enumerable.Range(0, ponovo.GView.RowCount).Select(Function(i) CStr(ponovo.GView.GetRowCellValue(i, ponovo.colSKL_NAZIV))).ToList()
            Assert.Equal({"Prodavnica 1", "Prodavnica 2", "Prodavnica 3"}, nazivi)
            ponovo.GView.FocusedRowHandle = 1
            Klik(ponovo.btnIzmjeni)
            Assert.Equal("Poslovnica Centar", ponovo.txtNaziv.Text)
            Assert.Equal("Trg 2", ponovo.txtAdresa.Text)
            Assert.Equal(2, CInt(New classSklad(CInt(ponovo.lblIDSkladista.Text)).VrstaSkladista))
            ponovo.Close()
        End Using
    End Sub

    ' MP "POS kasa": an unknown code gives the till's notice; milk and two breads go on the receipt, the sale saves
    ' it as the till's retail invoice and prints it on the till's (DOS text) fiscal device; the invoice's lines are
    ' read back from the server.
    <Fact>
    Public Sub POSTillSellsTwoArticlesAndWarnsOfAnUnknownCode()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Dim staraVrsta = FiskVrstaG, stariOut = FiskOutG, stariIn = FiskInG
        Dim racun = Path.Combine(Path.GetTempPath(), "JobsPOS_" & Guid.NewGuid().ToString("N") & ".txt")
        Using rk = Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        Try
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              Ucitaj()
                                              InicijalizacijaPosKase()
                                          End Sub))
            Assert.Equal(2S, GetKasa.Skladiste)
            FiskVrstaG = FiskalniPrinter.DOS
            FiskOutG = racun
            ' The DOS device's settings: 5 lines before the cut, no cutter, 40 characters, no drawer.
            FiskInG = "5##40##"
            Using f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.Equal(0, ZatvoriPoruke(Sub() Ucitana(kasa)))
                GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                Assert.Equal(1, ZatvoriPoruke(Sub() Unesi(kasa.txtSifra, "X9")))
                Assert.Empty(Poruke(Sub()
                                        Unesi(kasa.txtSifra, "A1")
                                        kasa.ceKolicina.EditValue = 2D
                                        Unesi(kasa.txtSifra, "A2")
                                    End Sub))
                Dim stavke = CType(kasa.GCC.DataSource, DataTable)
                Assert.Equal(2, stavke.Rows.Count)
                Assert.Equal(FormatNumber(4D, 2), kasa.lblZbir.Text)
                ' The bar command as a person presses it (the stand-in bar item raises its ItemClick).
                Assert.Empty(Poruke(Sub() kasa.btnPrint.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.btnPrint, New Object() {Nothing})))
                Dim zagID = Polje(Of Integer)(kasa, "zagID")
                Assert.True(zagID > 0)
                Assert.Equal(0, CType(kasa.GCC.DataSource, DataTable).Rows.Count)
                Dim ispis = File.ReadAllText(racun).ToUpperInvariant()
                Assert.Contains("MLIJEKO", ispis)
                Assert.Contains("HLJEB", ispis)
                Dim snimljene = classRMSta.PopulateGridStaFakt(zagID)
                Assert.Equal({"A1", "A2"}, snimljene.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA"))).OrderBy(Function(s) s).ToArray())
                Assert.Equal(4D, snimljene.Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("RMS_IZLAZMPV"))))
                kasa.Close()
            End Using
        Finally
            FiskVrstaG = staraVrsta
            FiskOutG = stariOut
            FiskInG = stariIn
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
            If File.Exists(racun) Then File.Delete(racun)
        End Try
    End Sub

    ' MP "POS kasa" of a store without a VAT number (SKH_PDV empty in the database): the DOS receipt is still printed,
    ' with the JIB line and no "PDV:".
    <Fact>
    Public Sub POSTillPrintsTheReceiptOfAStoreWithoutAVATNumber()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Dim staraVrsta = FiskVrstaG, stariOut = FiskOutG, stariIn = FiskInG
        Dim racun = Path.Combine(Path.GetTempPath(), "JobsPOS_" & Guid.NewGuid().ToString("N") & ".txt")
        Using rk = Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        Try
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              Ucitaj()
                                              InicijalizacijaPosKase()
                                          End Sub))
            classSklad.cacheSklad.Rows.Find(2)("SKH_PDV") = DBNull.Value
            FiskVrstaG = FiskalniPrinter.DOS
            FiskOutG = racun
            FiskInG = "5##40##"
            Using f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.Equal(0, ZatvoriPoruke(Sub() Ucitana(kasa)))
                GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                Assert.Empty(Poruke(Sub() Unesi(kasa.txtSifra, "A1")))
                Assert.Empty(Poruke(Sub() kasa.btnPrint.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.btnPrint, New Object() {Nothing})))
                Dim ispis = File.ReadAllText(racun).ToUpperInvariant()
                Assert.Contains("JIB: 4200000000001", ispis)
                Assert.DoesNotContain("  PDV:", ispis)
                Assert.Contains("MLIJEKO", ispis)
                kasa.Close()
            End Using
        Finally
            FiskVrstaG = staraVrsta
            FiskOutG = stariOut
            FiskInG = stariIn
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
            If File.Exists(racun) Then File.Delete(racun)
        End Try
    End Sub

    ' MP "POS kasa" showing the recipient (UnosPartnera 1): milk for buyer K1 is parked, K1 leaves the cached partners
    ' (deleted meanwhile), and the parked receipt is taken back: its line and K1's code come back, with no name.
    <Fact>
    Public Sub POSTillTakesBackAParkedReceiptWhoseRecipientIsNoLongerCached()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Using rk = Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        Try
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              Ucitaj()
                                              InicijalizacijaPosKase()
                                          End Sub))
            GetKasa.UnosPartnera = 1
            Dim k1 = classPartneri.cachePartneri.NewRow()
            k1("P_SIFRA") = "K1" : k1("P_NAZIV") = "Kupac K1" : k1("P_TIP") = "1" : k1("P_Aktivno") = 1
            classPartneri.cachePartneri.Rows.Add(k1)
            Using f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.Equal(0, ZatvoriPoruke(Sub() Ucitana(kasa)))
                Dim klik = Sub(b As Object) b.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {Nothing})
                GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                Assert.Empty(Poruke(Sub()
                                        Unesi(kasa.txtKupac, "K1")
                                        Unesi(kasa.txtSifra, "A1")
                                        klik(kasa.btnUMemoriju)
                                    End Sub))
                Assert.Equal(0, CType(kasa.GCC.DataSource, DataTable).Rows.Count)
                Dim k1Vrijednosti = k1.ItemArray
                classPartneri.cachePartneri.Rows.Remove(k1)
                Assert.Empty(Poruke(Sub() klik(kasa.btnIzMemorije)))
                Assert.Equal(1, CType(kasa.GCC.DataSource, DataTable).Rows.Count)
                Assert.Equal("K1", kasa.txtKupac.Text)
                Assert.Equal("", kasa.lbnKupac.Text)
                Assert.True(kasa.btnPrint.Enabled)
                ' Closed as a window (its FormClosed frees the main window's till for the next test), K1 cached again
                ' for the recipient's field that the close validates.
                Dim k1Opet = classPartneri.cachePartneri.Rows.Add(k1Vrijednosti)
                Dim h = kasa.Handle
                kasa.Close()
                classPartneri.cachePartneri.Rows.Remove(k1Opet)
                Assert.Null(fPOSKasa)
            End Using
        Finally
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
        End Try
    End Sub

End Class
