Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the vehicle service (SV), construction (BUILD) and real estate (REAL) pages and the service work orders
' of the VP/PRO pages not run before: the main window started as after sign-in, the page's licence flag given by the
' test, the ribbon click of MainForm opens the screen (its Load raised, as a shown main window raises it), the screen
' takes two items and once a mistake its code checks, and the stand-in cloud server (stubs/CloudServer, in-process on
' 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsServisTests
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
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsServisDocs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    ''' <summary>The server's data the program has no save of here: warehouses and rights, partners, articles and prices, a cost centre, the firm.</summary>
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsServis_" & Guid.NewGuid().ToString("N"))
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
    Friend Shared Function Glavna() As MainForm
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
    Friend Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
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

    ' A service work order (VP page): the header without its client is refused with a warning; with client, servicer and
    ' warehouse it saves; two lines (parts with quantities) save under it; the PRO page's command opens the same screen,
    ' whose reload reads the order and its two lines back.
    <Fact>
    Public Sub RadniNalogServisaSavesAnOrderWithTwoLinesAndWarnsOfAMissingClient()
        Using f = Glavna()
            Dim n = Pokreni(Of RadniNalogServisaForm)(f, f.rpVP, f.btnVPRNServisa)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing AndAlso n.btnNovoZaglavlje.Enabled))
            Klik(n.btnNovoZaglavlje)
            Assert.True(Upisi(n.txtServiser, "S1"))
            n.LookUpSkladistaNa.EditValue = 1S
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnSnimiZag)))
            Assert.True(Upisi(n.txtNarucilac, "K1"))
            Assert.Equal("Kupac d.o.o.", n.lbnNarucilac.Text)
            n.txtOznaka.Text = "SA-123-BC"
            Klik(n.btnSnimiZag)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso CInt(n.GVZag.GetFocusedRowCellValue(n.colRMZ_ID)) > 0))
            Klik(n.btnNovaStavka)
            For Each s In {({"D1", 1D}), ({"D2", 4.5D})}
                Assert.True(Upisi(n.txtSifra, s(0)))
                n.ceKolicina.EditValue = s(1)
                Klik(n.btnSnimiSta)
            Next
            Klik(n.btnOtkaziSta)
            Assert.True(SacekajDok(Function() Redovi(n.GVSta).All(Function(r) CInt(r("RMS_ID")) > 0)))
            n.Close()
            n = Pokreni(Of RadniNalogServisaForm)(f, f.rpPRO, f.btnPRORNServisa)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.Equal("K1", CStr(n.GVZag.GetFocusedRowCellValue(n.colRMZ_PARTNER)))
            Assert.Equal("S1", CStr(n.GVZag.GetFocusedRowCellValue(n.colRMZ_PRIMALAC)))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            Dim stavke = Redovi(n.GVSta).ToDictionary(Function(r) CStr(r("RMS_SIFRA")), Function(r) CDec(r("RMS_IZLAZ")))
            Assert.Equal(4.5D, stavke("D2"))
            Assert.Equal(1D, stavke("D1"))
            n.Close()
        End Using
    End Sub

    ' A construction offer (BUILD page) in the production warehouse the tree opens on: one without a partner is refused
    ' with a warning; two with partner and name save, each with the number the screen offers (the second one after the
    ' first); a new screen's reload lists both with their partners.
    <Fact>
    Public Sub BuildPonudeSavesTwoOffersAndWarnsOfAMissingPartner()
        Using f = Glavna()
            Dim p = Pokreni(Of BuildPonudeForm)(f, f.rpBuild, f.buildPonude)
            Assert.Equal(3, CInt(p.TLV.FocusedNode.GetValue(p.tlvSKL_KONTO)))
            For Each par In {({"Stambena zgrada A", "K1"}), ({"Poslovni objekt B", "K2"}), ({"Garaza", ""})}
                Klik(p.btnNovoZaglavlje)
                Assert.True(p.pnlZag.Visible)
                p.txtNaziv.Text = par(0)
                Assert.True(Upisi(p.txtPartner, par(1)))
                Assert.Equal(If(par(1) = "", 1, 0), ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
                If par(1) = "" Then Klik(p.btnOtkaziZag)
            Next
            Assert.Equal(2, p.GVZag.RowCount)
            p.Close()
            p = Pokreni(Of BuildPonudeForm)(f, f.rpBuild, f.buildPonude)
            Dim ponude = Redovi(p.GVZag)
            Assert.Equal({"000001|Stambena zgrada A", "000002|Poslovni objekt B"}, ponude.Select(Function(r) CStr(r("PON_BROJ")) & "|" & CStr(r("PON_NAZIV"))).OrderBy(Function(x) x))
            Assert.Equal("K2", CStr(ponude.Single(Function(r) CStr(r("PON_NAZIV")) = "Poslovni objekt B")("PON_PARTNER")))
            Assert.Equal(2, ponude.Select(Function(r) CInt(r("PON_ID"))).Distinct().Count())
            p.Close()
        End Using
    End Sub

    ''' <summary>A property (real estate object) saved through its own screen on the REAL page.</summary>
    Friend Shared Sub RealObjekat(ByVal f As MainForm, ByVal id As String, ByVal naziv As String)
        Dim o = Otvori(Of RealObjektiForm)(f, f.rpREAL, f.realObjekti)
        Klik(o.btnNovi)
        o.txtID.Text = id
        o.txtNaziv.Text = naziv
        o.cboSkladiste.EditValue = 2
        Klik(o.btnPrintaj)
        o.Close()
    End Sub

    ' A lease contract (REAL page) of a property: one without its tenant is refused with a warning; two with tenant,
    ' kind of business, billing and status save; a new screen's reload lists the property's two contracts with their
    ' tenants, and none under another property.
    <Fact>
    Public Sub RealUgovoriSavesTwoContractsOfAPropertyAndWarnsOfAMissingTenant()
        Using f = Glavna()
            RealObjekat(f, "1", "Poslovni centar")
            RealObjekat(f, "2", "Stambena zgrada")
            Dim v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, f.realVrsteDjelatnosti)
            Klik(v.btnNovi)
            CType(v.GCUredi.DataSource, DataTable).Rows(0)(1) = "Trgovina"
            Klik(v.btnSnimi)
            v.Close()
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            u.GWObjekti.FocusedRowHandle = Redovi(u.GWObjekti).FindIndex(Function(r) CStr(r("OB_ID")) = "1")
            Dim djelatnost = CType(u.cboVrstaDjelatnosti.Properties.DataSource, DataTable).Rows(0)("VD_ID")
            Dim otvoren = False
            For Each par In {({"U-1", "K1"}), ({"U-2", ""}), ({"U-2", "K2"})}
                ' A refused contract stays open for its missing field.
                If Not otvoren Then Klik(u.btnNovi)
                u.txtBroj.Text = par(0)
                u.deDatum.EditValue = Today
                u.deDatumPocetka.EditValue = Today
                u.txtPartner.Text = par(1)
                GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(u.txtPartner, New Object() {EventArgs.Empty})
                u.cboVrstaDjelatnosti.EditValue = djelatnost
                u.cboVrstaFakturisanja.EditValue = 0S
                u.cboStatus.EditValue = 1S
                Assert.Equal(If(par(1) = "", 1, 0), ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
                otvoren = par(1) = ""
            Next
            u.Close()
            u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            u.GWObjekti.FocusedRowHandle = Redovi(u.GWObjekti).FindIndex(Function(r) CStr(r("OB_ID")) = "1")
            Dim ugovori = Redovi(u.GView)
            Assert.Equal({"U-1", "U-2"}, ugovori.Select(Function(r) CStr(r("UG_BROJUGOVORA"))).OrderBy(Function(x) x))
            Assert.Equal("K2", CStr(ugovori.Single(Function(r) CStr(r("UG_BROJUGOVORA")) = "U-2")("UG_ZAKUPACID")))
            u.GWObjekti.FocusedRowHandle = Redovi(u.GWObjekti).FindIndex(Function(r) CStr(r("OB_ID")) = "2")
            Assert.Equal(0, u.GView.RowCount)
            u.Close()
        End Using
    End Sub

    ' The Eurostat (price index) entries of lease contracts (REAL page): two contracts saved through their screen; an
    ' entry of a date and amount saved for both selected contracts; each contract's entries show it, and a second entry
    ' saved for the focused one alone shows under it only.
    <Fact>
    Public Sub RealEurostatSavesAnIndexEntryForEachSelectedContract()
        Using f = Glavna()
            RealObjekat(f, "1", "Poslovni centar")
            Dim v = Otvori(Of VrstaDjelatnostiForm)(f, f.rpREAL, f.realVrsteDjelatnosti)
            Klik(v.btnNovi)
            CType(v.GCUredi.DataSource, DataTable).Rows(0)(1) = "Trgovina"
            Klik(v.btnSnimi)
            v.Close()
            Dim u = Otvori(Of RealUgovoriForm)(f, f.rpREAL, f.realUgovori)
            For Each par In {({"U-1", "K1"}), ({"U-2", "K2"})}
                Klik(u.btnNovi)
                u.txtBroj.Text = par(0)
                u.deDatum.EditValue = Today
                u.deDatumPocetka.EditValue = Today
                u.txtPartner.Text = par(1)
                u.cboVrstaDjelatnosti.EditValue = CType(u.cboVrstaDjelatnosti.Properties.DataSource, DataTable).Rows(0)("VD_ID")
                u.cboVrstaFakturisanja.EditValue = 0S
                u.cboStatus.EditValue = 1S
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(u.btnPrintaj)))
            Next
            u.Close()
            Dim e = Otvori(Of RealEurostatForm)(f, f.rpREAL, f.realEurostat)
            Dim ugovori = Redovi(e.GVUgovori)
            Assert.Equal({"U-1", "U-2"}, ugovori.Select(Function(r) CStr(r("UG_BROJUGOVORA"))).OrderBy(Function(x) x))
            Dim naUgovor = Sub(broj As String) e.GVUgovori.FocusedRowHandle = ugovori.FindIndex(Function(r) CStr(r("UG_BROJUGOVORA")) = broj)
            naUgovor("U-1")
            e.GVUgovori.SelectAll()
            e.deDatum.EditValue = New Date(Today.Year, 1, 1)
            e.seIznos.EditValue = 2.5D
            Assert.Equal(2, e.Snimi())
            e.GVUgovori.ClearSelection()
            e.GVUgovori.SelectRow(e.GVUgovori.FocusedRowHandle)
            e.seIznos.EditValue = 3.1D
            Klik(e.btnSnimi)
            Assert.Equal({2.5D, 3.1D}, Redovi(e.GView).Select(Function(r) CDec(r("EU_IZNOS"))).OrderBy(Function(x) x))
            naUgovor("U-2")
            Assert.Equal(2.5D, CDec(Redovi(e.GView).Single()("EU_IZNOS")))
            e.Close()
        End Using
    End Sub

    ' A construction norm's materials and machines (BUILD page, norms): norm 0301 of work type 03 and a second one; a
    ' material without its code is refused with a warning; two materials and a machine save under 0301; a new screen's
    ' reload shows them under 0301 and none under 0302.
    <Fact>
    Public Sub BuildNormeSavesTheMaterialsAndMachinesOfANorm()
        Using f = Glavna()
            Dim n As BuildNormeForm = Nothing
            Assert.Equal(0, ZatvoriPoruke(Sub() n = Pokreni(Of BuildNormeForm)(f, f.rpBuild, f.buildNormativi)))
            Dim naVrstu = Sub(id As String) n.GVVrste.FocusedRowHandle = Redovi(n.GVVrste).FindIndex(Function(r) CStr(r("VR_ID")) = id)
            Dim naNormu = Sub(id As String) n.GVNorme.FocusedRowHandle = Redovi(n.GVNorme).FindIndex(Function(r) CStr(r("NOR_ID")) = id)
            Dim napusti = Sub(c As Control) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
            naVrstu("03")
            For Each par In {({"0301", "Iskop zemlje"}), ({"0302", "Nasipanje sljunka"})}
                Klik(n.btnNewNorma)
                n.txtNormaSifra.Text = par(0)
                n.txtNormaOpis.Text = par(1)
                n.txtNormaJM.Text = "m3"
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSaveNorma)))
            Next
            naNormu("0301")
            Klik(n.btnNewMaterijal)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnSaveMat)))
            For Each par In {({"M01", 1.2D}), ({"M02", 0.05D})}
                Klik(n.btnNewMaterijal)
                n.txtMat.Text = par(0)
                napusti(n.txtMat)
                n.ceNormativ.EditValue = par(1)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSaveMat)))
            Next
            Klik(n.btnNewMas)
            n.txtMas.Text = "B1"
            napusti(n.txtMas)
            n.ceNormativMas.EditValue = 0.1D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSaveMas)))
            n.Close()
            Assert.Equal(0, ZatvoriPoruke(Sub() n = Pokreni(Of BuildNormeForm)(f, f.rpBuild, f.buildNormativi)))
            naVrstu("03")
            naNormu("0301")
            Dim materijali = Redovi(n.GVMaterijal)
            Assert.Equal({"M01", "M02"}, materijali.Select(Function(r) CStr(r("MAT_ID"))).OrderBy(Function(x) x))
            Assert.Equal("Cement", CStr(materijali.Single(Function(r) CStr(r("MAT_ID")) = "M01")("MAT_NAZIV")))
            Assert.Equal(0.05D, CDec(materijali.Single(Function(r) CStr(r("MAT_ID")) = "M02")("NM_NORMATIV")))
            Assert.Equal("B1", CStr(Redovi(n.GVMas).Single()("MAS_ID")))
            naNormu("0302")
            Assert.Equal(0, n.GVMaterijal.RowCount)
            Assert.Equal(0, n.GVMas.RowCount)
            n.Close()
        End Using
    End Sub

    ' The service's vehicles (SV page): a vehicle without its chassis number is refused with a warning; two vehicles with
    ' model, body, kind and a plate save; a new screen's list shows each with its model and plate, and the edit of one
    ' loads its plate back.
    <Fact>
    Public Sub SVVozilaSavesTwoVehiclesWithTheirPlatesAndWarnsOfAMissingChassis()
        Using f = Glavna()
            Dim v = Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            For Each par In {({"", "Siva", "", "1"}), ({"WVWZZZ1KZ", "Crna", "SA-123-BC", "1"}), ({"TMBJJ7NE", "Bijela", "E12-K-345", "2"})}
                If Not v.PNL.Visible Then Klik(v.btnNovi)
                v.txtSasija.Text = par(0)
                v.txtBoja.Text = par(1)
                v.cboMarka.EditValue = CInt(par(3))
                v.cboOblik.EditValue = CInt(par(3))
                v.cboVrsta.EditValue = 1
                v.txtGodina.Text = "2019"
                v.txtKubikaza.Text = "1598"
                v.txtSnaga.Text = "85"
                If par(2) <> "" Then CType(v.GCTablice.DataSource, DataTable).Rows.Add(par(2), Today)
                Assert.Equal(If(par(0) = "", 1, 0), ZatvoriPoruke(Sub() Klik(v.btnPrintaj)))
            Next
            Assert.False(v.PNL.Visible)
            v.Close()
            v = Pokreni(Of SVVozila)(f, f.rpSERVISI, f.btnSV_Vozila)
            Dim vozila = Redovi(v.GView)
            Assert.Equal({"TMBJJ7NE", "WVWZZZ1KZ"}, vozila.Select(Function(r) CStr(r("AUT_SASIJA"))).OrderBy(Function(x) x))
            Dim skoda = vozila.Single(Function(r) CStr(r("AUT_SASIJA")) = "TMBJJ7NE")
            Assert.Equal({"E12-K-345", "Skoda Octavia Octavia RS", "Karavan"}, {CStr(skoda("TREN_TABLICA")), CStr(skoda("MODEL")), CStr(skoda("OBLIK"))})
            v.GView.FocusedRowHandle = vozila.IndexOf(skoda)
            Klik(v.btnIzmjeni)
            Assert.Equal("Bijela", v.txtBoja.Text)
            Assert.Equal("E12-K-345", CStr(CType(v.GCTablice.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()("TA_BROJTABLICE")))
            Klik(v.btnIzlaz)
            v.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Drives the modal dialog of type T that the call opens (radnja gets it, on a timer's tick); another modal window (a
    ''' message, a picker) is closed by a second timer and counted. A failure inside radnja closes the dialog and is raised after.
    ''' </summary>
    Friend Shared Function UDijalogu(Of T As Form)(ByVal poziv As Action, ByVal radnja As Action(Of T)) As Integer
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

    ' Work orders of the vehicle service (SV page, large and small orders: one screen, MyVS 1 / 2): a vehicle with its
    ' plate, owner K1 and driver saved through its screen; a header found by the plate (which brings the customer and
    ' driver) is refused without its driver, then saved with it; each list shows only its own kind's order, naming the
    ' customer and the vehicle, and the header's edit loads it back.
    <Fact>
    Public Sub SVNaloziSaveAnOrderOfEachKindForAVehicleFoundByItsPlate()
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
            For Each par In {Tuple.Create(f.btnSV_VelNalozi, 1S, "Mali servis"), Tuple.Create(f.btnSV_MalNalozi, 2S, "Zamjena guma")}
                Dim n = Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, par.Item1)
                Assert.Equal(par.Item2, n.MyVS)
                Assert.Equal(0, n.GVZag.RowCount)
                Dim poruke = UDijalogu(Of SVNaloziZag)(Sub() Klik(n.btnNoviNalog),
                                                      Sub(d)
                                                          Assert.Equal("1/" & Today.Year, d.txtBroj.Text)
                                                          d.txtVozilo.Text = "SA-123-BC"
                                                          napusti(d.txtVozilo)
                                                          Assert.Equal("K1", d.txtKupac.Text)
                                                          Assert.Equal("Marko Maric", d.txtVozac.Text)
                                                          d.txtServiser.Text = "S1"
                                                          napusti(d.txtServiser)
                                                          d.txtNapomena.Text = par.Item3
                                                          d.txtVozac.Text = ""
                                                          Klik(d.btnSnimi)
                                                          d.txtVozac.Text = "Marko Maric"
                                                          Klik(d.btnSnimi)
                                                      End Sub)
                Assert.Equal(1, poruke)
                Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
                n.Close()
            Next
            For Each par In {Tuple.Create(f.btnSV_VelNalozi, "Mali servis"), Tuple.Create(f.btnSV_MalNalozi, "Zamjena guma")}
                Dim n = Pokreni(Of SVNaloziForm)(f, f.rpSERVISI, par.Item1)
                Dim nalog = Redovi(n.GVZag).Single()
                Assert.Equal({"Kupac d.o.o.", "Volkswagen Golf Golf 8 SA-123-BC", "Serviser Marko"}, {CStr(nalog("KUPAC")), CStr(nalog("AUTO")), CStr(nalog("SERVISER"))})
                UDijalogu(Of SVNaloziZag)(Sub() Klik(n.btnIzmijeniNalog),
                                         Sub(d)
                                             Assert.Equal(par.Item2, d.txtNapomena.Text)
                                             Assert.Equal("K1", d.txtKupac.Text)
                                             d.Close()
                                         End Sub)
                n.Close()
            Next
        End Using
    End Sub

    ' A service work order's "new issue slip" button while the program works offline: no number is to be had, so the
    ' field stays empty instead of showing "000001" as if the server had given it.
    <Fact>
    Public Sub RadniNalogServisaOffersNoSlipNumberOffline()
        Using f = Glavna()
            Dim n = Pokreni(Of RadniNalogServisaForm)(f, f.rpVP, f.btnVPRNServisa)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing AndAlso n.btnNovoZaglavlje.Enabled))
            Klik(n.btnNovoZaglavlje)
            n.LookUpSkladistaNa.EditValue = 1S
            gOnlineOffLine = 0
            Try
                Klik(n.btnNovaIzdatnica)
            Finally
                gOnlineOffLine = 1
            End Try
            Assert.Equal("", n.txtBrojIzdatnice.Text)
            n.Close()
        End Using
    End Sub

End Class
