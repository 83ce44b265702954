Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The hotel page's jobs left by JobsHotelTests (the hotel's retail invoices in its own warehouse, the journal's posting and
' its take-back): started as JobsHotelTests starts them (its seed, main window, property, rooms and stays), the ribbon
' click of MainForm opens the screen, and the stand-in cloud server (stubs/CloudServer, Hotel.vb) keeps and computes the answers.
Public Class JobsHotel2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsHotelTests.Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsHotel2Docs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>A bar command as a person presses it (the stand-in bar item raises its ItemClick).</summary>
    Private Shared Sub Pritisni(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, New Object() {Nothing})
    End Sub

    <Fact>
    Public Sub HotelRetailInvoicesOpenOnTheHotelsOwnWarehouse()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ids = JobsHotelTests.Boravci(f, {"G1"})
            JobsHotelTests.Pica(f, ids, {2})
            ' The property's front-desk warehouse is the second of the retail tree (11), not its first (10).
            gHotel_SkladisteID = "11"
            Dim h = Otvori(Of HotelFaktureForm)(f, f.rpHOTEL, f.hotKreiranjeFakture)
            h.txtKupac.Text = "G1"
            h.GView.SelectAll()
            Dim broj = 0
            Assert.Equal(1, ZatvoriPoruke(Sub() broj = h.Kreiraj()))
            h.Close()
            Dim fak As FaktureForm = Nothing
            ZatvoriPoruke(Sub() fak = Otvori(Of FaktureForm)(f, f.rpHOTEL, f.hotFakture))
            ' The tree stands on the hotel's warehouse and its list holds the invoice just made.
            Assert.Equal("11", fak.TLV.FocusedNode.GetDisplayText(fak.tlvSKL_ID))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
            Assert.Equal(broj, CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)))
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 1))
            JobsHotelTests.SacekajUcitavanja()
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    <Fact>
    Public Sub HotelJournalPostedToTheLedgerIsListedAndTakenBack()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ids = JobsHotelTests.Boravci(f, {"G1", "G2"})
            JobsHotelTests.Pica(f, ids, {2, 1})
            ' Today's journal posted as order H 0001.
            Dim z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            Dim gv = CType(z.GControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Pritisni(z.popup_KnjiziA)
            Dim k = Application.OpenForms.OfType(Of HotelZurnalKnjizi)().Single()
            k.LookUpVN.EditValue = "H"
            k.txtBrojNaloga.Text = "0001"
            k.deDatumNaloga.EditValue = Today
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnKreirajNalog)))
            Assert.Empty(Application.OpenForms.OfType(Of HotelZurnalKnjizi)())
            Dim linije = JobsHotelTests.Redovi(gv)
            Assert.Equal(2, linije.Count)
            Assert.All(linije, Sub(r) Assert.Equal("0001", CStr(r("Z_NALOG"))))
            ' Posting it again: the question that it was posted; answered no, no posting window.
            Assert.Equal(1, ZatvoriPoruke(Sub() Pritisni(z.popup_KnjiziA)))
            Assert.Empty(Application.OpenForms.OfType(Of HotelZurnalKnjizi)())
            ' The take-back list (the year's posted orders): the journal's order with its 10.50; taken back (question: yes).
            Dim p = Otvori(Of GKPovratNalogaForm)(f, f.rpHOTEL, f.hotPovratNaloga)
            Dim nalozi = JobsHotelTests.Redovi(p.GVNalozi)
            Assert.Equal(1, nalozi.Count)
            Assert.Equal({"H", "0001"}, {CStr(nalozi(0)("Z_VN")), CStr(nalozi(0)("Z_NALOG"))})
            Assert.Equal(10.5D, CDec(nalozi(0)("DUGUJE")))
            Assert.Equal(1, JobsHotelTests.Da(Sub() Klik(p.btnPovrat)))
            Assert.Equal(0, p.GVNalozi.RowCount)
            p.Close()
            z.Close()
            ' The journal's lines are no longer posted.
            z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            Dim ponovo = JobsHotelTests.Redovi(CType(z.GControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView))
            Assert.Equal(2, ponovo.Count)
            Assert.All(ponovo, Sub(r) Assert.Equal("", NullToPrazno(r("Z_VN"))))
            z.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelGuestsByNationalityCountTheArrivalsAndNightsOfThePeriodsStays()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            JobsHotelTests.Boravci(f, {"G1", "G2"})
            Dim i = Otvori(Of HotelIzvjestajiForm)(f, f.rpHOTEL, f.HOT_Nacionalost)
            i.deOdDatuma.EditValue = Today
            i.deDodatuma.EditValue = Today
            ' The print: its preview opens.
            Dim prije = Application.OpenForms.Count
            Klik(i.btnPrintaj)
            Dim pregled = Application.OpenForms.Cast(Of Form)().Skip(prije).ToList()
            Assert.Single(pregled)
            pregled(0).Close()
            ' The report the print makes (the stays, kind 0): one country, two arrivals, two nights; a period before them gives no row.
            Using r As New ListReport5Grupa("Hotel_PoNacionalnosti", CShort(i.rgTip.EditValue), CDate(i.deOdDatuma.EditValue), "", CDate(i.deDodatuma.EditValue), False, False)
                Dim redovi = CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
                Assert.Equal(1, redovi.Count)
                Assert.Equal({"Bosna i Hercegovina", "2", "2"}, {CStr(redovi(0)("F1")), CDec(redovi(0)("F4")).ToString(), CDec(redovi(0)("F5")).ToString()})
            End Using
            Using r As New ListReport5Grupa("Hotel_PoNacionalnosti", 0S, Today.AddDays(-10), "", Today.AddDays(-5), False, False)
                Assert.Equal(0, CType(r.DataSource, DataTable).Rows.Count)
            End Using
            i.Close()
        End Using
    End Sub

End Class
