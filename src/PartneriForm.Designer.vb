Partial Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.CardView = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.crdP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdDrzavaPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKIF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_USISTEMUPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PIB_LK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ISZABRANJENEFAKTURE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_DOGOVORENIDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_GRADID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_WEB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_SUD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BANKARACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BANKANAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BANKA2RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BANKA2NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DRUGVAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DIREKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ZANIMANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_STRUCNASPREMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_RADNOMJESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ODJEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DATROD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ZDRBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MJESTOISPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TEKUCI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_KOEFPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MR_GOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MR_KOEF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MR_AZUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_OTISAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_WEB_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DOSAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PIB_LK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DODATNIKOEF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_USISTEMUPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PDVKnjiga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PDVKnjigaKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_IsVlasnik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LICNI_KOEF_ODBITKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_IsZabranjeneFakture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_CentralaKupca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCentralaKupca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DOGOVORENIDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MAKSIMALNIDUG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DOGOVORENAKAMATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDrzavaPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BENEFICIRANISTAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_SPOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BROJDJECE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BRACNOSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BENEFICIRANISTEPEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BENEFICIRANISIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BROJISPORUKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_RACUNISPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MAXDUGTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_KANTON = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDrzavaIme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_SATIRADA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_POVRSINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LATITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LONGITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BROJDATUMUGOVORA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_RADVRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PROBNIVRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.pnl = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceZaposleni = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpGrad = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtZIP = New DevExpress.XtraEditors.TextEdit()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.txtAdresa = New DevExpress.XtraEditors.TextEdit()
        Me.cePravno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceFizicko = New DevExpress.XtraEditors.CheckEdit()
        Me.txtJIB = New DevExpress.XtraEditors.TextEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.btnPromjenaSifre = New DevExpress.XtraEditors.SimpleButton()
        Me.ceLongitude = New DevExpress.XtraEditors.CalcEdit()
        Me.ceLatitude = New DevExpress.XtraEditors.CalcEdit()
        Me.cePovrsinaObjekta = New DevExpress.XtraEditors.CalcEdit()
        Me.txtBarKodPartnera = New DevExpress.XtraEditors.TextEdit()
        Me.txtRang = New DevExpress.XtraEditors.TextEdit()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.txtUpozorenje = New DevExpress.XtraEditors.TextEdit()
        Me.txtWebPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpWebPartner = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtSud = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontakt = New DevExpress.XtraEditors.TextEdit()
        Me.txtDirektor = New DevExpress.XtraEditors.TextEdit()
        Me.txtWeb = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobitel = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefon = New DevExpress.XtraEditors.TextEdit()
        Me.deDatumRodjenja = New DevExpress.XtraEditors.DateEdit()
        Me.lblObjasnjenjeMaxDugText = New DevExpress.XtraEditors.LabelControl()
        Me.deMaxDugVrijediOd = New DevExpress.XtraEditors.DateEdit()
        Me.cboVrstaMaxDuga = New DevExpress.XtraEditors.LookUpEdit()
        Me.MRURacunPosiljaoca = New DevExpress.XtraEditors.MRUEdit()
        Me.txtBrojBesplatnihIsporuka = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtPIB = New DevExpress.XtraEditors.TextEdit()
        Me.ceKamata = New DevExpress.XtraEditors.CalcEdit()
        Me.seUgovoreniDPO = New DevExpress.XtraEditors.SpinEdit()
        Me.ceMaksimalniDug = New DevExpress.XtraEditors.CalcEdit()
        Me.txtDrugaValuta = New DevExpress.XtraEditors.TextEdit()
        Me.txtCentralaKupca = New DevExpress.XtraEditors.TextEdit()
        Me.ceZabraniFakturisanje = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpKUF = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpKIF = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtBanka2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtRacun1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtRacun2 = New DevExpress.XtraEditors.TextEdit()
        Me.MRUTipPartnera = New DevExpress.XtraEditors.MRUEdit()
        Me.MRUBanka1 = New DevExpress.XtraEditors.MRUEdit()
        Me.ceUPDVSistemu = New DevExpress.XtraEditors.CheckEdit()
        Me.GCDocs = New DevExpress.XtraGrid.GridControl()
        Me.cmdDoc = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmd_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmd_View = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmd_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVDocs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cpd_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cpd_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cpd_VELICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDrugiPodaci = New DevExpress.XtraEditors.TextEdit()
        Me.txtRazlogPrestanka = New DevExpress.XtraEditors.TextEdit()
        Me.txtMirovanjeStaza = New DevExpress.XtraEditors.TextEdit()
        Me.txtRadnoVrijeme = New DevExpress.XtraEditors.TextEdit()
        Me.txtNaznaka2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtNaznaka1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtRadInostranstvo = New DevExpress.XtraEditors.TextEdit()
        Me.txtProbniVrijeme = New DevExpress.XtraEditors.TextEdit()
        Me.txtRadVrsta = New DevExpress.XtraEditors.TextEdit()
        Me.txtBrojDatumUgovoraP = New DevExpress.XtraEditors.TextEdit()
        Me.txtBrojDatumUgovora = New DevExpress.XtraEditors.TextEdit()
        Me.txtMjestoRodjenja = New DevExpress.XtraEditors.TextEdit()
        Me.txtBrojDjece = New DevExpress.XtraEditors.TextEdit()
        Me.deDatumDolaska = New DevExpress.XtraEditors.DateEdit()
        Me.deDatumOdlaska = New DevExpress.XtraEditors.DateEdit()
        Me.MRUZanimanje = New DevExpress.XtraEditors.MRUEdit()
        Me.MRUStrucnaSprema = New DevExpress.XtraEditors.MRUEdit()
        Me.txtRadnoMjesto = New DevExpress.XtraEditors.MRUEdit()
        Me.MRUSpol = New DevExpress.XtraEditors.MRUEdit()
        Me.MRUBracnoStanje = New DevExpress.XtraEditors.MRUEdit()
        Me.txtDozvolaBoravka = New DevExpress.XtraEditors.TextEdit()
        Me.txtRanijiStaz = New DevExpress.XtraEditors.TextEdit()
        Me.txtPIORanijiStaz = New DevExpress.XtraEditors.TextEdit()
        Me.ceSatiRada = New DevExpress.XtraEditors.CalcEdit()
        Me.ceBeneficiraniStepen = New DevExpress.XtraEditors.CalcEdit()
        Me.txtBeneficiraniSifra = New DevExpress.XtraEditors.TextEdit()
        Me.ceBeneficiraniStaz = New DevExpress.XtraEditors.CheckEdit()
        Me.CEVlasnik = New DevExpress.XtraEditors.CheckEdit()
        Me.txtTekuciRacun = New DevExpress.XtraEditors.TextEdit()
        Me.txtZdravstveniBroj = New DevExpress.XtraEditors.TextEdit()
        Me.dePromjenaGodinaStaza = New DevExpress.XtraEditors.DateEdit()
        Me.ceKoeficijent = New DevExpress.XtraEditors.CalcEdit()
        Me.ceDodatniKoeficijent = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKoeficijentLicnogOdbitka = New DevExpress.XtraEditors.CalcEdit()
        Me.ceGodineStaza = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKoeficijentMinulog = New DevExpress.XtraEditors.CalcEdit()
        Me.txtOdjel = New DevExpress.XtraEditors.MRUEdit()
        Me.txtMjestoIsplate = New DevExpress.XtraEditors.MRUEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblSifra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblJIB = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNaziv = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutFinansije = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblBanka1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRacun1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBanka2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRacun2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKIF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCentralaKupca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKamata = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUgovoreniDPO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ZabraniFakturisanje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.UPDVSistemu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTipPartnera = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPib_lk = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRacunPosiljaoca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMaxDugVrijediOd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVrstaMaxDuga = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDrugaValuta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblObrJed = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMaksimalniDug = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBrojBesplatnihIsporuka = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblObjasnjenjeMaxDugVrijediOd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutKontakti = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblTelefon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMobitel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWeb = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWebPartner = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWebPassword = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontakt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNapomena = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDirektor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSud = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRang = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDatumRodjenja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBarKodPartnera = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPovrsinaObjekta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUpozorenje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLatitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutPlate = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblZdravstveniBroj = New DevExpress.XtraLayout.LayoutControlItem()
        Me.VlasnikDA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGodineStaza = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblkoefLicnogodbitka = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBeneficiraniStaz = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBeneficiraniSifra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBeneficiraniStepen = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMjestoIsplate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKoeficijent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSatiRada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTekuciRacun = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblOdjel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDodatniKoeficijent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKoeficijentMinulog = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPromjenaGodinaStaza = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutEvidencija = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblStrucnaSprema = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblZanimanje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRadnoMjesto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSpol = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDatumDolaska = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDatumOdlaska = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMjestoRodjenja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBrojDjece = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBracnoStanje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDozvolaBoravka = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBrojDatumUgovora = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBrojDatumUgovoraP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRadVrsta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblProbniVrijeme = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRadInostranstvo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNaznaka1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNaznaka2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRadnoVrijeme = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMirovanjeStaza = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRanijiStaz = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPIORanijiStaz = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRazlogPrestanka = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDrugiPodaci = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutDokumentacija = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCParDocs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.lblZIP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PartneriZaposleni = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.PartneriFizickaLica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PartneriPravnaLica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGrad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAdresa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.cmdPromjenaSifre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.Aktivno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKoeficijentMinulogA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.lblCount = New System.Windows.Forms.Label()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZaposleni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePravno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceFizicko.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLongitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLatitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePovrsinaObjekta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarKodPartnera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpozorenje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpWebPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontakt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobitel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumRodjenja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumRodjenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMaxDugVrijediOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMaxDugVrijediOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaMaxDuga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRURacunPosiljaoca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojBesplatnihIsporuka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKamata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seUgovoreniDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMaksimalniDug.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDrugaValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCentralaKupca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZabraniFakturisanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUTipPartnera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUBanka1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUPDVSistemu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmdDoc.SuspendLayout()
        CType(Me.GVDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDrugiPodaci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazlogPrestanka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMirovanjeStaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRadnoVrijeme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaznaka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaznaka1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRadInostranstvo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProbniVrijeme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRadVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDatumUgovoraP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDatumUgovora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMjestoRodjenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDjece.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDolaska.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDolaska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOdlaska.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOdlaska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUZanimanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUStrucnaSprema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRadnoMjesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUSpol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUBracnoStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDozvolaBoravka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRanijiStaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIORanijiStaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSatiRada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBeneficiraniStepen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeneficiraniSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBeneficiraniStaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEVlasnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekuciRacun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZdravstveniBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePromjenaGodinaStaza.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePromjenaGodinaStaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoeficijent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDodatniKoeficijent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoeficijentLicnogOdbitka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGodineStaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoeficijentMinulog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOdjel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMjestoIsplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutFinansije, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBanka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRacun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBanka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRacun2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCentralaKupca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKamata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUgovoreniDPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZabraniFakturisanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UPDVSistemu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPib_lk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRacunPosiljaoca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxDugVrijediOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVrstaMaxDuga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDrugaValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaksimalniDug, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBrojBesplatnihIsporuka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblObjasnjenjeMaxDugVrijediOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTelefon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMobitel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWebPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWebPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNapomena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDirektor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDatumRodjenja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarKodPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPovrsinaObjekta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUpozorenje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLatitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutPlate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZdravstveniBroj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VlasnikDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGodineStaza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblkoefLicnogodbitka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBeneficiraniStaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBeneficiraniSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBeneficiraniStepen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMjestoIsplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoeficijent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSatiRada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekuciRacun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOdjel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDodatniKoeficijent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoeficijentMinulog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPromjenaGodinaStaza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutEvidencija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStrucnaSprema, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZanimanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRadnoMjesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDatumDolaska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDatumOdlaska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMjestoRodjenja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBrojDjece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBracnoStanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDozvolaBoravka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBrojDatumUgovora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBrojDatumUgovoraP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRadVrsta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProbniVrijeme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRadInostranstvo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaznaka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaznaka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRadnoVrijeme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMirovanjeStaza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRanijiStaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPIORanijiStaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRazlogPrestanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDrugiPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutDokumentacija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCParDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriZaposleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriFizickaLica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriPravnaLica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdPromjenaSifre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aktivno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoeficijentMinulogA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CardView
        '
        Me.CardView.CardCaptionFormat = "{2}"
        Me.CardView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.crdP_SIFRA, Me.crdP_NAZIV, Me.crdG_GRADIME, Me.crdP_TEL, Me.crdP_FAX, Me.crdP_MOB, Me.crdP_TIP, Me.crdP_TIPNAZIV, Me.crdP_TIPPARTNERA, Me.crdDrzavaPartnera, Me.crdP_PDVKNJIGAKIF, Me.crdP_PDVKNJIGAKUF, Me.crdP_USISTEMUPDV, Me.crdP_UPOZORENJE, Me.crdP_ULICA, Me.crdP_ZIP, Me.crdP_PIB_LK, Me.crdP_JIB, Me.crdP_ISZABRANJENEFAKTURE, Me.crdP_DOGOVORENIDPO})
        Me.CardView.GridControl = Me.GCC
        Me.CardView.Name = "CardView"
        Me.CardView.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView.OptionsBehavior.Editable = False
        Me.CardView.OptionsBehavior.FieldAutoHeight = True
        Me.CardView.OptionsView.ShowCardExpandButton = False
        Me.CardView.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'crdP_SIFRA
        '
        Me.crdP_SIFRA.FieldName = "P_SIFRA"
        Me.crdP_SIFRA.Name = "crdP_SIFRA"
        Me.crdP_SIFRA.OptionsColumn.AllowEdit = False
        Me.crdP_SIFRA.OptionsColumn.AllowFocus = False
        Me.crdP_SIFRA.Visible = True
        Me.crdP_SIFRA.VisibleIndex = 0
        '
        'crdP_NAZIV
        '
        Me.crdP_NAZIV.FieldName = "P_NAZIV"
        Me.crdP_NAZIV.Name = "crdP_NAZIV"
        Me.crdP_NAZIV.OptionsColumn.AllowEdit = False
        Me.crdP_NAZIV.OptionsColumn.AllowFocus = False
        Me.crdP_NAZIV.Visible = True
        Me.crdP_NAZIV.VisibleIndex = 1
        '
        'crdG_GRADIME
        '
        Me.crdG_GRADIME.FieldName = "G_GRADIME"
        Me.crdG_GRADIME.Name = "crdG_GRADIME"
        Me.crdG_GRADIME.OptionsColumn.AllowEdit = False
        Me.crdG_GRADIME.OptionsColumn.AllowFocus = False
        Me.crdG_GRADIME.Visible = True
        Me.crdG_GRADIME.VisibleIndex = 2
        '
        'crdP_TEL
        '
        Me.crdP_TEL.FieldName = "P_TEL"
        Me.crdP_TEL.Name = "crdP_TEL"
        Me.crdP_TEL.OptionsColumn.AllowEdit = False
        Me.crdP_TEL.OptionsColumn.AllowFocus = False
        Me.crdP_TEL.Visible = True
        Me.crdP_TEL.VisibleIndex = 3
        '
        'crdP_FAX
        '
        Me.crdP_FAX.FieldName = "P_FAX"
        Me.crdP_FAX.Name = "crdP_FAX"
        Me.crdP_FAX.OptionsColumn.AllowEdit = False
        Me.crdP_FAX.OptionsColumn.AllowFocus = False
        Me.crdP_FAX.Visible = True
        Me.crdP_FAX.VisibleIndex = 4
        '
        'crdP_MOB
        '
        Me.crdP_MOB.FieldName = "P_MOB"
        Me.crdP_MOB.Name = "crdP_MOB"
        Me.crdP_MOB.OptionsColumn.AllowEdit = False
        Me.crdP_MOB.OptionsColumn.AllowFocus = False
        Me.crdP_MOB.Visible = True
        Me.crdP_MOB.VisibleIndex = 5
        '
        'crdP_TIP
        '
        Me.crdP_TIP.FieldName = "P_TIP"
        Me.crdP_TIP.Name = "crdP_TIP"
        Me.crdP_TIP.OptionsColumn.AllowEdit = False
        Me.crdP_TIP.OptionsColumn.AllowFocus = False
        '
        'crdP_TIPNAZIV
        '
        Me.crdP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.crdP_TIPNAZIV.Name = "crdP_TIPNAZIV"
        Me.crdP_TIPNAZIV.Visible = True
        Me.crdP_TIPNAZIV.VisibleIndex = 6
        '
        'crdP_TIPPARTNERA
        '
        Me.crdP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.Name = "crdP_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.crdP_TIPPARTNERA.Visible = True
        Me.crdP_TIPPARTNERA.VisibleIndex = 7
        '
        'crdDrzavaPartnera
        '
        Me.crdDrzavaPartnera.FieldName = "DrzavaPartnera"
        Me.crdDrzavaPartnera.Name = "crdDrzavaPartnera"
        Me.crdDrzavaPartnera.OptionsColumn.AllowEdit = False
        Me.crdDrzavaPartnera.OptionsColumn.AllowFocus = False
        Me.crdDrzavaPartnera.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKIF
        '
        Me.crdP_PDVKNJIGAKIF.FieldName = "P_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.Name = "crdP_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKUF
        '
        Me.crdP_PDVKNJIGAKUF.FieldName = "P_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.Name = "crdP_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_USISTEMUPDV
        '
        Me.crdP_USISTEMUPDV.FieldName = "P_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.Name = "crdP_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowEdit = False
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowFocus = False
        Me.crdP_USISTEMUPDV.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_UPOZORENJE
        '
        Me.crdP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.crdP_UPOZORENJE.Name = "crdP_UPOZORENJE"
        Me.crdP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.crdP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.crdP_UPOZORENJE.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ULICA
        '
        Me.crdP_ULICA.FieldName = "P_ULICA"
        Me.crdP_ULICA.Name = "crdP_ULICA"
        Me.crdP_ULICA.OptionsColumn.AllowEdit = False
        Me.crdP_ULICA.OptionsColumn.AllowFocus = False
        Me.crdP_ULICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ZIP
        '
        Me.crdP_ZIP.FieldName = "P_ZIP"
        Me.crdP_ZIP.Name = "crdP_ZIP"
        Me.crdP_ZIP.OptionsColumn.AllowEdit = False
        Me.crdP_ZIP.OptionsColumn.AllowFocus = False
        Me.crdP_ZIP.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PIB_LK
        '
        Me.crdP_PIB_LK.FieldName = "P_PIB_LK"
        Me.crdP_PIB_LK.Name = "crdP_PIB_LK"
        Me.crdP_PIB_LK.OptionsColumn.AllowEdit = False
        Me.crdP_PIB_LK.OptionsColumn.AllowFocus = False
        Me.crdP_PIB_LK.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_JIB
        '
        Me.crdP_JIB.FieldName = "P_JIB"
        Me.crdP_JIB.Name = "crdP_JIB"
        Me.crdP_JIB.OptionsColumn.AllowEdit = False
        Me.crdP_JIB.OptionsColumn.AllowFocus = False
        Me.crdP_JIB.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ISZABRANJENEFAKTURE
        '
        Me.crdP_ISZABRANJENEFAKTURE.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.Name = "crdP_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowEdit = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowFocus = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_DOGOVORENIDPO
        '
        Me.crdP_DOGOVORENIDPO.FieldName = "P_DOGOVORENIDPO"
        Me.crdP_DOGOVORENIDPO.Name = "crdP_DOGOVORENIDPO"
        Me.crdP_DOGOVORENIDPO.OptionsColumn.AllowEdit = False
        Me.crdP_DOGOVORENIDPO.OptionsColumn.AllowFocus = False
        Me.crdP_DOGOVORENIDPO.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GridLevelNode1.LevelTemplate = Me.CardView
        GridLevelNode1.RelationName = "Cards"
        Me.GCC.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GCC.Location = New System.Drawing.Point(12, 85)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(817, 596)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView, Me.CardView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_JIB, Me.colP_NAZIV, Me.colP_TIP, Me.colP_TIPNAZIV, Me.colP_ULICA, Me.colP_GRADID, Me.colG_GRADIME, Me.colP_ZIP, Me.colP_TEL, Me.colP_FAX, Me.colP_MOB, Me.colP_EMAIL, Me.colP_WEB, Me.colP_SUD, Me.colP_BANKARACUN, Me.colP_BANKANAZIV, Me.colP_BANKA2RACUN, Me.colP_BANKA2NAZIV, Me.colP_DRUGVAL, Me.colP_DIREKTOR, Me.colP_KONTAKTOSOBA, Me.colP_NAPOMENA, Me.colP_ZANIMANJE, Me.colP_STRUCNASPREMA, Me.colP_RADNOMJESTO, Me.colP_ODJEL, Me.colP_DATROD, Me.colP_ZDRBROJ, Me.colP_MJESTOISPLATE, Me.colP_TEKUCI, Me.colP_KOEFPLATE, Me.colP_MR_GOD, Me.colP_MR_KOEF, Me.colP_MR_AZUR, Me.colP_OTISAO, Me.colP_WEB_PARTNER, Me.colP_OBRJED, Me.colOJ_NAZIV, Me.colP_DOSAO, Me.colP_PIB_LK, Me.colP_DODATNIKOEF, Me.colP_USISTEMUPDV, Me.colP_PDVKnjiga, Me.colP_PDVKnjigaKUF, Me.colP_IsVlasnik, Me.colP_LICNI_KOEF_ODBITKA, Me.colP_IsZabranjeneFakture, Me.colP_TIPPARTNERA, Me.colP_CentralaKupca, Me.colCentralaKupca, Me.colP_DOGOVORENIDPO, Me.colP_MAKSIMALNIDUG, Me.colP_DOGOVORENAKAMATA, Me.colP_UPOZORENJE, Me.colP_Aktivno, Me.colDrzavaPartnera, Me.colP_BENEFICIRANISTAZ, Me.colP_SPOL, Me.colP_BROJDJECE, Me.colP_BRACNOSTANJE, Me.colP_BENEFICIRANISTEPEN, Me.colP_BENEFICIRANISIFRA, Me.colP_BROJISPORUKA, Me.colP_RANG, Me.colP_RACUNISPLATE, Me.colP_BARKOD, Me.colP_MAXDUGTIP, Me.colK_KANTON, Me.colDrzavaIme, Me.colP_SATIRADA, Me.colP_POVRSINA, Me.colP_LATITUDE, Me.colP_LONGITUDE, Me.colP_PLUKASE, Me.colP_BROJDATUMUGOVORA, Me.colP_RADVRSTA, Me.colP_PROBNIVRIJEME})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        Me.colP_SIFRA.Width = 101
        '
        'colP_JIB
        '
        Me.colP_JIB.FieldName = "P_JIB"
        Me.colP_JIB.Name = "colP_JIB"
        Me.colP_JIB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_JIB.Visible = True
        Me.colP_JIB.VisibleIndex = 1
        Me.colP_JIB.Width = 101
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 2
        Me.colP_NAZIV.Width = 100
        '
        'colP_TIP
        '
        Me.colP_TIP.FieldName = "P_TIP"
        Me.colP_TIP.Name = "colP_TIP"
        Me.colP_TIP.OptionsColumn.AllowEdit = False
        Me.colP_TIP.OptionsColumn.AllowFocus = False
        Me.colP_TIP.OptionsColumn.ShowInCustomizationForm = False
        Me.colP_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIP.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_TIP.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", "", 0)})
        '
        'colP_TIPNAZIV
        '
        Me.colP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.colP_TIPNAZIV.Name = "colP_TIPNAZIV"
        Me.colP_TIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colP_TIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIPNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_TIPNAZIV.Visible = True
        Me.colP_TIPNAZIV.VisibleIndex = 3
        Me.colP_TIPNAZIV.Width = 101
        '
        'colP_ULICA
        '
        Me.colP_ULICA.FieldName = "P_ULICA"
        Me.colP_ULICA.Name = "colP_ULICA"
        Me.colP_ULICA.OptionsColumn.AllowEdit = False
        Me.colP_ULICA.OptionsColumn.AllowFocus = False
        Me.colP_ULICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_ULICA.Visible = True
        Me.colP_ULICA.VisibleIndex = 4
        Me.colP_ULICA.Width = 101
        '
        'colP_GRADID
        '
        Me.colP_GRADID.FieldName = "P_GRADID"
        Me.colP_GRADID.Name = "colP_GRADID"
        Me.colP_GRADID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colG_GRADIME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colG_GRADIME.Visible = True
        Me.colG_GRADIME.VisibleIndex = 5
        Me.colG_GRADIME.Width = 101
        '
        'colP_ZIP
        '
        Me.colP_ZIP.FieldName = "P_ZIP"
        Me.colP_ZIP.Name = "colP_ZIP"
        Me.colP_ZIP.OptionsColumn.AllowEdit = False
        Me.colP_ZIP.OptionsColumn.AllowFocus = False
        Me.colP_ZIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_TEL
        '
        Me.colP_TEL.FieldName = "P_TEL"
        Me.colP_TEL.Name = "colP_TEL"
        Me.colP_TEL.OptionsColumn.AllowEdit = False
        Me.colP_TEL.OptionsColumn.AllowFocus = False
        Me.colP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TEL.Visible = True
        Me.colP_TEL.VisibleIndex = 6
        Me.colP_TEL.Width = 101
        '
        'colP_FAX
        '
        Me.colP_FAX.FieldName = "P_FAX"
        Me.colP_FAX.Name = "colP_FAX"
        Me.colP_FAX.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_MOB
        '
        Me.colP_MOB.FieldName = "P_MOB"
        Me.colP_MOB.Name = "colP_MOB"
        Me.colP_MOB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_EMAIL
        '
        Me.colP_EMAIL.FieldName = "P_EMAIL"
        Me.colP_EMAIL.Name = "colP_EMAIL"
        Me.colP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_WEB
        '
        Me.colP_WEB.FieldName = "P_WEB"
        Me.colP_WEB.Name = "colP_WEB"
        Me.colP_WEB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_SUD
        '
        Me.colP_SUD.FieldName = "P_SUD_RODITELJ"
        Me.colP_SUD.Name = "colP_SUD"
        Me.colP_SUD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BANKARACUN
        '
        Me.colP_BANKARACUN.FieldName = "P_BANKARACUN"
        Me.colP_BANKARACUN.Name = "colP_BANKARACUN"
        Me.colP_BANKARACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BANKANAZIV
        '
        Me.colP_BANKANAZIV.FieldName = "P_BANKANAZIV"
        Me.colP_BANKANAZIV.Name = "colP_BANKANAZIV"
        Me.colP_BANKANAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BANKA2RACUN
        '
        Me.colP_BANKA2RACUN.FieldName = "P_BANKA2RACUN"
        Me.colP_BANKA2RACUN.Name = "colP_BANKA2RACUN"
        Me.colP_BANKA2RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BANKA2NAZIV
        '
        Me.colP_BANKA2NAZIV.FieldName = "P_BANKA2NAZIV"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
