Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The production documents of the PRO and VP pages (work orders, auxiliary documents, reversals) as the program runs
' them: the ribbon click of MainForm opens the screen, the screen takes two items and once a mistake its code checks,
' and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own
' reload reads it back. The licence flags GL_ROBNO and GL_PRO are set by the tests (the stand-in licence server refuses).
Public Class JobsProizvodnjaTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        GL_PRO = 1
        Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = 0
    End Sub

    ' What the documents start from and the program gives no screen to enter here (SkladForm has no save): the
    ' warehouses of each page (1 and 4 wholesale, 2 retail, 3 production) and the signed-in user's right on them,
    ' a supplier, the suppliers' and the input VAT accounts, a tariff, a unit, two articles and their prices in each
    ' warehouse; written as the server's seed (rows only).
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsPro_" & Guid.NewGuid().ToString("N"))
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
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO", "SKH_OBRJED"},
             {New Object() {1, "Veleprodaja centar", 1, 1, "1"}, New Object() {2, "Prodavnica 1", 2, 1, "1"}, New Object() {3, "Pogon proizvodnje", 3, 1, "1"}, New Object() {4, "Veleprodaja 2", 1, 1, "1"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             Enumerable.Range(1, 4).Select(Function(i) New Object() {i, GetUser.UserID, i, 4}).ToArray())
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"D1", "Dobavljac d.o.o.", "2", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             (From s In {1, 2, 3, 4} From a In {({"A1", "1.00", "1.71", "2.00"}), ({"A2", "0.50", "0.85", "1.00"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0"}).ToArray())
        ' The firm's settings the documents read (home currency, the proposed suppliers' accounts, in the VAT system), as its settings
        ' screen saves them.
        pisi("MojaFirma", "MojaFirma", {"FirmaIme", "DomVal", "KontoDobavljacBHPravno", "KontoDobavljacSTPravno", "RTF", "USistemuPDV"}, {New Object() {"Firma d.o.o.", "KM", "4320", "4320", "", "true"}})
        Return folder
    End Function

    Private Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1)
        classObrJed.QueueObrJed(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classTarife.QueueTarife(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
        ' The prices come on the refresh's own thread: the seeded ones of the four warehouses.
        SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Columns.Contains("SKC_WEB_IDE") AndAlso
                              classCjenovnik.cacheSkladCijene.Select("SKC_WEB_IDE = true").Length = 8)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the number of
    ' messages it showed (closed), -1 when the field kept the focus.
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        Dim n = ZatvoriPoruke(Sub()
                                  GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                  If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                              End Sub)
        Return If(e.Cancel, -1, n)
    End Function

    ' The product dialog a work order opens (modal): each code and quantity typed, then its save.
    Private Shared Function Proizvodi(ByVal otvori As Action, ByVal sifra As String, ByVal kolicina As Decimal) As Integer
        Dim upisano = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of RadniNalogArtikalForm)().FirstOrDefault()
                                   If d Is Nothing OrElse upisano > 0 Then Exit Sub
                                   upisano = 1
                                   d.txtSifra.Text = sifra
                                   Dim e As New System.ComponentModel.CancelEventArgs()
                                   GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.txtSifra, New Object() {e})
                                   GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.txtSifra, New Object() {EventArgs.Empty})
                                   d.ceKolicinaA.EditValue = kolicina
                                   Klik(d.btnSnimi)
                                   If d.Visible Then d.Close()
                               End Sub
            t.Start()
            otvori()
            t.Stop()
        End Using
        Return upisano
    End Function

    Private Shared Function Tekstovi(ByVal poziv As Action) As Integer
        Dim n = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           Dim svi As New List(Of String)
                                           Dim idi As Action(Of Control) = Sub(c)
                                                                               svi.Add(c.Text)
                                                                               For Each x As Control In c.Controls
                                                                                   idi(x)
                                                                               Next
                                                                           End Sub
                                           idi(f)
                                           For Each fi In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                               If fi.FieldType Is GetType(String) Then svi.Add(CStr(fi.GetValue(f)))
                                           Next
                                           Console.WriteLine("PORUKA: " & String.Join(" | ", svi))
                                           f.Close()
                                           n += 1
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return n
    End Function

    ' A work order in production warehouse 3: the header with no product is refused with a warning; two products
    ' (A1 10, A2 5) picked in the product dialog, the header saves and gets its server id; a new screen's reload
    ' lists the order and, edited, its two products.
    <Fact>
    Public Sub RadniNalogSavesAnOrderWithTwoProductsAndWarnsOfNoProduct()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(SacekajDok(Function() r.GCZag.DataSource IsNot Nothing))
            ' The warehouse tree's first focus loads the list once more.
            Sacekaj(10)
            ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
            r.LookUpSkladistaNa.EditValue = 3S
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
            Assert.Equal(1, Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
            Assert.Equal(1, Proizvodi(Sub() Klik(r.btnNoviArtikal), "A2", 5D))
            Assert.Equal(2, r.GVArtikli.RowCount)
            r.txtBroj.Text = "1"
            Assert.Equal(0, Tekstovi(Sub() Klik(r.btnSnimiZag)))
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1 AndAlso CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0))
            Sacekaj(10)
            ZatvoriPoruke(Sub() r.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            Ucitana(r)
            Assert.True(SacekajDok(Function() r.GVZag.RowCount = 1))
            ZatvoriPoruke(Sub() Klik(r.btnIzmjeniZaglavlje))
            Assert.True(SacekajDok(Function() r.GVArtikli.RowCount = 2))
            Assert.Equal({"A1", "A2"}, Enumerable.Range(0, 2).Select(Function(i) CStr(r.GVArtikli.GetRowCellValue(i, r.colRMS_SIFRA2))).OrderBy(Function(x) x).ToArray())
            ZatvoriPoruke(Sub() Klik(r.btnOtkaziZag))
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

End Class
