Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the VP (wholesale) and PRO (production) pages as the program runs them: the ribbon click of MainForm
' opens the screen, the screen takes two new items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back. The
' licence flags GL_ROBNO and GL_PRO open the pages.
Public Class JobsVPProTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = 0
    End Sub

    ''' <summary>
    ''' The company's warehouses as the server holds them (a wholesale, a retail and a production one, and an inactive
    ''' wholesale one), with the signed-in user's rights on them: the program has no save of a warehouse (SkladForm
    ''' only lists them), so they come with the server's data, a seed folder of its own.
    ''' </summary>
    Private Shared Function Skladista() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "LineWin.Tests.VPPro_" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(folder)
        Dim sklad As New Text.StringBuilder("<Sklad>")
        Dim prava As New Text.StringBuilder("<SkladUserRights>")
        For Each s In {({"1", "Veleprodaja centar", "1", "true"}), ({"2", "Prodavnica 1", "2", "true"}), ({"3", "Pogon proizvodnje", "3", "true"}), ({"4", "Veleprodaja stara", "1", "false"})}
            sklad.AppendFormat("<tblSklad><SKL_ID>{0}</SKL_ID><SKL_NAZIV>{1}</SKL_NAZIV><SKL_VRSTA_SKLADISTA>{2}</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>{3}</SKL_AKTIVNO><SKH_OBRJED></SKH_OBRJED></tblSklad>", s(0), s(1), s(2), s(3))
            prava.AppendFormat("<tblSkladUserRights><SUR_ID>{0}</SUR_ID><SUR_USERID>{1}</SUR_USERID><SUR_SKLADISTE>{0}</SUR_SKLADISTE><SUR_VRSTAPRAVA>3</SUR_VRSTAPRAVA></tblSkladUserRights>", s(0), GetUser.UserID)
        Next
        ' The prices of the articles in the warehouses, which the calculations leave there.
        Dim cijene As New Text.StringBuilder("<SkladCijene_Stream>")
        For Each c In {({"1", "A1", "2", "3", "4"}), ({"1", "A2", "8", "10", "12"}), ({"3", "A1", "1", "2", "3"})}
            cijene.AppendFormat("<tblSkladCijene><SKC_SKLADISTE>{0}</SKC_SKLADISTE><SKC_SIFRA>{1}</SKC_SIFRA><SKC_NC>{2}</SKC_NC><SKC_CIJENABEZ>{3}</SKC_CIJENABEZ><SKC_CIJENASA>{4}</SKC_CIJENASA><SKC_AKTIVNO>true</SKC_AKTIVNO><SKC_MINKOL>0</SKC_MINKOL><SKC_MAXKOL>0</SKC_MAXKOL><SKC_HAPPYHOUR>0</SKC_HAPPYHOUR><SKC_WEB_IDE>false</SKC_WEB_IDE><SKC_POS_APOTEKACIJENABEZ>0</SKC_POS_APOTEKACIJENABEZ><SKC_POS_UDIOZAVODA>0</SKC_POS_UDIOZAVODA><SKC_MINMARZA>0</SKC_MINMARZA><SKC_OPIS></SKC_OPIS></tblSkladCijene>", c)
        Next
        File.WriteAllText(Path.Combine(folder, "SkladCijene_Stream.xml"), cijene.Append("</SkladCijene_Stream>").ToString())
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), sklad.Append("</Sklad>").ToString())
        File.WriteAllText(Path.Combine(folder, "SkladUserRights.xml"), prava.Append("</SkladUserRights>").ToString())
        Return folder
    End Function

    ''' <summary>A code typed into a field and the field left, as a person leaves it (its Validating and Validated).</summary>
    Private Shared Function Upisi(ByVal ctl As Control, ByVal tekst As String) As Boolean
        ctl.Text = tekst
        Dim e As New CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
        Return Not e.Cancel
    End Function

    ''' <summary>The articles the documents name, saved through the program's article save and loaded into its list.</summary>
    Private Shared Sub Artikli()
        classArtikal.QueueArtikli(1)
        For Each a In {({"A1", "Hljeb bijeli", "kom"}), ({"A2", "Brasno T-500", "kg"}), ({"A3", "Kvasac", "kg"})}
            Dim r = classArtikal.cacheArtikli.NewRow()
            r("ART_SIFRA") = a(0) : r("ART_NAZIV") = a(1) : r("ART_JM") = a(2) : r("ART_GRUPA") = 1 : r("ART_TARIFA") = "E" : r("ART_VRSTA") = 0 : r("ART_AKTIVNO") = True
            Using c As New classArtikal
                c.Snimi(r)
            End Using
        Next
        classArtikal.QueueArtikli(1)
    End Sub

    ''' <summary>
    ''' Shows the main window as the program's start does after its sign-in (the user's name and password kept, the
    ''' company choice closed, which keeps the company), then gives the pages their licence.
    ''' </summary>
    Private Shared Sub Pokreni(ByVal f As MainForm)
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        ZatvoriPoruke(Sub() f.Show())
        ' The start takes the warehouses, prices and articles from the files it kept on an earlier start, if any;
        ' the program's full refresh of those lists brings what the server holds now.
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classArtikal.QueueArtikli(1)
        GL_ROBNO = 1
        GL_PRO = 1
        f.DefinicijaPravaPoLicenci()
    End Sub

    <Fact>
    Public Sub NormativiSavesANormWithTwoMaterialsAndWarnsOfAMissingProduct()
        Artikli()
        Using f As New MainForm
            Pokreni(f)
            Dim n = Otvori(Of NormativiForm)(f, f.rpPRO, f.btnPRONormativi)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Klik(n.btnNovoZaglavlje)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnSnimiZag)))
            Assert.True(Upisi(n.txtSifra2, "A1"))
            Assert.StartsWith("Hljeb bijeli", n.lbnSifra2.Text)
            Klik(n.btnSnimiZag)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso CInt(n.GVZag.GetFocusedRowCellValue(n.colNOZ_ID)) > 0))
            Klik(n.btnNovaStavka)
            For Each s In {({"A2", 0.8D}), ({"A3", 0.02D})}
                Assert.True(Upisi(n.txtSifra, s(0)))
                n.ceKolicina.EditValue = s(1)
                Klik(n.btnSnimiSta)
            Next
            Klik(n.btnOtkaziSta)
            Sacekaj(10)
            n.Close()
        End Using
        Using f As New MainForm
            Pokreni(f)
            Dim n = Otvori(Of NormativiForm)(f, f.rpPRO, f.btnPRONormativi)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.Equal("A1", n.GVZag.GetFocusedRowCellValue(n.colNOZ_SIFRA))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            Assert.Equal({"A2", "A3"}, Enumerable.Range(0, 2).Select(Function(i) CStr(n.GVSta.GetRowCellValue(i, n.colNOS_SIFRA))).OrderBy(Function(x) x).ToArray())
            n.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DefinicijaSkladistaListsTheWarehousesOfItsPage()
        Using f As New MainForm
            Pokreni(f)
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPDefinicijaSkladista), {"Veleprodaja centar", "Veleprodaja stara"}),
                             Tuple.Create(CObj(f.rpPRO), CObj(f.btnPRODefinicijaSkladista), {"Pogon proizvodnje"})}
                Dim s = Otvori(Of SkladForm)(f, par.Item1, par.Item2)
                Assert.True(SacekajDok(Function() s.GView.RowCount = par.Item3.Length))
                Assert.Equal(par.Item3, Enumerable.Range(0, s.GView.RowCount).Select(Function(i) CStr(s.GView.GetRowCellValue(i, "SKL_NAZIV"))).ToArray())
                s.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CjenovnikChangesAWholesalePriceAndShowsEachPagesWarehouses()
        Artikli()
        Using f As New MainForm
            Pokreni(f)
            Dim c = Otvori(Of CjenovnikForm)(f, f.rpVP, f.btnVPCjenovnik)
            Assert.True(SacekajDok(Function() c.GView.RowCount = 2))
            c.GView.FocusedRowHandle = c.GView.LocateByValue(0, c.colSKC_SIFRA, "A2")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(c.btnIzmjeni)))
            Assert.Equal(8D, CDec(c.ceNC.EditValue))
            c.ceNC.EditValue = 9D
            c.ceCijenaBez.EditValue = 12D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            c.Close()
            classCjenovnik.QueueSkladCijene_Stream(1)
            Dim red = classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {1, "A2"})
            Assert.Equal(12D, CDec(red("SKC_CIJENABEZ")))
            Assert.Equal(3D, CDec(classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {1, "A1"})("SKC_CIJENABEZ")))
            Dim p = Otvori(Of CjenovnikForm)(f, f.rpPRO, f.btnPROCjenovnik)
            Assert.True(SacekajDok(Function() p.GView.RowCount = 1))
            Assert.Equal(2D, CDec(p.GView.GetRowCellValue(0, p.colSKC_CIJENABEZ)))
            p.Close()
        End Using
    End Sub

End Class
