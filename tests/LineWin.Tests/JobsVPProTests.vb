Imports System.ComponentModel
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
        server = StandInServer()
        GL_ROBNO = 1
        GL_PRO = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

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

End Class
