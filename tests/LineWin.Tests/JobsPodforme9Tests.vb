Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The articles' edit (SIFArtikli -> ArtikliForm) and its picture, the
' CRM's codebook of the tasks' kinds (ALCRM -> CRMForm -> CRMTipoviVrste), with the main window started as JobsHotelTests
' starts it (its seeded articles and partners) and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1)
' keeping what the screens save.
Public Class JobsPodforme9Tests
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

    ' AL "CRM" -> CRMForm, its option "sifrarnici" (2) -> CRMTipoviVrste: a new kind of type 2 with its two names saved; the
    ' codebook opened again lists it under type 2 only; deleted (asked first: yes), it is gone when opened again.
    <Fact>
    Public Sub CrmKindsCodebookSavesAKindUnderItsTypeAndDeletesIt()
        Using f = JobsHotelTests.Glavna()
            Dim c = JobsAlatiTests.Ucitaj(JobsServisTests.Pokreni(Of CRMForm)(f, f.rpALATI, f.ALCRM))
            Dim sifrarnik = Function() As CRMTipoviVrste
                                c.cboOpcije.EditValue = 2S
                                Dim s = Application.OpenForms.OfType(Of CRMTipoviVrste)().Single()
                                s.GVTipovi.FocusedRowHandle = 2
                                Return s
                            End Function
            Dim t = sifrarnik()
            Assert.Equal(0, t.GVVrste.RowCount)
            Klik(t.btnNovi)
            t.txtNaziv.Text = "Sastanak" : t.txtNaziv2.Text = "Meeting"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(t.btnPrintaj)))
            t.Close()
            t = sifrarnik()
            Assert.Equal(1, t.GVVrste.RowCount)
            Assert.Equal({"Sastanak", "Meeting"}, {CStr(t.GVVrste.GetRowCellValue(0, t.colVR_NAZIV)), CStr(t.GVVrste.GetRowCellValue(0, t.colVR_NAZIV2))})
            t.GVTipovi.FocusedRowHandle = 3
            Assert.Equal(0, t.GVVrste.RowCount)
            t.GVTipovi.FocusedRowHandle = 2
            t.GVVrste.FocusedRowHandle = 0
            Assert.Equal(1, JobsHotelTests.Da(Sub() Klik(t.btnBrisi)))
            t.Close()
            t = sifrarnik()
            Assert.Equal(0, t.GVVrste.RowCount)
            t.Close()
            c.Close()
        End Using
    End Sub

End Class
