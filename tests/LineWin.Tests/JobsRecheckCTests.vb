Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' Jobs re-checked after an earlier stop left them: the articles' edit (SIFArtikli -> ArtikliForm) and its picture, with
' the main window started as JobsHotelTests starts it (its seeded articles) and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeping the pictures the screen uploads.
Public Class JobsRecheckCTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsHotelTests.Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    ' An article's picture saved with the article; an edit shows it once loaded. An edit saved at once (its picture still
    ' loading, the screen cleared for it) keeps the picture: the next edit shows it again.
    <Fact>
    Public Sub ArtikliEditSavedBeforeItsPictureLoadsKeepsThePicture()
        Using f = JobsHotelTests.Glavna()
            Dim a = JobsHotelTests.OtvoriStavku(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli)
            Dim izmjeni = Function() As Boolean
                              a.GView.FocusedRowHandle = a.GView.LocateByValue(0, a.colART_SIFRA, "M1")
                              Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnIzmjeni)))
                              Return SacekajDok(Function() a.imgArtikal.Properties.NullText <> "Slika se učitava...Molimo sačekajte...")
                          End Function
            Assert.True(izmjeni())
            a.imgArtikal.Image = New Drawing.Bitmap(200, 120)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnPrintaj)))
            Assert.True(SacekajDok(Function() a.GControl.Visible))
            Assert.True(izmjeni())
            Assert.NotNull(a.imgArtikal.Image)
            Klik(a.btnIzlaz)
            ' The edit saved before its picture thread answers.
            a.GView.FocusedRowHandle = a.GView.LocateByValue(0, a.colART_SIFRA, "M1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnIzmjeni)))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnPrintaj)))
            Assert.True(SacekajDok(Function() a.GControl.Visible))
            Sacekaj(2)
            Assert.True(izmjeni())
            Assert.NotNull(a.imgArtikal.Image)
            Klik(a.btnIzlaz)
            a.Close()
        End Using
    End Sub

End Class
