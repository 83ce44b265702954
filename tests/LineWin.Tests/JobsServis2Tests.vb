Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The service (SV) and real-estate (REAL) jobs left by JobsServisTests: the main window started as after sign-in, the page's
' licence flag given by the test, the ribbon click of MainForm opens the screen (its Load raised), the screen takes two
' items and once a mistake its code checks, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1)
' keeps what was saved or computes what the screen asks from what it keeps; the program's own reload reads it back.
Public Class JobsServis2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own.
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0 : GL_REAL = 0 : GL_BUILD = 0 : GL_SERVISI = 0
    End Sub

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsServis2Docs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    ''' <summary>The server's data the program has no save of here: warehouses and rights, partners, articles and prices, a cost centre, the firm.</summary>
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsServis2_" & Guid.NewGuid().ToString("N"))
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
             {New Object() {1, "Servis dijelovi", 1, 1, "1"}, New Object() {2, "Servis prodavnica", 2, 1, "1"}, New Object() {3, "Gradiliste Centar", 3, 1, "1"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             Enumerable.Range(1, 3).Select(Function(i) New Object() {i, GetUser.UserID, i, 4}).ToArray())
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"},
             {New Object() {"K1", "Kupac d.o.o.", "1", 1}, New Object() {"K2", "Prevoz d.o.o.", "1", 1}, New Object() {"S1", "Serviser Marko", "256", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"},
             {New Object() {"D1", "Filter ulja", "kom", "1", "E", "0", "true"}, New Object() {"D2", "Motorno ulje 5W30", "l", "1", "E", "0", "true"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             (From s In {1, 2} From a In {({"D1", "8.00", "10.00", "11.70"}), ({"D2", "6.00", "8.00", "9.36"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0"}).ToArray())
        ' The construction work types, materials and machines the norms name (the program reads the work types, it has no save of them).
        pisi("NormeVrsteRadova", "tblVrsteRadova", {"VR_ID", "VR_NAZIV"}, {New Object() {"03", "Zemljani radovi"}, New Object() {"04", "Betonski radovi"}})
        pisi("Materijal", "tblMaterijal", {"MAT_ID", "MAT_NAZIV", "MAT_JM"}, {New Object() {"M01", "Cement", "kg"}, New Object() {"M02", "Armatura", "t"}})
        pisi("Masine", "tblMasine", {"MAS_ID", "MAS_NAZIV", "MAS_JM", "MAS_CIJENA"}, {New Object() {"B1", "Bager", "h", "85"}})
        ' The vehicle makes, types, models, bodies and kinds (as SVMarkeVozila, SVKaroserija, SVVrsteVozila save them).
        pisi("MarkeVozila", "tbsMarkaVozila", {"MV_ID", "MV_NAZIV"}, {New Object() {1, "Volkswagen"}, New Object() {2, "Skoda"}})
        pisi("TipVozila", "tbsTipoviVozila", {"TV_ID", "TV_MARKAID", "TV_NAZIV"}, {New Object() {1, 1, "Golf"}, New Object() {2, 2, "Octavia"}})
        pisi("ModelVozila", "tbsModeliVozila", {"MO_ID", "MO_TIPID", "MO_NAZIV"}, {New Object() {1, 1, "Golf 8"}, New Object() {2, 2, "Octavia RS"}})
        pisi("Karoserija", "tbsOblikVozila", {"OB_ID", "OB_NAZIV"}, {New Object() {1, "Limuzina"}, New Object() {2, "Karavan"}})
        pisi("VrsteVozila", "tbsVrsteVozila", {"VV_ID", "VV_NAZIV"}, {New Object() {1, "Putnicko"}})
        pisi("MojaFirma", "MojaFirma", {"USistemuPDV"}, {New Object() {"true"}})
        Return folder
    End Function

    ''' <summary>Lets the main window's code-list loads on worker threads finish.</summary>
    Private Shared Sub SacekajUcitavanja()
        Dim najvise, io, slobodno As Integer
        Threading.ThreadPool.GetMaxThreads(najvise, io)
        Sacekaj(5)
        SacekajDok(Function()
                       Threading.ThreadPool.GetAvailableThreads(slobodno, io)
                       Return najvise - slobodno <= 1
                   End Function)
    End Sub

    ''' <summary>The main window as the program starts it for the signed-in user, the code lists refreshed, then the licence flags of the pages.</summary>
    Private Shared Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ZatvoriPoruke(Sub() f.Show())
        SacekajUcitavanja()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classObrJed.QueueObrJed(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classTarife.QueueTarife(1)
        OsvjeziMojaFirma(gFirmaGUID)
        GL_ROBNO = 1 : GL_PRO = 1 : GL_REAL = 1 : GL_BUILD = 1 : GL_SERVISI = 1
        f.DefinicijaPravaPoLicenci()
        SacekajUcitavanja()
        Return f
    End Function

    ''' <summary>The screen a ribbon command of the shown main window opens (its Load comes with it).</summary>
    Private Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim h = f.Handle
        ' The command is the page's item of its caption with no submenu (a group of the same caption holds it: VP "Servisi").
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
        stavke.First().PerformClick()
        Dim s = f.MdiChildren.OfType(Of T)().Last()
        Sacekaj(3)
        Return s
    End Function

    ''' <summary>A field as a person fills it: the text, then leaving it (Validating, Validated); False when it keeps the focus.</summary>
    Private Shared Function Upisi(ByVal polje As Control, ByVal tekst As String) As Boolean
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
        Return Not e.Cancel
    End Function

    Private Shared Function Redovi(ByVal g As DevExpress.XtraGrid.Views.Grid.GridView) As List(Of DataRow)
        Return Enumerable.Range(0, g.RowCount).Select(Function(r) g.GetDataRow(r)).ToList()
    End Function

    ' The service norms: a norm without a name is not saved (the panel stays open); two norms each with their own parts
    ' (picked through the article picker's callback) save; the list shows both, the edit of one loads its parts back.
    <Fact>
    Public Sub SVNormeSaveTwoNormsEachWithItsOwnParts()
        Using f = Glavna()
            Dim n = Pokreni(Of SVNormativiForm)(f, f.rpSERVISI, f.btnSV_Norme)
            Assert.Equal(0, n.GView.RowCount)
            Dim izaberi = Sub(sifra As String, naziv As String) GetType(SVNormativiForm).GetMethod("Sifra_CallBack", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(n, New Object() {sifra, naziv, 0S})
            Klik(n.btnNovi)
            izaberi("D1", "Filter ulja")
            izaberi("D2", "Motorno ulje 5W30")
            n.GVSta.GetDataRow(1)("TEM_KOL") = 4.5
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            Assert.True(n.PNL.Visible)
            n.txtNaziv.Text = "Mali servis"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            Assert.False(n.PNL.Visible)
            Klik(n.btnNovi)
            n.txtNaziv.Text = "Zamjena ulja"
            izaberi("D2", "Motorno ulje 5W30")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            Assert.Equal({"Mali servis", "Zamjena ulja"}, Redovi(n.GView).Select(Function(r) CStr(r("TEM_NAZIV"))).OrderBy(Function(x) x).ToArray())
            n.GView.FocusedRowHandle = Redovi(n.GView).FindIndex(Function(r) CStr(r("TEM_NAZIV")) = "Mali servis")
            Klik(n.btnIzmjeni)
            Assert.Equal("Mali servis", n.txtNaziv.Text)
            Assert.Equal({"D1 1", "D2 4.5"}, Redovi(n.GVSta).Select(Function(r) r("TEM_SIFRA") & " " & CDec(r("TEM_KOL")).ToString(Globalization.CultureInfo.InvariantCulture)).ToArray())
            Klik(n.btnIzlaz)
            n.Close()
        End Using
    End Sub


    ''' <summary>A modal dialog of type T the call opens, driven by radnja from a timer; other modal windows (messages) are closed and counted.</summary>
    Private Shared Function UDijalogu(Of T As Form)(ByVal poziv As Action, ByVal radnja As Action(Of T)) As Integer
        Dim poruke = 0
        Dim uradjeno = False
        Dim greska As Exception = Nothing
        Using tm As New Timer With {.Interval = 100}, ostali As New Timer With {.Interval = 100}
            AddHandler ostali.Tick, Sub()
                                        For Each p As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If p.Modal AndAlso Not TypeOf p Is T Then
                                                p.Close()
                                                poruke += 1
                                                Exit Sub
                                            End If
                                        Next
                                    End Sub
            AddHandler tm.Tick, Sub()
                                    If uradjeno Then Exit Sub
                                    Dim d = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                                    If d Is Nothing Then Exit Sub
                                    uradjeno = True
                                    Try
                                        radnja(d)
                                    Catch ex As Exception
                                        greska = ex
                                        d.Close()
                                    End Try
                                End Sub
            ostali.Start()
            tm.Start()
            poziv()
            tm.Stop()
            ostali.Stop()
        End Using
        If greska IsNot Nothing Then Throw New Exception("U dijalogu: " & greska.Message, greska)
        Return poruke
    End Function

    ' A work order's lines: the vehicle and the order's header made through their screens (SVVozila, SVNaloziZag), then in
    ' the order two lines through the line dialog (SVNaloziSta), once without an article (warning); the order's list
    ' shows both lines with the article's name and unit, the edit of a line loads it back.
    <Fact>
    Public Sub SVNaloziStaSavesTwoLinesOfAnOrderAndWarnsOfAMissingArticle()
        Using f = Glavna()
            Dim v = Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            Klik(v.btnNovi)
            v.txtSasija.Text = "WVWZZZ1KZ"
            v.txtBoja.Text = "Crna"
            v.cboMarka.EditValue = 1
            v.cboOblik.EditValue = 1
            v.cboVrsta.EditValue = 1
            CType(v.GCTablice.DataSource, DataTable).Rows.Add("SA-123-BC", Today)
            CType(v.GCVlasnici.DataSource, DataTable).Rows.Add("K1", Today, "Kupac d.o.o.")
            CType(v.GCVozaci.DataSource, DataTable).Rows.Add("Marko Maric", "", "", "", "")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(v.btnPrintaj)))
            v.Close()
            Dim napusti = Sub(c As Control) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
            Dim n = Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, f.btnSV_VelNalozi)
            UDijalogu(Of SVNaloziZag)(Sub() Klik(n.btnNoviNalog),
                                     Sub(d)
                                         d.txtVozilo.Text = "SA-123-BC"
                                         napusti(d.txtVozilo)
                                         d.txtServiser.Text = "S1"
                                         napusti(d.txtServiser)
                                         Klik(d.btnSnimi)
                                     End Sub)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso n.btnNovaStavka.Enabled))
            Dim poruke = UDijalogu(Of SVNaloziSta)(Sub() Klik(n.btnNovaStavka),
                                                  Sub(d)
                                                      Klik(d.btnSnimi)
                                                      d.txtSifra.Text = "D1"
                                                      d.ceKolicina.EditValue = 2D
                                                      Klik(d.btnSnimi)
                                                  End Sub)
            Assert.Equal(1, poruke)
            Assert.Equal(0, UDijalogu(Of SVNaloziSta)(Sub() Klik(n.btnNovaStavka),
                                                     Sub(d)
                                                         d.txtSifra.Text = "D2"
                                                         d.ceKolicina.EditValue = 4.5D
                                                         d.txtSerBr.Text = "SN-77"
                                                         Klik(d.btnSnimi)
                                                     End Sub))
            Dim stavke = Redovi(n.GVSta)
            Assert.Equal({"D1 Filter ulja kom 2", "D2 Motorno ulje 5W30 l 4.5"}, stavke.Select(Function(r) String.Join(" ", r("SES_SIFRA"), r("ART_NAZIV"), r("ART_JM"), CDec(r("SES_KOL")).ToString(Globalization.CultureInfo.InvariantCulture))).ToArray())
            n.GVSta.FocusedRowHandle = 1
            UDijalogu(Of SVNaloziSta)(Sub() Klik(n.btnIzmijeniStavku),
                                     Sub(d)
                                         Assert.Equal("D2", d.txtSifra.Text)
                                         Assert.Equal(4.5D, CDec(d.ceKolicina.EditValue))
                                         Assert.Equal("SN-77", d.txtSerBr.Text)
                                         d.Close()
                                     End Sub)
            n.Close()
        End Using
    End Sub


    ''' <summary>A real-estate object (property) saved through its screen (warehouse 2).</summary>
    Private Shared Sub RealObjekat(ByVal f As MainForm, ByVal id As String, ByVal naziv As String)
        Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
        Klik(o.btnNovi)
        o.txtID.Text = id
        o.txtNaziv.Text = naziv
        o.cboSkladiste.EditValue = 2
        Klik(o.btnPrintaj)
        o.Close()
    End Sub

    ' The real-estate statistics (btnRealExcel): two properties, a kind of business and a lease contract on each (tenants
    ' K1, K2) made through their screens; the statistics screen's pivot shows a row for each contract with its property,
    ' tenant and kind of business by name.
    <Fact>
    Public Sub RealExcelShowsEachContractWithItsPropertyTenantAndKind()
        Using f = Glavna()
            RealObjekat(f, "1", "Poslovni centar")
            RealObjekat(f, "2", "Stambena zgrada")
            Dim v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, f.realVrsteDjelatnosti)
            Klik(v.btnNovi)
            CType(v.GCUredi.DataSource, DataTable).Rows(0)(1) = "Trgovina"
            Klik(v.btnSnimi)
            v.Close()
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            Dim djelatnost = CType(u.cboVrstaDjelatnosti.Properties.DataSource, DataTable).Rows(0)("VD_ID")
            For Each par In {({"1", "U-1", "K1"}), ({"2", "U-2", "K2"})}
                u.GWObjekti.FocusedRowHandle = Redovi(u.GWObjekti).FindIndex(Function(r) CStr(r("OB_ID")) = par(0))
                Klik(u.btnNovi)
                u.txtBroj.Text = par(1)
                u.deDatum.EditValue = Today
                u.deDatumPocetka.EditValue = Today
                u.txtPartner.Text = par(2)
                GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(u.txtPartner, New Object() {EventArgs.Empty})
                u.cboVrstaDjelatnosti.EditValue = djelatnost
                u.cboVrstaFakturisanja.EditValue = 0S
                u.cboStatus.EditValue = 1S
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
            Next
            u.Close()
            Dim s = Otvori(Of RealReportForm)(f, f.rpREAL, f.btnRealExcel)
            Dim t = CType(s.PivotGrid.DataSource, DataTable)
            Assert.Equal({"Poslovni centar U-1 Kupac d.o.o. Trgovina", "Stambena zgrada U-2 Prevoz d.o.o. Trgovina"},
                         t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("OBJEKAT"), r("UGOVOR"), r("ZAKUPAC"), r("VRSTADJELATNOSTI"))).OrderBy(Function(x) x).ToArray())
            s.Close()
        End Using
    End Sub


    ' The partner reports of the leases (btnRealIzvjestajKupci / btnRealIzvjestajiDobavljaci): both open the one screen, the
    ' item's parameter picks the report (caption, and the server's operation Statistika_Kup / Statistika_Dob); the second
    ' click closes the first report and shows the screen anew with its own parameter.
    <Fact>
    Public Sub RealPivotPartnerOpensTheCustomersAndTheSuppliersReport()
        Using f = Glavna()
            Dim k = Otvori(Of RealPivotPartnerForm)(f, f.rpREAL, f.btnRealIzvjestajKupci)
            Assert.Equal("Kupci", k.MyPosiljalc)
            Assert.Equal("Kupci", k.Text)
            Dim d = Otvori(Of RealPivotPartnerForm)(f, f.rpREAL, f.btnRealIzvjestajiDobavljaci)
            Assert.True(k.IsDisposed)
            Assert.Equal("Dobavljaci", d.MyPosiljalc)
            Assert.Equal("Dobavljaci", d.Text)
            d.Close()
        End Using
    End Sub

    ' A work order's line saved with a warranty date, then edited (its serial number) and saved again: the stored line
    ' keeps its warranty date (the edit loads it back).
    <Fact>
    Public Sub SVNaloziStaKeepsTheWarrantyDateOfAnEditedLine()
        Using f = Glavna()
            Dim v = Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            Klik(v.btnNovi)
            v.txtSasija.Text = "WVWZZZ1KZ"
            v.txtBoja.Text = "Crna"
            v.cboMarka.EditValue = 1
            v.cboOblik.EditValue = 1
            v.cboVrsta.EditValue = 1
            CType(v.GCTablice.DataSource, DataTable).Rows.Add("SA-123-BC", Today)
            CType(v.GCVlasnici.DataSource, DataTable).Rows.Add("K1", Today, "Kupac d.o.o.")
            CType(v.GCVozaci.DataSource, DataTable).Rows.Add("Marko Maric", "", "", "", "")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(v.btnPrintaj)))
            v.Close()
            Dim napusti = Sub(c As Control) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
            Dim n = Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, f.btnSV_VelNalozi)
            UDijalogu(Of SVNaloziZag)(Sub() Klik(n.btnNoviNalog),
                                     Sub(d)
                                         d.txtVozilo.Text = "SA-123-BC"
                                         napusti(d.txtVozilo)
                                         d.txtServiser.Text = "S1"
                                         napusti(d.txtServiser)
                                         Klik(d.btnSnimi)
                                     End Sub)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso n.btnNovaStavka.Enabled))
            Dim jamstvo As New Date(2027, 6, 30)
            Assert.Equal(0, UDijalogu(Of SVNaloziSta)(Sub() Klik(n.btnNovaStavka),
                                                     Sub(d)
                                                         d.txtSifra.Text = "D1"
                                                         d.ceKolicina.EditValue = 2D
                                                         d.deDatumJamstva.EditValue = jamstvo
                                                         Klik(d.btnSnimi)
                                                     End Sub))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1))
            n.GVSta.FocusedRowHandle = 0
            Dim id = CInt(n.GVSta.GetDataRow(0)("SES_ID"))
            Assert.Equal(0, UDijalogu(Of SVNaloziSta)(Sub() Klik(n.btnIzmijeniStavku),
                                                     Sub(d)
                                                         d.txtSerBr.Text = "SN-1"
                                                         Klik(d.btnSnimi)
                                                     End Sub))
            Dim red = classServisiVozila.Nalozi_LoadSta(id).Tables(0).Rows(0)
            Assert.Equal("SN-1", CStr(red("SES_SERBR")))
            Assert.False(IsDBNull(red("SES_DATUMJAMSTVA")))
            Assert.Equal(jamstvo, CDate(red("SES_DATUMJAMSTVA")).Date)
            n.Close()
        End Using
    End Sub

    ' A work order's header with its DIZ box cleared is not saved: a message names the field and the dialog stays open;
    ' with a whole number in the box it saves.
    <Fact>
    Public Sub SVNaloziZagWarnsOfAnEmptyDizAndSavesWithAWholeNumber()
        Using f = Glavna()
            Dim v = Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            Klik(v.btnNovi)
            v.txtSasija.Text = "WVWZZZ1KZ"
            v.txtBoja.Text = "Crna"
            v.cboMarka.EditValue = 1
            v.cboOblik.EditValue = 1
            v.cboVrsta.EditValue = 1
            CType(v.GCTablice.DataSource, DataTable).Rows.Add("SA-123-BC", Today)
            CType(v.GCVlasnici.DataSource, DataTable).Rows.Add("K1", Today, "Kupac d.o.o.")
            CType(v.GCVozaci.DataSource, DataTable).Rows.Add("Marko Maric", "", "", "", "")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(v.btnPrintaj)))
            v.Close()
            Dim napusti = Sub(c As Control) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
            Dim n = Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, f.btnSV_VelNalozi)
            Dim otvoren = False
            Dim poruke = UDijalogu(Of SVNaloziZag)(Sub() Klik(n.btnNoviNalog),
                                                  Sub(d)
                                                      d.txtVozilo.Text = "SA-123-BC"
                                                      napusti(d.txtVozilo)
                                                      d.txtServiser.Text = "S1"
                                                      napusti(d.txtServiser)
                                                      d.txtDiz.Text = ""
                                                      Klik(d.btnSnimi)
                                                      otvoren = d.Visible
                                                      d.txtDiz.Text = "2"
                                                      Klik(d.btnSnimi)
                                                  End Sub)
            Assert.Equal(1, poruke)
            Assert.True(otvoren)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            n.Close()
        End Using
    End Sub

    ' A work order's line kept without a kind of service (SES_VRSTASERVISAID empty) lists, as SVNaloziForm shows the
    ' order's lines, with the name of kind 0 and no message.
    <Fact>
    Public Sub SVNaloziLineWithoutAKindOfServiceListsWithKindZerosName()
        Dim t As New DataTable("DT")
        For Each k In {"SES_ID", "SEZ_ID", "SES_VRSTASERVISAID"}
            t.Columns.Add(k, GetType(Integer))
        Next
        t.Columns.Add("SES_SIFRA")
        t.Rows.Add(-1, 7, DBNull.Value, "D1")
        Dim ds As New DataSet("DS")
        ds.Tables.Add(t)
        classServisiVozila.Nalozi_SaveSta(-1, ds)
        Dim stavke As DataSet = Nothing
        Assert.Equal(0, ZatvoriPoruke(Sub() stavke = classServisiVozila.Nalozi_PopulateGrid_Sta(7)))
        Assert.Equal(modPomocneFunkcije.LR(2982), CStr(stavke.Tables(0).Rows(0)("VRSTASERVISA")))
    End Sub

End Class
