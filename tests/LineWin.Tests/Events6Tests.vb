Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' Events of the sixth group of screens reach the handlers written for them: the retail till's buyer field
' and the warehouse's header picture. The screens open from MainForm's ribbon on JobsPOSTests' store and till, and the
' stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved.
Public Class Events6Tests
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

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_PRO = staroPRO
        server.Stop()
    End Sub

    ' JobsPOSTests' seed, with the buyer entered by his code at the till (SPOS_UNOSPARTNERA 0), the buyers K1 and K2
    ' (K2's invoices blocked), and the articles' group shown on the till (with its colour and the till's columns).
    Private Shared Function Podaci() As String
        Dim folder = JobsPOSTests.Podaci()
        Dim izmijeni = Sub(porodica As String, promjena As Action(Of DataTable))
                           Dim put = Path.Combine(folder, porodica & ".xml")
                           Dim ds As New DataSet()
                           ds.ReadXml(put)
                           promjena(ds.Tables(0))
                           ds.WriteXml(put, XmlWriteMode.IgnoreSchema)
                       End Sub
        izmijeni("POS", Sub(t) t.Rows(0)("SPOS_UNOSPARTNERA") = "0")
        izmijeni("Partneri", Sub(t)
                                 t.Columns.Add("P_ISZABRANJENEFAKTURE")
                                 t.Rows.Add("K1", "Kupac d.o.o.", "1", "1", "0")
                                 t.Rows.Add("K2", "Blokirani kupac", "1", "1", "1")
                             End Sub)
        izmijeni("Artikli", Sub(t)
                                t.Columns.Add("ART_POS_PLUKASE")
                                t.Rows(0)("ART_POS_PLUKASE") = "1" : t.Rows(1)("ART_POS_PLUKASE") = "2"
                            End Sub)
        izmijeni("SkladCijene_Stream", Sub(t)
                                           t.Columns.Add("SKC_POS_APOTEKACIJENABEZ")
                                           For Each r As DataRow In t.Rows
                                               r("SKC_POS_APOTEKACIJENABEZ") = "0"
                                           Next
                                       End Sub)
        Dim grupe As New DataSet("GrupeArtikala")
        Dim g = grupe.Tables.Add("tblArtGrupe")
        For Each k In {"AGP_ID", "AGP_NAZIV", "AGP_POSTANI", "AGP_BOJA", "AGP_Aktivno"}
            g.Columns.Add(k)
        Next
        g.Rows.Add("1", "Namirnice", "1", CStr(Drawing.Color.LightGreen.ToArgb()), "1")
        grupe.WriteXml(Path.Combine(folder, "GrupeArtikala.xml"), XmlWriteMode.IgnoreSchema)
        Return folder
    End Function

    ' MP "POS kasa": the till lists the store's articles; a buyer whose invoices are blocked is refused with a warning
    ' and the field emptied; the buyer K1 is taken by his code, and the receipt sold to him is kept with him as its
    ' partner (the header read back from the server).
    <Fact>
    Public Sub POSTillTakesTheBuyerByHisCodeAndRefusesOneWithBlockedInvoices()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Using rk = Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        Try
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              JobsPOSTests.Ucitaj()
                                              classArtikliKategorije.QueueGrupeArtikala(1)
                                              InicijalizacijaPosKase()
                                          End Sub))
            Using f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa)))
                Assert.Equal(2, kasa.gvArtikli.RowCount)
                Assert.Equal(0S, GetKasa.UnosPartnera)
                Assert.Equal(1, ZatvoriPoruke(Sub() JobsPOSTests.Unesi(kasa.txtKupac, "K2")))
                Assert.Equal("", kasa.txtKupac.Text)
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Unesi(kasa.txtKupac, "K1")))
                Assert.Equal("Kupac d.o.o.", kasa.lbnKupac.Text)
                GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                Assert.Equal(0, ZatvoriPoruke(Sub()
                                                  JobsPOSTests.Unesi(kasa.txtSifra, "A1")
                                                  JobsPOSTests.Unesi(kasa.txtSifra, "A2")
                                              End Sub))
                Assert.Equal(2, CType(kasa.GCC.DataSource, DataTable).Rows.Count)
                Assert.Equal(0, ZatvoriPoruke(Sub() kasa.btnPrint.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.btnPrint, New Object() {Nothing})))
                Dim zagID = JobsPOSTests.Polje(Of Integer)(kasa, "zagID")
                Assert.True(zagID > 0)
                Dim zaglavlja = classRMZag.PopulateGridZagFakt("2", 22, 1, CShort(Today.Year), CShort(Today.Month))
                Dim zag = zaglavlja.Rows.Cast(Of DataRow)().Single(Function(r) CInt(r("RMZ_ID")) = zagID)
                Assert.Equal("K1", CStr(zag("RMZ_PARTNER")))
                kasa.Close()
            End Using
        Finally
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
        End Try
    End Sub

    ' MP "definicija skladišta": the store's header picture is kept by the link under it where the store's editor
    ' reads it back and the printed documents take the store's logo; the footer link with no new picture keeps nothing.
    <Fact>
    Public Sub WarehouseHeaderPictureIsKeptByItsLinkAndReadBackByTheEditor()
        Assert.Equal(0, ZatvoriPoruke(AddressOf JobsPOSTests.Ucitaj))
        Dim zaglavlje = classSklad.PutSlikeSkladista(2, True)
        Dim podnozje = classSklad.PutSlikeSkladista(2, False)
        Try
            Using f As New MainForm
                Dim sk = Otvori(Of SkladForm)(f, f.rpMP, f.btnMPDefinicijaSkladista)
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(sk)))
                Dim h = sk.Handle
                sk.GView.FocusedRowHandle = 0
                Klik(sk.btnIzmjeni)
                Assert.True(SacekajDok(Function() Not JobsPOSTests.Polje(Of Threading.Thread)(sk, "RefreshHeaderThread").IsAlive AndAlso
                                                  Not JobsPOSTests.Polje(Of Threading.Thread)(sk, "RefreshFooterThread").IsAlive))
                Sacekaj(3)
                sk.imgHeader.Image = New Drawing.Bitmap(40, 20)
                Klik(sk.lblHeaderPicture)
                Klik(sk.lblFooterPicture)
                Assert.True(File.Exists(zaglavlje))
                Assert.False(File.Exists(podnozje))
                Klik(sk.btnIzlaz)
                sk.imgHeader.Image = Nothing
                Klik(sk.btnIzmjeni)
                Assert.True(SacekajDok(Function() sk.imgHeader.Image IsNot Nothing))
                Assert.Equal(40, sk.imgHeader.Image.Width)
                Klik(sk.btnIzlaz)
                sk.Close()
            End Using
        Finally
            If File.Exists(zaglavlje) Then File.Delete(zaglavlje)
            If File.Exists(podnozje) Then File.Delete(podnozje)
        End Try
    End Sub

End Class
