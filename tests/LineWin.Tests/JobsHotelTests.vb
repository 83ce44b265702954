Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The hotel page's jobs not run before (front desk, invoices of the stays, folio and balance, cash desk, journal, lists,
' rates and the reports): the main window started as after sign-in with the hotel licence flag given (as
' JobsHotelSVTests), the property made the front desk through its own list, the ribbon click of MainForm opens the
' screen, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps and computes the answers.
Public Class JobsHotelTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own (the tests of other parts keep theirs).
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>A seed folder with the company's retail and wholesale warehouses (the program has no save of a warehouse).</summary>
    Friend Shared Function Skladista() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsHotelSeed")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), "<Sklad><tblSklad><SKL_ID>10</SKL_ID><SKL_NAZIV>Recepcija</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>11</SKL_ID><SKL_NAZIV>Minibar</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>20</SKL_ID><SKL_NAZIV>Dijelovi VP</SKL_NAZIV><SKL_VRSTA_SKLADISTA>1</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>21</SKL_ID><SKL_NAZIV>Ulje VP</SKL_NAZIV><SKL_VRSTA_SKLADISTA>1</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad></Sklad>")
        ' The hotel's services: articles priced in its front-desk warehouse (10), and a country for the guests.
        File.WriteAllText(Path.Combine(folder, "Artikli.xml"), "<Artikli><tblArtikli><ART_SIFRA>N1</ART_SIFRA><ART_TARIFA>E</ART_TARIFA><ART_NAZIV>Nocenje</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA></tblArtikli>" &
                          "<tblArtikli><ART_SIFRA>P1</ART_SIFRA><ART_TARIFA>E</ART_TARIFA><ART_NAZIV>Polupansion</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA></tblArtikli>" &
                          "<tblArtikli><ART_SIFRA>D1</ART_SIFRA><ART_TARIFA>E</ART_TARIFA><ART_NAZIV>Dorucak</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA></tblArtikli>" &
                          "<tblArtikli><ART_SIFRA>M1</ART_SIFRA><ART_NAZIV>Mineralna voda</ART_NAZIV><ART_JM>kom</ART_JM><ART_GRUPA>1</ART_GRUPA><ART_TARIFA>E</ART_TARIFA><ART_VRSTA>0</ART_VRSTA><ART_AKTIVNO>true</ART_AKTIVNO></tblArtikli></Artikli>")
        File.WriteAllText(Path.Combine(folder, "Tarife.xml"), "<Tarife><tblTarife><TAR_BROJ>E</TAR_BROJ><TAR_NAZIV>PDV 17%</TAR_NAZIV><TAR_POSTO>17</TAR_POSTO><TAR_Aktivno>1</TAR_Aktivno></tblTarife></Tarife>")
        File.WriteAllText(Path.Combine(folder, "SkladCijene_Stream.xml"), "<SkladCijene_Stream><tblSkladCijene><SKC_SKLADISTE>10</SKC_SKLADISTE><SKC_SIFRA>N1</SKC_SIFRA><SKC_CIJENASA>80</SKC_CIJENASA><SKC_AKTIVNO>1</SKC_AKTIVNO></tblSkladCijene>" &
                          "<tblSkladCijene><SKC_SKLADISTE>10</SKC_SKLADISTE><SKC_SIFRA>P1</SKC_SIFRA><SKC_CIJENASA>110</SKC_CIJENASA><SKC_AKTIVNO>1</SKC_AKTIVNO></tblSkladCijene>" &
                          "<tblSkladCijene><SKC_SKLADISTE>10</SKC_SKLADISTE><SKC_SIFRA>D1</SKC_SIFRA><SKC_CIJENASA>15</SKC_CIJENASA><SKC_AKTIVNO>1</SKC_AKTIVNO></tblSkladCijene>" &
                          "<tblSkladCijene><SKC_SKLADISTE>11</SKC_SKLADISTE><SKC_SIFRA>M1</SKC_SIFRA><SKC_NC>2</SKC_NC><SKC_CIJENABEZ>2.99</SKC_CIJENABEZ><SKC_CIJENASA>3.5</SKC_CIJENASA><SKC_AKTIVNO>1</SKC_AKTIVNO></tblSkladCijene></SkladCijene_Stream>")
        ' The construction work types (the program reads them, it has no save of them).
        File.WriteAllText(Path.Combine(folder, "NormeVrsteRadova.xml"), "<NormeVrsteRadova><tblVrsteRadova><VR_ID>03</VR_ID><VR_NAZIV>Zemljani radovi</VR_NAZIV></tblVrsteRadova>" &
                          "<tblVrsteRadova><VR_ID>04</VR_ID><VR_NAZIV>Betonski radovi</VR_NAZIV></tblVrsteRadova></NormeVrsteRadova>")
        ' The guests (partners), the minibar's drink priced in its warehouse (11) and a way of payment.
        File.WriteAllText(Path.Combine(folder, "Partneri.xml"), "<Partneri><tblPartneri><P_SIFRA>G1</P_SIFRA><P_NAZIV>Ana Anic</P_NAZIV></tblPartneri><tblPartneri><P_SIFRA>G2</P_SIFRA><P_NAZIV>Marko Maric</P_NAZIV></tblPartneri></Partneri>")
        File.WriteAllText(Path.Combine(folder, "NaciniPlacanja.xml"), "<NaciniPlacanja><tblNaciniPlacanja><NP_ID>1</NP_ID><NP_NAZIV>Gotovina</NP_NAZIV></tblNaciniPlacanja></NaciniPlacanja>")
        ' The user's rights on the hotel's warehouses (the invoices' list shows the warehouses the user may use).
        File.WriteAllText(Path.Combine(folder, "SkladUserRights.xml"), "<SkladUserRights><tblSkladUserRights><SUR_ID>1</SUR_ID><SUR_USERID>" & GetUser.UserID & "</SUR_USERID><SUR_SKLADISTE>10</SUR_SKLADISTE><SUR_VRSTAPRAVA>4</SUR_VRSTAPRAVA></tblSkladUserRights>" &
                          "<tblSkladUserRights><SUR_ID>2</SUR_ID><SUR_USERID>" & GetUser.UserID & "</SUR_USERID><SUR_SKLADISTE>11</SUR_SKLADISTE><SUR_VRSTAPRAVA>4</SUR_VRSTAPRAVA></tblSkladUserRights></SkladUserRights>")
        File.WriteAllText(Path.Combine(folder, "Drzave.xml"), "<Drzave><tblDrzave><DRZAVA_ID>1</DRZAVA_ID><DR_IME>Bosna i Hercegovina</DR_IME><DR_AKTIVNO>1</DR_AKTIVNO></tblDrzave></Drzave>")
        Return folder
    End Function

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsHotelDocs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    ''' <summary>Lets the main window's code-list loads on worker threads finish.</summary>
    Friend Shared Sub SacekajUcitavanja()
        Dim najvise, io, slobodno As Integer
        Threading.ThreadPool.GetMaxThreads(najvise, io)
        Sacekaj(5)
        SacekajDok(Function()
                       Threading.ThreadPool.GetAvailableThreads(slobodno, io)
                       Return najvise - slobodno <= 1
                   End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>The main window as the program starts it for the signed-in user, then the licence flags of the pages.</summary>
    Friend Shared Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ZatvoriPoruke(Sub() f.Show())
        GL_HOTEL = 1 : GL_REAL = 1 : GL_BUILD = 1 : GL_SERVISI = 1
        f.DefinicijaPravaPoLicenci()
        SacekajUcitavanja()
        Return f
    End Function

    ''' <summary>
    ''' Opens an MDI screen from a ribbon command whose caption its group shares (SV "postavke", BUILD "normativi"): the page's menu holds
    ''' the group as a submenu of that text, and the command is the item of that text with no submenu of its own.
    ''' </summary>
    Friend Shared Function OtvoriStavku(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim h = f.Handle
        Dim svi = Function(items As ToolStripItemCollection) items.OfType(Of ToolStripMenuItem)()
        Dim stranica = svi(CType(f.RibonAplikacije, MenuStrip).Items).Single(Function(x) x.Text = strana.Text)
        Dim stavke As New List(Of ToolStripMenuItem)
        Dim obidji As Action(Of ToolStripItemCollection) = Sub(items)
                                                               For Each mi In svi(items)
                                                                   If mi.Text = komanda.Caption AndAlso mi.DropDownItems.Count = 0 Then stavke.Add(mi)
                                                                   obidji(mi.DropDownItems)
                                                               Next
                                                           End Sub
        obidji(stranica.DropDownItems)
        stavke.Single().PerformClick()
        Return f.MdiChildren.OfType(Of T)().Single()
    End Function

    Friend Shared Function Redovi(ByVal g As DevExpress.XtraGrid.Views.Grid.GridView) As List(Of DataRow)
        Return Enumerable.Range(0, g.RowCount).Select(Function(r) g.GetDataRow(r)).ToList()
    End Function

    ''' <summary>The hotel property the hotel screens work on, saved and made the front desk through the property list.</summary>
    Friend Shared Sub Hotel(ByVal f As MainForm)
        Dim o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
        Klik(o.btnNovi)
        o.txtID.Text = "1"
        o.txtNaziv.Text = "Hotel Jadran"
        o.cboKonto.EditValue = "10"
        o.cboKontoMini.EditValue = "11"
        Klik(o.btnPrintaj)
        o.GView.FocusedRowHandle = 0
        Klik(o.btnIzmjeni)
        Klik(o.cmdDefault)
        o.Close()
    End Sub

    ''' <summary>The room types and categories of the property, saved through their own screen.</summary>
    Friend Shared Sub TipoviKategorije(ByVal f As MainForm)
        For Each par In {({"DBL", "Dvokrevetna"}), ({"LUX", "Lux"})}
            Dim s = Otvori(Of SobeTipoviForm)(f, f.rpHOTEL, If(par(0) = "DBL", f.hotTipoviSoba, f.hotKategorijeSoba))
            s.txtID.Text = par(0)
            s.txtNaziv.Text = par(1)
            Klik(s.btnSnimi)
            s.Close()
        Next
    End Sub

    ''' <summary>Rooms 101 and 102 of the property, saved through the room list.</summary>
    Friend Shared Sub SobeHotela(ByVal f As MainForm)
        Dim s = Otvori(Of SobeForm)(f, f.rpHOTEL, f.hotSobe)
        For Each broj In {"101", "102"}
            Klik(s.btnNovi)
            s.txtBroj.Text = broj
            s.cboTip.EditValue = "DBL"
            s.cboKat.EditValue = "LUX"
            Klik(s.btnSnimi)
        Next
        s.Close()
    End Sub

    ''' <summary>Raises a control's Validating as leaving it does (the screens look a typed code up there).</summary>
    Friend Shared Sub Napusti(ByVal c As Control)
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>Walk-ins (today to tomorrow, checked in) of the given guests (partners), one a room, saved in the visit window; their stay ids.</summary>
    Friend Shared Function Boravci(ByVal f As MainForm, ByVal gosti As String()) As List(Of Integer)
        Dim ids As New List(Of Integer)
        For i = 0 To gosti.Length - 1
            Dim w As PosjeteSingleWin = Nothing
            ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, f.hotCheckIn))
            w.myCallBack = Sub(id, novi) ids.Add(CInt(id))
            Dim sobe = CType(w.gboSoba.Properties.DataSource, DataTable)
            w.txtOsobaIme.Text = CStr(CType(w.gboGost.Properties.DataSource, DataTable).Select("VM = '" & gosti(i) & "'")(0)("DM"))
            w.gboGost.EditValue = gosti(i)
            w.cboTip.EditValue = "DBL"
            w.cboKat.EditValue = "LUX"
            w.gboSoba.EditValue = sobe.Rows(i)("VM")
            w.gboUsluga.EditValue = "N1"
            w.cboDrzava.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnSave)))
        Next
        Return ids
    End Function

    <Fact>
    Public Sub HotelFrontDeskShowsTheRoomsOfThePropertyWithTheirStaysAndWarnsWithoutAProperty()
        Using f = Glavna()
            ' Before a property is made the front desk: the warning, and no window.
            gHotel_ObjekatID = ""
            Assert.Equal(1, ZatvoriPoruke(Sub() Assert.Throws(Of InvalidOperationException)(Sub() OtvoriStavku(Of FrontDeskForm)(f, f.rpHOTEL, f.hotFrontDesk))))
            Assert.Empty(f.MdiChildren.OfType(Of FrontDeskForm)())
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim ids = Boravci(f, {"G1", "G2"})
            Dim fd As FrontDeskForm = Nothing
            ' The command shares its caption with its group (the page's menu holds the group as a submenu of that text).
            Assert.Equal(0, ZatvoriPoruke(Sub() fd = OtvoriStavku(Of FrontDeskForm)(f, f.rpHOTEL, f.hotFrontDesk)))
            Dim sobe = CType(fd.PosjeteStorage.Resources.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Assert.Equal({"101", "102"}, sobe.Select(Function(r) CStr(r("MyCaption"))))
            Assert.All(sobe, Sub(r) Assert.False(IsDBNull(r("MySlika"))))
            Dim rez = CType(fd.PosjeteStorage.Appointments.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Assert.Equal({"Ana Anic", "Marko Maric"}, rez.Select(Function(r) CStr(r("MySubject"))).OrderBy(Function(x) x))
            Assert.Equal(ids.Select(Function(x) x.ToString()).OrderBy(Function(x) x), rez.Select(Function(r) CStr(r("MyStavkaID"))).OrderBy(Function(x) x))
            Dim ana = rez.Single(Function(r) CStr(r("MySubject")) = "Ana Anic")
            Assert.Equal(sobe(0)("MyId"), ana("MyResourceId"))
            Assert.Equal(Today, CDate(ana("MyStart")).Date)
            ' The rooms' type|category list: all, and the one the rooms have.
            Assert.Equal({"0", "DBL|LUX"}, CType(fd.cboTipKat.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("VM"))))
            fd.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelExtrasAndCashDeskPostToTheStaysWhoseBalanceFolioAndJournalShowThem()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim ids = Boravci(f, {"G1", "G2"})
            ' Extras (minibar, kind 2): two drinks on Ana's stay, one on Marko's; once without a stay.
            Dim x As ExtraSingle = Otvori(Of ExtraSingle)(f, f.rpHOTEL, f.hotExtraPrint)
            Assert.Equal(2S, CShort(x.cboVrstaUnosa.EditValue))
            Dim unesi = Sub(e As ExtraSingle, boravak As Integer, usluga As String, kol As Integer)
                            e.txtBoravak.Text = If(boravak = 0, "", boravak.ToString())
                            Napusti(e.txtBoravak)
                            e.txtUsluga.Text = usluga
                            e.seKol.EditValue = kol
                            Napusti(e.txtUsluga)
                        End Sub
            Assert.Equal(0, ZatvoriPoruke(Sub() unesi(x, ids(0), "M1", 2)))
            Assert.Equal(7D, CDec(x.ceDuguje.EditValue))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(x.btnSnimiNastavi)))
            Assert.Equal(0, ZatvoriPoruke(Sub() unesi(x, ids(1), "M1", 1)))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(x.btnSnimiNastavi)))
            Assert.Equal(0, ZatvoriPoruke(Sub() unesi(x, 0, "M1", 1)))
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(x.btnSnimiNastavi)))
            x.Close()
            ' Cash desk (kind 3): Ana pays 5 in cash.
            Dim b As ExtraSingle = Otvori(Of ExtraSingle)(f, f.rpHOTEL, f.hotBlagajna)
            Assert.Equal(3S, CShort(b.cboVrstaUnosa.EditValue))
            Assert.Equal(0, ZatvoriPoruke(Sub() unesi(b, ids(0), "M1", 1)))
            b.cePotrazuje.EditValue = 5D
            b.gboNacinPlacanja.EditValue = 1
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(b.btnSnimi)))
            ' The journal of today: the three lines with their guests.
            Dim z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            Dim linije = Redovi(CType(z.GControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView))
            Assert.Equal(3, linije.Count)
            Assert.Equal({"Ana Anic", "Ana Anic", "Marko Maric"}, linije.Select(Function(r) CStr(r("POSS_OSOBAIME"))).OrderBy(Function(n) n))
            Assert.Equal(5D, linije.Sum(Function(r) CDec(r("Z_POTRAZUJE"))))
            z.Close()
            ' Ana's balance in her stay: 7 for the drinks less 5 paid.
            Dim v As New PosjeteSingleWin With {.MdiParent = f, .MyVrstaPoziva = PosjetaVrstaPoziva.View, .MyID = ids(0)}
            Assert.Equal(0, ZatvoriPoruke(Sub() v.Show()))
            Klik(v.btnSaldo)
            Assert.Equal(2D, CDec(v.txtInfo.Text))
            v.Close()
            ' The folio: the stays' guests; Ana's bill ends with the balance.
            Dim fo = Otvori(Of FolioForm)(f, f.rpHOTEL, f.hotFolio)
            Dim gosti = Redovi(fo.GView)
            Assert.Equal({"G1", "G2"}, gosti.Select(Function(r) CStr(r("KONTO"))))
            fo.GView.FocusedRowHandle = 1
            fo.GView.FocusedRowHandle = 0
            Assert.EndsWith("2.00", fo.txtFolio.Text)
            fo.Close()
        End Using
    End Sub

    ''' <summary>Minibar drinks (extras, kind 2) posted to the stays, one a stay, through the extras window.</summary>
    Friend Shared Sub Pica(ByVal f As MainForm, ByVal boravci As List(Of Integer), ByVal kolicine As Integer())
        Dim x As ExtraSingle = Otvori(Of ExtraSingle)(f, f.rpHOTEL, f.hotExtraPrint)
        For i = 0 To boravci.Count - 1
            x.txtBoravak.Text = boravci(i).ToString()
            Napusti(x.txtBoravak)
            x.txtUsluga.Text = "M1"
            x.seKol.EditValue = kolicine(i)
            Assert.Equal(0, ZatvoriPoruke(Sub() Napusti(x.txtUsluga)))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(x.btnSnimiNastavi)))
        Next
        x.Close()
    End Sub

    <Fact>
    Public Sub HotelInvoiceFromTheStaysChargesTheChosenLinesToTheBuyerAndTheRetailInvoicesListIt()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim ids = Boravci(f, {"G1", "G2"})
            Pica(f, ids, {2, 1})
            Dim h = Otvori(Of HotelFaktureForm)(f, f.rpHOTEL, f.hotKreiranjeFakture)
            Dim izvor = Redovi(h.GView)
            Assert.Equal({7D, 3.5D}, izvor.Select(Function(r) CDec(r("Z_DUGUJE"))).OrderByDescending(Function(x) x))
            ' Without a buyer: the warning, no invoice.
            Assert.Equal(1, ZatvoriPoruke(Sub() Assert.Equal(0, h.Kreiraj())))
            h.txtKupac.Text = "G1"
            Klik(h.btnSaldo)
            Assert.Equal(String.Format("Kartica: {0:N2}   Blagajna: {1:N2}", 7D, 0D), h.lblSaldo.Text)
            ' Ana's line invoiced to her: the invoice's number comes in a message, her line leaves the source.
            h.GView.ClearSelection()
            h.GView.SelectRow(izvor.FindIndex(Function(r) CDec(r("Z_DUGUJE")) = 7D))
            Dim broj = 0
            Assert.Equal(1, ZatvoriPoruke(Sub() broj = h.Kreiraj()))
            Assert.True(broj > 0)
            Assert.Equal({3.5D}, Redovi(h.GView).Select(Function(r) CDec(r("Z_DUGUJE"))))
            h.Close()
            ' The hotel's retail invoices (its warehouse 10): Ana's invoice.
            Dim fak As FaktureForm = Nothing
            ZatvoriPoruke(Sub() fak = Otvori(Of FaktureForm)(f, f.rpHOTEL, f.hotFakture))
            Assert.Equal(10, fak.HotelSklad)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
            Assert.Equal("G1", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_PARTNER))
            Assert.Equal(broj, CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)))
            ' Its line (the lines load on a worker thread: wait for them before closing).
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 1))
            Assert.Equal("M1", CStr(fak.GVSta.GetRowCellValue(0, fak.colRMS_SIFRA)))
            SacekajUcitavanja()
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ''' <summary>Runs the call and answers each message box it opens: yes to a question, else closes it; gives how many.</summary>
    Friend Shared Function Da(ByVal poziv As Action) As Integer
        Dim broj = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   broj += 1
                                   Dim dugme = Dugmad(m).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If dugme Is Nothing Then m.Close() Else dugme.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    <Fact>
    Public Sub HotelHousekeepingMaintenanceAndMessagesKeepEachTheirRoomStatusAndUnconfirmedListsTheReservations()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim rez As PosjeteSingleWin = Nothing
            ZatvoriPoruke(Sub() rez = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, f.hotRezervacija))
            rez.cboTip.EditValue = "DBL"
            rez.cboKat.EditValue = "LUX"
            rez.txtNapomenaRez.Text = "Grupa Sajam"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(rez.btnSave)))
            Dim statusi = Function(c As CleaningList) Redovi(c.GView).ToDictionary(Function(r) CStr(r("SOB_BROJ")), Function(r) CInt(r("STATUS")))
            ' Housekeeping: room 101 cleaned (1), then every room of the property set to 2 (asked first: yes).
            Dim c1 = OtvoriStavku(Of CleaningList)(f, f.rpHOTEL, f.hotPospremanje)
            Assert.Equal("Cleaning", c1.MyPosiljalac)
            Assert.Equal({0, 0}, statusi(c1).Values)
            c1.GView.FocusedRowHandle = Redovi(c1.GView).FindIndex(Function(r) CStr(r("SOB_BROJ")) = "101")
            c1.seStatus.EditValue = 1
            Klik(c1.btnPromijeni)
            Assert.Equal(1, statusi(c1)("101"))
            Assert.Equal(0, statusi(c1)("102"))
            c1.seStatus.EditValue = 2
            Assert.Equal(1, Da(Sub() Klik(c1.btnPromijeniSve)))
            Assert.Equal({2, 2}, statusi(c1).Values)
            ' Maintenance and messages: their own status of the same rooms; room 102 out of order (3) in maintenance.
            Dim c2 = OtvoriStavku(Of CleaningList)(f, f.rpHOTEL, f.hotMaintenance)
            Assert.Equal("Maintenance", c2.MyPosiljalac)
            Assert.Equal({0, 0}, statusi(c2).Values)
            c2.GView.FocusedRowHandle = Redovi(c2.GView).FindIndex(Function(r) CStr(r("SOB_BROJ")) = "102")
            c2.seStatus.EditValue = 3
            Klik(c2.btnPromijeni)
            Assert.Equal(3, statusi(c2)("102"))
            c2.Close()
            Dim c3 = OtvoriStavku(Of CleaningList)(f, f.rpHOTEL, f.hotPoruke)
            Assert.Equal("Poruke", c3.MyPosiljalac)
            Assert.Equal({0, 0}, statusi(c3).Values)
            c3.Close()
            ' Unconfirmed: the reservation that arrives today.
            Dim c4 = OtvoriStavku(Of CleaningList)(f, f.rpHOTEL, f.hotNepotvrdjeno)
            Assert.Equal("Grupa Sajam", CStr(Redovi(c4.GView).Single()("POSS_NAPOMENAREZ")))
            c4.Close()
            ' The front desk shows the rooms' statuses: 101 cleaned (2), 102 out of order in maintenance (3).
            Dim fd As FrontDeskForm = Nothing
            ZatvoriPoruke(Sub() fd = OtvoriStavku(Of FrontDeskForm)(f, f.rpHOTEL, f.hotFrontDesk))
            Dim sobe = CType(fd.PosjeteStorage.Resources.DataSource, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("MyCaption")), Function(r) CStr(r("MyHCStatus")) & CStr(r("MyMTStatus")))
            Assert.Equal("20", sobe("101"))
            Assert.Equal("23", sobe("102"))
            fd.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelGuestHistoryListsTheGuestsOfTheStaysAndEachGuestsStays()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim ids = Boravci(f, {"G1", "G2"})
            ids.AddRange(Boravci(f, {"G1"}))
            Dim g = Otvori(Of GuestHistoryForm)(f, f.rpHOTEL, f.hotGuestHistory)
            Assert.Equal({"G1", "G2"}, Redovi(g.GridView1).Select(Function(r) CStr(r("P_SIFRA"))))
            Assert.Equal("Ana Anic", CStr(Redovi(g.GridView1)(0)("P_NAZIV")))
            g.GridView1.FocusedRowHandle = 1
            Dim marko = Redovi(g.GView).Single()
            Assert.Equal({CStr(ids(1)), "102", "N1", "Nocenje"}, {CStr(marko("POSS_ID")), CStr(marko("SOB_BROJ")), CStr(marko("ART_SIFRA")), CStr(marko("ART_NAZIV"))})
            g.GridView1.FocusedRowHandle = 0
            Assert.Equal({ids(0), ids(2)}, Redovi(g.GView).Select(Function(r) CInt(r("POSS_ID"))).OrderBy(Function(x) x))
            g.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelRatesSaveTheServicesOfARoomTypeAndCategoryAndWarnOfAMissingService()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim r = Otvori(Of RatesForm)(f, f.rpHOTEL, f.hotRates)
            Assert.Equal({"DBL|LUX"}, Redovi(r.GridView1).Select(Function(x) CStr(x("SOB_TIPID")) & "|" & CStr(x("SOB_KATEGORIJAID"))))
            Assert.Equal({"D1", "N1", "P1"}, CType(r.cboUsluga.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("VM"))).OrderBy(Function(x) x))
            For Each usluga In {"N1", "P1"}
                Klik(r.btnNovi)
                Assert.Equal("DBL", r.txtTip.Text)
                r.cboUsluga.EditValue = usluga
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnPrintaj)))
            Next
            Klik(r.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnPrintaj)))
            Klik(r.btnIzlaz)
            r.Close()
            ' Reopened: the pair's two rates with their services' names and prices of the hotel's warehouse; one deleted (asked: yes).
            r = Otvori(Of RatesForm)(f, f.rpHOTEL, f.hotRates)
            Klik(r.GCTipKat)
            Dim cijene = Function() Redovi(r.GView).ToDictionary(Function(x) CStr(x("ART_NAZIV")), Function(x) CDec(x("SKC_CIJENASA")))
            Assert.Equal(80D, cijene()("Nocenje"))
            Assert.Equal(110D, cijene()("Polupansion"))
            r.GView.FocusedRowHandle = Redovi(r.GView).FindIndex(Function(x) CStr(x("RAT_SIFRA")) = "P1")
            Assert.Equal(1, Da(Sub() Klik(r.btnBrisi)))
            r.Close()
            r = Otvori(Of RatesForm)(f, f.rpHOTEL, f.hotRates)
            Klik(r.GCTipKat)
            Assert.Equal({"Nocenje"}, cijene().Keys)
            r.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelStatistikaGivesEachRoomsStaysNightsAndChargesOfThePeriod()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim ids = Boravci(f, {"G1", "G2"})
            Pica(f, ids, {2, 1})
            Dim st = Otvori(Of HotelStatistikaForm)(f, f.rpHOTEL, f.hotStatistika)
            ' Today to tomorrow: each stay's one night; the drinks charged today.
            st.deOdDatum.EditValue = Today
            st.deDoDatum.EditValue = Today.AddDays(1)
            Klik(st.btnPrikazi)
            Dim sobe = Redovi(st.GView).ToDictionary(Function(r) CStr(r("SOBA")))
            Assert.Equal({1, 1, 7}, {CInt(sobe("101")("BORAVAKA")), CInt(sobe("101")("NOCENJA")), CInt(CDec(sobe("101")("PRIHOD")))})
            Assert.Equal(3.5D, CDec(sobe("102")("PRIHOD")))
            ' A period before the stays: nothing.
            st.deOdDatum.EditValue = Today.AddDays(-10)
            st.deDoDatum.EditValue = Today.AddDays(-5)
            Klik(st.btnPrikazi)
            Assert.All(Redovi(st.GView), Sub(r) Assert.Equal(0, CInt(r("NOCENJA"))))
            st.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelResourcesShowTheFreeDaysOfEachRoomAroundTheStays()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            ' Ana in room 101 from today to tomorrow.
            Boravci(f, {"G1"})
            Dim r = Otvori(Of ResourcesForm)(f, f.rpHOTEL, f.hotResources)
            Assert.Equal("FrontDesk", r.myPosiljalac)
            Dim dani = CType(r.PG.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Dim soba = Function(broj As String) dani.Where(Function(x) CStr(x("Broj")) = broj).Select(Function(x) CDate(x("Datum")).Date).ToList()
            ' Two days back to twelve ahead: room 102 free each day, room 101 all but today.
            Assert.Equal(15, soba("102").Count)
            Assert.Equal(14, soba("101").Count)
            Assert.DoesNotContain(Today, soba("101"))
            Assert.Contains(Today.AddDays(1), soba("101"))
            r.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HotelComplexSavesThePartsOfAPackageServiceAndWarnsOfAMissingPart()
        Using f = Glavna()
            Hotel(f)
            Dim c = Otvori(Of ComplexniForm)(f, f.rpHOTEL, f.hotComplex)
            Dim naUslugu = Sub(sifra As String) c.GridView1.FocusedRowHandle = Redovi(c.GridView1).FindIndex(Function(r) CStr(r("ART_SIFRA")) = sifra)
            Assert.Equal({"D1", "N1", "P1"}, Redovi(c.GridView1).Select(Function(r) CStr(r("ART_SIFRA"))))
            ' Half board (P1, 110): a night (N1, 80) and a breakfast (D1, 15, each day); once without a part.
            naUslugu("P1")
            For Each par In {({"N1", "80"}), ({"D1", "15"})}
                Klik(c.btnNovi)
                c.cboArtikal2.EditValue = par(0)
                c.ceCijena.EditValue = CDec(par(1))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            Next
            Klik(c.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            Klik(c.btnIzlaz)
            c.Close()
            c = Otvori(Of ComplexniForm)(f, f.rpHOTEL, f.hotComplex)
            Assert.True(CBool(Redovi(c.GridView1).Single(Function(r) CStr(r("ART_SIFRA")) = "P1")("Ima")))
            Assert.False(CBool(Redovi(c.GridView1).Single(Function(r) CStr(r("ART_SIFRA")) = "N1")("Ima")))
            naUslugu("N1")
            naUslugu("P1")
            Dim dijelovi = Redovi(c.GView).ToDictionary(Function(r) CStr(r("ART_NAZIV")), Function(r) CDec(r("COM_CIJENA")))
            Assert.Equal(80D, dijelovi("Nocenje"))
            Assert.Equal(15D, dijelovi("Dorucak"))
            Assert.Equal(2, dijelovi.Count)
            naUslugu("N1")
            Assert.Equal(0, c.GView.RowCount)
            c.Close()
        End Using
    End Sub

    ' A stay opened from the list shows its guest's balance at once: two drinks (7) on Ana's stay, no click on "Saldo".
    <Fact>
    Public Sub StayOpenedShowsItsGuestsBalanceWithoutAClick()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            SobeHotela(f)
            Dim ids = Boravci(f, {"G1"})
            Dim x As ExtraSingle = Otvori(Of ExtraSingle)(f, f.rpHOTEL, f.hotExtraPrint)
            x.txtBoravak.Text = ids(0).ToString()
            Napusti(x.txtBoravak)
            x.txtUsluga.Text = "M1"
            x.seKol.EditValue = 2
            Assert.Equal(0, ZatvoriPoruke(Sub() Napusti(x.txtUsluga)))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(x.btnSnimiNastavi)))
            x.Close()
            Dim v As New PosjeteSingleWin With {.MdiParent = f, .MyVrstaPoziva = PosjetaVrstaPoziva.View, .MyID = ids(0)}
            Assert.Equal(0, ZatvoriPoruke(Sub() v.Show()))
            Assert.Equal(7D, CDec(v.txtInfo.Text))
            v.Close()
        End Using
    End Sub

End Class
