Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' Sub-dialogs reached only from other screens (issue 20): the host is opened from its ribbon item, the dialog from the
' host's own control, and what the dialog did is read back on it or on the host. Seeds and screen helpers are the
' siblings' (JobsHotelTests, JobsGKTests), called, not copied.
Public Class JobsPodforme4Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Path.Combine(Path.GetTempPath(), "JobsPodforme4Docs") & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsHotelTests.Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    <Fact>
    Public Sub HotelJournalLinksAStayToTheHotelsInvoice()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ids = JobsHotelTests.Boravci(f, {"G1", "G2"})
            JobsHotelTests.Pica(f, ids, {2, 1})
            ' Ana's drinks invoiced to her in the hotel's warehouse.
            Dim h = Otvori(Of HotelFaktureForm)(f, f.rpHOTEL, f.hotKreiranjeFakture)
            h.txtKupac.Text = "G1"
            h.GView.ClearSelection()
            h.GView.SelectRow(JobsHotelTests.Redovi(h.GView).FindIndex(Function(r) CDec(r("Z_DUGUJE")) = 7D))
            Dim broj = 0
            ZatvoriPoruke(Sub() broj = h.Kreiraj())
            h.Close()
            ' The journal's option 5: the stays and the warehouse's invoices; Ana's stay linked to her invoice.
            Dim z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            z.cboOpcije.EditValue = 5S
            Dim p = Application.OpenForms.OfType(Of HotelFakturePovezi)().Single()
            Dim stays = JobsHotelTests.Redovi(p.GVDnevnik)
            Assert.Equal(ids.OrderBy(Function(x) x), stays.Select(Function(r) CInt(r("POSS_ID"))).OrderBy(Function(x) x))
            Assert.Equal({broj}, JobsHotelTests.Redovi(p.GVFakture).Select(Function(r) CInt(r("RMZ_ID"))))
            p.GVDnevnik.FocusedRowHandle = stays.FindIndex(Function(r) CInt(r("POSS_ID")) = ids(0))
            p.GVFakture.FocusedRowHandle = 0
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPovezi)))
            Dim veze = JobsHotelTests.Redovi(p.GVDnevnik).ToDictionary(Function(r) CInt(r("POSS_ID")), Function(r) NullToPrazno(r("POSS_FAKTURA_ID")))
            Assert.Equal(CStr(broj), veze(ids(0)))
            Assert.Equal("", veze(ids(1)))
            p.Close()
            z.Close()
        End Using
    End Sub

End Class
