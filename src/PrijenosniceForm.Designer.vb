Partial Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrijenosniceForm))
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkladisteNaziv2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrijenosniceBarKod = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintObrazacKCV_KCMA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintKalkulacijaPrijenosnica = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintKalkulacijaPrijenosnicaBarKod = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintOtpremnicaPrijenosnicaCijene = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintOtpremnicaPrijenosnica = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintOtpremnicaBarkodovi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintOtpremnicaBarkodovi2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintLabele = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPopis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTovarniList = New DevExpress.XtraBars.BarButtonItem()
        Me.myBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisNedostajucihKolicina = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPriOdKalk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPraznjenjePolaznog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPriOdManjkova = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisRascjepPoPri = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgledForme = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportDeklaracija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZavisniTroskovi0 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZavisniTroskovi1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportKolicinskeDeklaracije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKontrolaCijena = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrijenosniceIzPomocnih = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisiMobilniCitaci = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisiRascjepPoSpecTezini = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPoRadnimNalozima = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintObrazacKCV_KCM = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFEFOUnion2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisOdIstorijeAutoSerivsa = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAutoSizeForme = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportDeklaracijaCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportKolicinskeDeklaracijeCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NewTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_KontrolaCijena = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_TKMPolazno = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_TKM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Reknjizenje = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_osvjeziNC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_FEFOUnion = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_KreirajPomDok = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_oznaka = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_TKM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_TKM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_Napomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SIFRAOSIGURANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNoviZavisni = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZavTroskovi = New DevExpress.XtraGrid.GridControl()
        Me.GVZavTroskovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_TRO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTRO_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_DOBAVLJAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_PDVKNJIGA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_OSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_PDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_KONTODOBAVLJACA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_KONTOOSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_KONTOPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZAG_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTRO_CARINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTRO_OSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_OSNOVICA_CARINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_KONTOPDVKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_KONTOCARINAKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_SPEDITERPLACA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCCijene = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrstaCijena = New DevExpress.XtraEditors.RadioGroup()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.lblKonto2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboKonto2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtKonto1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblKonto1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblRokTrajanja = New DevExpress.XtraEditors.LabelControl()
        Me.deRokTrajanja = New DevExpress.XtraEditors.DateEdit()
        Me.lblZavisni = New DevExpress.XtraEditors.LabelControl()
        Me.lblFC = New DevExpress.XtraEditors.LabelControl()
        Me.txtZavisniV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtZavisni2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFC2 = New DevExpress.XtraEditors.TextEdit()
        Me.chkKolicina = New DevExpress.XtraEditors.CheckEdit()
        Me.lblInfoVracanje = New DevExpress.XtraEditors.LabelControl()
        Me.gcStanja = New DevExpress.XtraEditors.GroupControl()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.lblNaSklad = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaSklad = New DevExpress.XtraEditors.LabelControl()
        Me.lbnTekuceStanje2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKnjigStanje2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTekuceStanje2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigStanje2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbnTekuceStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKnjigStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTekuceStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSoba = New DevExpress.XtraEditors.LabelControl()
        Me.txtSoba = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.lblNa = New DevExpress.XtraEditors.LabelControl()
        Me.lblSa = New DevExpress.XtraEditors.LabelControl()
        Me.txtMPV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVPV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMPC2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVPC2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMarza2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtNV2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtNC2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMPV1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorV1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVPV1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMV1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMPC1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVPC1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMarza1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtNV1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtNC1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCijenaSa = New DevExpress.XtraEditors.LabelControl()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaBez = New DevExpress.XtraEditors.LabelControl()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.lblDodatniOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtDodatniOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiSta = New DevExpress.XtraEditors.SimpleButton()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cmStavke = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_SerBrStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_LokacijeStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_UCDStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RokoviStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RokoviFEFO = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RokoviNedostajuci = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_KnjigaRokova = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.lbnPrevoznik = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrevoznik = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrevoznik = New DevExpress.XtraEditors.LabelControl()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.txtTKM = New DevExpress.XtraEditors.TextEdit()
        Me.lblTKM = New DevExpress.XtraEditors.LabelControl()
        Me.rgVrstaUnosa = New DevExpress.XtraEditors.RadioGroup()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_ImageCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZavTroskovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZavTroskovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCijene, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCCijene.SuspendLayout()
        CType(Me.rgVrstaCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKonto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZavisniV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZavisni2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStanja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcStanja.SuspendLayout()
        CType(Me.txtSoba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMPV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMPC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarza2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMPV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMPC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarza1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmStavke.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtPrevoznik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrstaUnosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TLV
        '
        Me.TLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Location = New System.Drawing.Point(3, 3)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowButtons = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowRoot = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(205, 597)
        Me.TLV.TabIndex = 2
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 34
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvID
        '
        Me.tlvID.FieldName = "ID"
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvParentID
        '
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(212, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 14
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(9, 24)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 3
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(978, 18)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 15
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "ID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 57
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 101
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 60
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        Me.colRMS_IZLAZ.Width = 49
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.Visible = True
        Me.colRMS_NC.VisibleIndex = 4
        Me.colRMS_NC.Width = 49
        '
        'colRMS_NC2
        '
        Me.colRMS_NC2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC2.FieldName = "RMS_NC2"
        Me.colRMS_NC2.Name = "colRMS_NC2"
        Me.colRMS_NC2.OptionsColumn.AllowEdit = False
        Me.colRMS_NC2.OptionsColumn.AllowFocus = False
        Me.colRMS_NC2.Visible = True
        Me.colRMS_NC2.VisibleIndex = 8
        Me.colRMS_NC2.Width = 71
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 5
        '
        'colRMS_IZLAZNV
        '
        Me.colRMS_IZLAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV.Name = "colRMS_IZLAZNV"
        Me.colRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}", CType(0D, Decimal))})
        Me.colRMS_IZLAZNV.Visible = True
        Me.colRMS_IZLAZNV.VisibleIndex = 6
        Me.colRMS_IZLAZNV.Width = 69
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", CType(0D, Decimal))})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 7
        Me.colRMS_IZLAZMPV.Width = 53
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 87
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = CType(4, DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 91
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_SKLADISTE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 1
        Me.colRMZ_SKLADISTE.Width = 91
        '
        'colRMZ_SKLADISTE2
        '
        Me.colRMZ_SKLADISTE2.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_SKLADISTE2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_SKLADISTE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_SKLADISTE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_SKLADISTE2.FieldName = "RMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.Name = "colRMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE2.Visible = True
        Me.colRMZ_SKLADISTE2.VisibleIndex = 5
        Me.colRMZ_SKLADISTE2.Width = 93
        '
        'colSkladisteNaziv2
        '
        Me.colSkladisteNaziv2.FieldName = "SkladisteNaziv2"
        Me.colSkladisteNaziv2.Name = "colSkladisteNaziv2"
        Me.colSkladisteNaziv2.OptionsColumn.AllowEdit = False
        Me.colSkladisteNaziv2.OptionsColumn.AllowFocus = False
        Me.colSkladisteNaziv2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSkladisteNaziv2.Visible = True
        Me.colSkladisteNaziv2.VisibleIndex = 6
        Me.colSkladisteNaziv2.Width = 85
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_PodVD
        '
        Me.colRMZ_PodVD.FieldName = "RMZ_PodVD"
        Me.colRMZ_PodVD.Name = "colRMZ_PodVD"
        Me.colRMZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colRMZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colRMZ_PodVD.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPRZ_DATNALOG
        '
        Me.colPRZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colPRZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colPRZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPRZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colPRZ_DATNALOG.Name = "colPRZ_DATNALOG"
        Me.colPRZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colPRZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colPRZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPRZ_DATNALOG.OptionsFilter.FilterPopupMode = CType(4, DevExpress.XtraGrid.Columns.FilterPopupMode)
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(539, 562)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 23
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(321, 562)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 22
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrijenosniceBarKod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintObrazacKCV_KCMA), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKalkulacijaPrijenosnica, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKalkulacijaPrijenosnicaBarKod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintOtpremnicaPrijenosnicaCijene, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintOtpremnicaPrijenosnica), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintOtpremnicaBarkodovi), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintOtpremnicaBarkodovi2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopis), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTovarniList)})
        Me.PopupPrint.Manager = Me.myBarManager
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrijenosniceBarKod
        '
        Me.btnPrijenosniceBarKod.Caption = "btnPrijenosniceBarKod"
        Me.btnPrijenosniceBarKod.Id = 18
        Me.btnPrijenosniceBarKod.ImageOptions.Image = CType(resources.GetObject("btnPrijenosniceBarKod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrijenosniceBarKod.Name = "btnPrijenosniceBarKod"
        '
        'btnPrintObrazacKCV_KCMA
        '
        Me.btnPrintObrazacKCV_KCMA.Caption = "btnPrintObrazacKCV_KCM"
        Me.btnPrintObrazacKCV_KCMA.Id = 24
        Me.btnPrintObrazacKCV_KCMA.ImageOptions.Image = CType(resources.GetObject("btnPrintObrazacKCV_KCMA.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintObrazacKCV_KCMA.Name = "btnPrintObrazacKCV_KCMA"
        '
        'btnPrintKalkulacijaPrijenosnica
        '
        Me.btnPrintKalkulacijaPrijenosnica.Caption = "btnPrintKalkulacijaPrijenosnica"
        Me.btnPrintKalkulacijaPrijenosnica.Id = 9
        Me.btnPrintKalkulacijaPrijenosnica.ImageOptions.Image = CType(resources.GetObject("btnPrintKalkulacijaPrijenosnica.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintKalkulacijaPrijenosnica.Name = "btnPrintKalkulacijaPrijenosnica"
        '
        'btnPrintKalkulacijaPrijenosnicaBarKod
        '
        Me.btnPrintKalkulacijaPrijenosnicaBarKod.Caption = "btnPrintKalkulacijaPrijenosnicaBarKod"
        Me.btnPrintKalkulacijaPrijenosnicaBarKod.Id = 19
        Me.btnPrintKalkulacijaPrijenosnicaBarKod.ImageOptions.Image = CType(resources.GetObject("btnPrintKalkulacijaPrijenosnicaBarKod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintKalkulacijaPrijenosnicaBarKod.Name = "btnPrintKalkulacijaPrijenosnicaBarKod"
        '
        'btnPrintOtpremnicaPrijenosnicaCijene
        '
        Me.btnPrintOtpremnicaPrijenosnicaCijene.Caption = "btnPrintOtpremnicaPrijenosnicaCijene"
        Me.btnPrintOtpremnicaPrijenosnicaCijene.Id = 11
        Me.btnPrintOtpremnicaPrijenosnicaCijene.ImageOptions.Image = CType(resources.GetObject("btnPrintOtpremnicaPrijenosnicaCijene.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintOtpremnicaPrijenosnicaCijene.Name = "btnPrintOtpremnicaPrijenosnicaCijene"
        '
        'btnPrintOtpremnicaPrijenosnica
        '
        Me.btnPrintOtpremnicaPrijenosnica.Caption = "btnPrintOtpremnicaPrijenosnica"
        Me.btnPrintOtpremnicaPrijenosnica.Id = 10
        Me.btnPrintOtpremnicaPrijenosnica.ImageOptions.Image = CType(resources.GetObject("btnPrintOtpremnicaPrijenosnica.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintOtpremnicaPrijenosnica.Name = "btnPrintOtpremnicaPrijenosnica"
        '
        'btnPrintOtpremnicaBarkodovi
        '
        Me.btnPrintOtpremnicaBarkodovi.Caption = "btnPrintOtpremnicaBarkodovi"
        Me.btnPrintOtpremnicaBarkodovi.Id = 15
        Me.btnPrintOtpremnicaBarkodovi.ImageOptions.Image = CType(resources.GetObject("btnPrintOtpremnicaBarkodovi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintOtpremnicaBarkodovi.Name = "btnPrintOtpremnicaBarkodovi"
        '
        'btnPrintOtpremnicaBarkodovi2
        '
        Me.btnPrintOtpremnicaBarkodovi2.Caption = "btnPrintOtpremnicaBarkodovi2"
        Me.btnPrintOtpremnicaBarkodovi2.Id = 26
        Me.btnPrintOtpremnicaBarkodovi2.Name = "btnPrintOtpremnicaBarkodovi2"
        '
        'btnPrintLabele
        '
        Me.btnPrintLabele.Caption = "btnPrintLabele"
        Me.btnPrintLabele.Id = 12
        Me.btnPrintLabele.Name = "btnPrintLabele"
        '
        'btnPopis
        '
        Me.btnPopis.Caption = "btnPopis"
        Me.btnPopis.Id = 22
        Me.btnPopis.Name = "btnPopis"
        '
        'btnTovarniList
        '
        Me.btnTovarniList.Caption = "btnTovarniList"
        Me.btnTovarniList.Id = 29
        Me.btnTovarniList.Name = "btnTovarniList"
        '
        'myBarManager
        '
        Me.myBarManager.DockControls.Add(Me.barDockControlTop)
        Me.myBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.myBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.myBarManager.DockControls.Add(Me.barDockControlRight)
        Me.myBarManager.Form = Me
        Me.myBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisNedostajucihKolicina, Me.btnServisPriOdKalk, Me.btnServisPraznjenjePolaznog, Me.btnServisPriOdManjkova, Me.btnServisRascjepPoPri, Me.btnSnimiIzgledForme, Me.btnExportDeklaracija, Me.btnVratiIzgled, Me.btnZavisniTroskovi0, Me.btnZavisniTroskovi1, Me.btnPrintKalkulacijaPrijenosnica, Me.btnPrintOtpremnicaPrijenosnica, Me.btnPrintOtpremnicaPrijenosnicaCijene, Me.btnPrintLabele, Me.btnExportKolicinskeDeklaracije, Me.btnKontrolaCijena, Me.btnPrintOtpremnicaBarkodovi, Me.btnPrijenosniceIzPomocnih, Me.btnServisiMobilniCitaci, Me.btnPrijenosniceBarKod, Me.btnPrintKalkulacijaPrijenosnicaBarKod, Me.btnServisiRascjepPoSpecTezini, Me.btnServisPoRadnimNalozima, Me.btnPopis, Me.btnPrintObrazacKCV_KCM, Me.btnPrintObrazacKCV_KCMA, Me.btnFEFOUnion2, Me.btnPrintOtpremnicaBarkodovi2, Me.btnServisOdIstorijeAutoSerivsa, Me.btnAutoSizeForme, Me.btnTovarniList, Me.btnServisImportExcel, Me.btnExportDeklaracijaCSV, Me.btnExportKolicinskeDeklaracijeCSV})
        Me.myBarManager.MaxItemId = 33
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.myBarManager
        Me.barDockControlTop.Size = New System.Drawing.Size(1087, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 603)
        Me.barDockControlBottom.Manager = Me.myBarManager
        Me.barDockControlBottom.Size = New System.Drawing.Size(1087, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.myBarManager
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 603)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1087, 0)
        Me.barDockControlRight.Manager = Me.myBarManager
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 603)
        '
        'btnServisNedostajucihKolicina
        '
        Me.btnServisNedostajucihKolicina.Caption = "btnServisNedostajucihKolicina"
        Me.btnServisNedostajucihKolicina.Id = 0
        Me.btnServisNedostajucihKolicina.ImageOptions.Image = CType(resources.GetObject("btnServisNedostajucihKolicina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisNedostajucihKolicina.Name = "btnServisNedostajucihKolicina"
        '
        'btnServisPriOdKalk
        '
        Me.btnServisPriOdKalk.Caption = "btnServisPriOdKalk"
        Me.btnServisPriOdKalk.Id = 2
        Me.btnServisPriOdKalk.ImageOptions.Image = CType(resources.GetObject("btnServisPriOdKalk.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPriOdKalk.Name = "btnServisPriOdKalk"
        '
        'btnServisPraznjenjePolaznog
        '
        Me.btnServisPraznjenjePolaznog.Caption = "btnServisPraznjenjePolaznog"
        Me.btnServisPraznjenjePolaznog.Id = 0
        Me.btnServisPraznjenjePolaznog.ImageOptions.Image = CType(resources.GetObject("btnServisPraznjenjePolaznog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPraznjenjePolaznog.Name = "btnServisPraznjenjePolaznog"
        '
        'btnServisPriOdManjkova
        '
        Me.btnServisPriOdManjkova.Caption = "btnServisPriOdManjkova"
        Me.btnServisPriOdManjkova.Id = 1
        Me.btnServisPriOdManjkova.ImageOptions.Image = CType(resources.GetObject("btnServisPriOdManjkova.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPriOdManjkova.Name = "btnServisPriOdManjkova"
        '
        'btnServisRascjepPoPri
        '
        Me.btnServisRascjepPoPri.Caption = "btnServisRascjepPoPri"
        Me.btnServisRascjepPoPri.Id = 2
        Me.btnServisRascjepPoPri.ImageOptions.Image = CType(resources.GetObject("btnServisRascjepPoPri.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisRascjepPoPri.Name = "btnServisRascjepPoPri"
        '
        'btnSnimiIzgledForme
        '
        Me.btnSnimiIzgledForme.Caption = "btnSnimiIzgledForme"
        Me.btnSnimiIzgledForme.Id = 3
        Me.btnSnimiIzgledForme.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgledForme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgledForme.Name = "btnSnimiIzgledForme"
        '
        'btnExportDeklaracija
        '
        Me.btnExportDeklaracija.Caption = "btnExportDeklaracija"
        Me.btnExportDeklaracija.Id = 4
        Me.btnExportDeklaracija.ImageOptions.Image = CType(resources.GetObject("btnExportDeklaracija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportDeklaracija.Name = "btnExportDeklaracija"
        '
        'btnVratiIzgled
        '
        Me.btnVratiIzgled.Caption = "btnVratiIzgled"
        Me.btnVratiIzgled.Id = 5
        Me.btnVratiIzgled.ImageOptions.Image = CType(resources.GetObject("btnVratiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVratiIzgled.Name = "btnVratiIzgled"
        '
        'btnZavisniTroskovi0
        '
        Me.btnZavisniTroskovi0.Caption = "btnZavisniTroskovi0"
        Me.btnZavisniTroskovi0.Id = 6
        Me.btnZavisniTroskovi0.Name = "btnZavisniTroskovi0"
        '
        'btnZavisniTroskovi1
        '
        Me.btnZavisniTroskovi1.Caption = "btnZavisniTroskovi1"
        Me.btnZavisniTroskovi1.Id = 7
        Me.btnZavisniTroskovi1.Name = "btnZavisniTroskovi1"
        '
        'btnExportKolicinskeDeklaracije
        '
        Me.btnExportKolicinskeDeklaracije.Caption = "btnExportKolicinskeDeklaracije"
        Me.btnExportKolicinskeDeklaracije.Id = 13
        Me.btnExportKolicinskeDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracije.Name = "btnExportKolicinskeDeklaracije"
        '
        'btnKontrolaCijena
        '
        Me.btnKontrolaCijena.Caption = "btnKontrolaCijena"
        Me.btnKontrolaCijena.Id = 14
        Me.btnKontrolaCijena.ImageOptions.Image = CType(resources.GetObject("btnKontrolaCijena.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKontrolaCijena.Name = "btnKontrolaCijena"
        '
        'btnPrijenosniceIzPomocnih
        '
        Me.btnPrijenosniceIzPomocnih.Caption = "btnPrijenosniceIzPomocnih"
        Me.btnPrijenosniceIzPomocnih.Id = 16
        Me.btnPrijenosniceIzPomocnih.ImageOptions.Image = CType(resources.GetObject("btnPrijenosniceIzPomocnih.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrijenosniceIzPomocnih.Name = "btnPrijenosniceIzPomocnih"
        '
        'btnServisiMobilniCitaci
        '
        Me.btnServisiMobilniCitaci.Caption = "btnServisiMobilniCitaci"
        Me.btnServisiMobilniCitaci.Id = 17
        Me.btnServisiMobilniCitaci.ImageOptions.Image = CType(resources.GetObject("btnServisiMobilniCitaci.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiMobilniCitaci.Name = "btnServisiMobilniCitaci"
        '
        'btnServisiRascjepPoSpecTezini
        '
        Me.btnServisiRascjepPoSpecTezini.Caption = "btnServisiRascjepPoSpecTezini"
        Me.btnServisiRascjepPoSpecTezini.Id = 20
        Me.btnServisiRascjepPoSpecTezini.ImageOptions.Image = CType(resources.GetObject("btnServisiRascjepPoSpecTezini.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiRascjepPoSpecTezini.Name = "btnServisiRascjepPoSpecTezini"
        '
        'btnServisPoRadnimNalozima
        '
        Me.btnServisPoRadnimNalozima.Caption = "btnServisPoRadnimNalozima"
        Me.btnServisPoRadnimNalozima.Id = 21
        Me.btnServisPoRadnimNalozima.ImageOptions.Image = CType(resources.GetObject("btnServisPoRadnimNalozima.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPoRadnimNalozima.Name = "btnServisPoRadnimNalozima"
        '
        'btnPrintObrazacKCV_KCM
        '
        Me.btnPrintObrazacKCV_KCM.Caption = "btnPrintObrazacKCV_KCM"
        Me.btnPrintObrazacKCV_KCM.Id = 23
        Me.btnPrintObrazacKCV_KCM.Name = "btnPrintObrazacKCV_KCM"
        '
        'btnFEFOUnion2
        '
        Me.btnFEFOUnion2.Caption = "btnFEFOUnion2"
        Me.btnFEFOUnion2.Id = 25
        Me.btnFEFOUnion2.ImageOptions.Image = CType(resources.GetObject("btnFEFOUnion2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFEFOUnion2.Name = "btnFEFOUnion2"
        '
        'btnServisOdIstorijeAutoSerivsa
        '
        Me.btnServisOdIstorijeAutoSerivsa.Caption = "btnServisOdIstorijeAutoSerivsa"
        Me.btnServisOdIstorijeAutoSerivsa.Id = 27
        Me.btnServisOdIstorijeAutoSerivsa.ImageOptions.Image = CType(resources.GetObject("btnServisOdIstorijeAutoSerivsa.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisOdIstorijeAutoSerivsa.Name = "btnServisOdIstorijeAutoSerivsa"
        '
        'btnAutoSizeForme
        '
        Me.btnAutoSizeForme.Caption = "btnAutoSizeForme"
        Me.btnAutoSizeForme.Id = 28
        Me.btnAutoSizeForme.ImageOptions.Image = CType(resources.GetObject("btnAutoSizeForme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutoSizeForme.Name = "btnAutoSizeForme"
        '
        'btnServisImportExcel
        '
        Me.btnServisImportExcel.Caption = "Import Excel..."
        Me.btnServisImportExcel.Id = 30
        Me.btnServisImportExcel.ImageOptions.Image = CType(resources.GetObject("btnServisImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisImportExcel.Name = "btnServisImportExcel"
        '
        'btnExportDeklaracijaCSV
        '
        Me.btnExportDeklaracijaCSV.Caption = "btnExportDeklaracijaCSV"
        Me.btnExportDeklaracijaCSV.Id = 31
        Me.btnExportDeklaracijaCSV.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportDeklaracijaCSV.Name = "btnExportDeklaracijaCSV"
        '
        'btnExportKolicinskeDeklaracijeCSV
        '
        Me.btnExportKolicinskeDeklaracijeCSV.Caption = "btnExportKolicinskeDeklaracijeCSV"
        Me.btnExportKolicinskeDeklaracijeCSV.Id = 32
        Me.btnExportKolicinskeDeklaracijeCSV.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracijeCSV.Name = "btnExportKolicinskeDeklaracijeCSV"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(430, 562)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 21
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgledForme), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAutoSizeForme), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisNedostajucihKolicina, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPraznjenjePolaznog), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPriOdKalk, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPoRadnimNalozima), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPriOdManjkova), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrijenosniceIzPomocnih), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisRascjepPoPri), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiRascjepPoSpecTezini), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisOdIstorijeAutoSerivsa), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisImportExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKontrolaCijena), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportDeklaracija, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportDeklaracijaCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracijeCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiMobilniCitaci), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZavisniTroskovi0, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZavisniTroskovi1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFEFOUnion2, True)})
        Me.PopupServisi.Manager = Me.myBarManager
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(212, 562)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 20
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(869, 562)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 19
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(978, 562)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 18
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Artikli i usluge"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCZag
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'GCZag
        '
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCZag.Location = New System.Drawing.Point(0, 0)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo1})
        Me.GCZag.Size = New System.Drawing.Size(871, 203)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem3, Me.cm_KontrolaCijena, Me.cm_TKMPolazno, Me.cm_TKM, Me.ToolStripMenuItem4, Me.cm_Reknjizenje, Me.cm_osvjeziNC, Me.ToolStripMenuItem5, Me.cm_FEFOUnion, Me.cm_KreirajPomDok, Me.cm_oznaka})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(176, 292)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(175, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(172, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(175, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(175, 22)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(175, 22)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(172, 6)
        '
        'cm_KontrolaCijena
        '
        Me.cm_KontrolaCijena.Image = CType(resources.GetObject("cm_KontrolaCijena.Image"), System.Drawing.Image)
        Me.cm_KontrolaCijena.Name = "cm_KontrolaCijena"
        Me.cm_KontrolaCijena.Size = New System.Drawing.Size(175, 22)
        Me.cm_KontrolaCijena.Text = "cm_KontrolaCijena"
        '
        'cm_TKMPolazno
        '
        Me.cm_TKMPolazno.Image = CType(resources.GetObject("cm_TKMPolazno.Image"), System.Drawing.Image)
        Me.cm_TKMPolazno.Name = "cm_TKMPolazno"
        Me.cm_TKMPolazno.Size = New System.Drawing.Size(175, 22)
        Me.cm_TKMPolazno.Text = "cm_TKMPolazno"
        '
        'cm_TKM
        '
        Me.cm_TKM.Image = CType(resources.GetObject("cm_TKM.Image"), System.Drawing.Image)
        Me.cm_TKM.Name = "cm_TKM"
        Me.cm_TKM.Size = New System.Drawing.Size(175, 22)
        Me.cm_TKM.Text = "cm_TKM"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(172, 6)
        '
        'cm_Reknjizenje
        '
        Me.cm_Reknjizenje.Image = CType(resources.GetObject("cm_Reknjizenje.Image"), System.Drawing.Image)
        Me.cm_Reknjizenje.Name = "cm_Reknjizenje"
        Me.cm_Reknjizenje.Size = New System.Drawing.Size(175, 22)
        Me.cm_Reknjizenje.Text = "Ponovo Knjiži"
        Me.cm_Reknjizenje.Visible = False
        '
        'cm_osvjeziNC
        '
        Me.cm_osvjeziNC.Image = CType(resources.GetObject("cm_osvjeziNC.Image"), System.Drawing.Image)
        Me.cm_osvjeziNC.Name = "cm_osvjeziNC"
        Me.cm_osvjeziNC.Size = New System.Drawing.Size(175, 22)
        Me.cm_osvjeziNC.Text = "cm_osvjeziNC"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(172, 6)
        '
        'cm_FEFOUnion
        '
        Me.cm_FEFOUnion.Image = CType(resources.GetObject("cm_FEFOUnion.Image"), System.Drawing.Image)
        Me.cm_FEFOUnion.Name = "cm_FEFOUnion"
        Me.cm_FEFOUnion.Size = New System.Drawing.Size(175, 22)
        Me.cm_FEFOUnion.Text = "cm_FEFOUnion"
        '
        'cm_KreirajPomDok
        '
        Me.cm_KreirajPomDok.Image = CType(resources.GetObject("cm_KreirajPomDok.Image"), System.Drawing.Image)
        Me.cm_KreirajPomDok.Name = "cm_KreirajPomDok"
        Me.cm_KreirajPomDok.Size = New System.Drawing.Size(175, 22)
        Me.cm_KreirajPomDok.Text = "cm_KreirajPomDok"
        '
        'cm_oznaka
        '
        Me.cm_oznaka.Name = "cm_oznaka"
        Me.cm_oznaka.Size = New System.Drawing.Size(175, 22)
        Me.cm_oznaka.Text = "cm_oznaka"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_SKLADISTE2, Me.colSkladisteNaziv2, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colPRZ_DATNALOG, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_OTAC_ID, Me.colRMZ_DDC, Me.colX, Me.colRMZ_TKM, Me.colRMZ_TKM2, Me.colRMZ_Napomena, Me.colRMZ_POS_SIFRAOSIGURANJA, Me.colRMZ_VOZAC})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsFilter.AllowFilterEditor = False
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDOCFLAG
        '
        Me.colDOCFLAG.ColumnEdit = Me.REP_ImageCombo1
        Me.colDOCFLAG.FieldName = "DOCFLAG"
        Me.colDOCFLAG.Name = "colDOCFLAG"
        Me.colDOCFLAG.OptionsColumn.AllowEdit = False
        Me.colDOCFLAG.OptionsColumn.AllowFocus = False
        Me.colDOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowIncrementalSearch = False
        Me.colDOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowMove = False
        Me.colDOCFLAG.OptionsColumn.AllowShowHide = False
        Me.colDOCFLAG.OptionsColumn.AllowSize = False
        Me.colDOCFLAG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.FixedWidth = True
        Me.colDOCFLAG.OptionsColumn.ReadOnly = True
        Me.colDOCFLAG.OptionsColumn.ShowCaption = False
        Me.colDOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.colDOCFLAG.Visible = True
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 41
        '
        'REP_ImageCombo1
        '
        Me.REP_ImageCombo1.AutoHeight = False
        Me.REP_ImageCombo1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_ImageCombo1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.REP_ImageCombo1.Name = "REP_ImageCombo1"
        Me.REP_ImageCombo1.SmallImages = Me.imlDoc
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        Me.imlDoc.Images.SetKeyName(2, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(3, "doc_image.png")
        Me.imlDoc.Images.SetKeyName(4, "doc_pdf_16.png")
        Me.imlDoc.Images.SetKeyName(5, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(6, "doc_word_16.png")
        Me.imlDoc.Images.SetKeyName(7, "doc_zip.png")
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 3
        Me.colRMZ_OBRJED.Width = 87
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOBRJEDNAZIV.Visible = True
        Me.colOBRJEDNAZIV.VisibleIndex = 4
        Me.colOBRJEDNAZIV.Width = 71
        '
        'colRMZ_ISPORUKA_NACIN
        '
        Me.colRMZ_ISPORUKA_NACIN.FieldName = "RMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.Name = "colRMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colX
        '
        Me.colX.FieldName = "X"
        Me.colX.Name = "colX"
        Me.colX.OptionsColumn.AllowEdit = False
        Me.colX.OptionsColumn.AllowFocus = False
        Me.colX.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_TKM
        '
        Me.colRMZ_TKM.FieldName = "RMZ_TKM"
        Me.colRMZ_TKM.Name = "colRMZ_TKM"
        Me.colRMZ_TKM.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM.OptionsColumn.AllowFocus = False
        Me.colRMZ_TKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_TKM2
        '
        Me.colRMZ_TKM2.FieldName = "RMZ_TKM2"
        Me.colRMZ_TKM2.Name = "colRMZ_TKM2"
        Me.colRMZ_TKM2.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM2.OptionsColumn.AllowFocus = False
        Me.colRMZ_TKM2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_Napomena
        '
        Me.colRMZ_Napomena.Caption = "napomena"
        Me.colRMZ_Napomena.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_Napomena.Name = "colRMZ_Napomena"
        Me.colRMZ_Napomena.OptionsColumn.AllowEdit = False
        Me.colRMZ_Napomena.OptionsColumn.AllowFocus = False
        Me.colRMZ_Napomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.Caption = "oznaka"
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colRMZ_VOZAC
        '
        Me.colRMZ_VOZAC.FieldName = "RMZ_VOZAC"
        Me.colRMZ_VOZAC.Name = "colRMZ_VOZAC"
        Me.colRMZ_VOZAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_VOZAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_VOZAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnNoviZavisni
        '
        Me.btnNoviZavisni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNoviZavisni.Location = New System.Drawing.Point(45, 501)
        Me.btnNoviZavisni.Name = "btnNoviZavisni"
        Me.btnNoviZavisni.Size = New System.Drawing.Size(25, 21)
        Me.btnNoviZavisni.TabIndex = 18
        Me.btnNoviZavisni.Text = "..."
        '
        'GCZavTroskovi
        '
        Me.GCZavTroskovi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZavTroskovi.Location = New System.Drawing.Point(45, 354)
        Me.GCZavTroskovi.MainView = Me.GVZavTroskovi
        Me.GCZavTroskovi.Name = "GCZavTroskovi"
        Me.GCZavTroskovi.Size = New System.Drawing.Size(800, 141)
        Me.GCZavTroskovi.TabIndex = 17
        Me.GCZavTroskovi.TabStop = False
        Me.GCZavTroskovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZavTroskovi})
        '
        'GVZavTroskovi
        '
        Me.GVZavTroskovi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKZ_ID, Me.colKZ_TRO_ID, Me.colTRO_NAZIV, Me.colKZ_DOBAVLJAC, Me.colP_NAZIV, Me.colKZ_DOK, Me.colKZ_DATDOK, Me.colKZ_PDVKNJIGA, Me.colKZ_IZNOS, Me.colKZ_OSNOVICA, Me.colKZ_PDV, Me.colKZ_KONTODOBAVLJACA, Me.colKZ_KONTOOSNOVICA, Me.colKZ_KONTOPDV, Me.colKZ_VD, Me.colZAG_ID, Me.colTRO_CARINA, Me.colTRO_OSNOVICA, Me.colKZ_OSNOVICA_CARINA, Me.colKZ_KONTOPDVKUF, Me.colKZ_KONTOCARINAKUF, Me.colKZ_SPEDITERPLACA})
        Me.GVZavTroskovi.GridControl = Me.GCZavTroskovi
        Me.GVZavTroskovi.Name = "GVZavTroskovi"
        Me.GVZavTroskovi.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVZavTroskovi.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVZavTroskovi.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVZavTroskovi.OptionsCustomization.AllowFilter = False
        Me.GVZavTroskovi.OptionsCustomization.AllowGroup = False
        Me.GVZavTroskovi.OptionsNavigation.AutoFocusNewRow = True
        Me.GVZavTroskovi.OptionsNavigation.UseTabKey = False
        Me.GVZavTroskovi.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVZavTroskovi.OptionsView.ShowGroupPanel = False
        Me.GVZavTroskovi.ViewCaption = "mehaga"
        '
        'colKZ_ID
        '
        Me.colKZ_ID.Caption = "KZ_ID"
        Me.colKZ_ID.FieldName = "KZ_ID"
        Me.colKZ_ID.Name = "colKZ_ID"
        Me.colKZ_ID.OptionsColumn.AllowEdit = False
        Me.colKZ_ID.OptionsColumn.AllowFocus = False
        Me.colKZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_TRO_ID
        '
        Me.colKZ_TRO_ID.Caption = "KZ_TRO_ID"
        Me.colKZ_TRO_ID.FieldName = "KZ_TRO_ID"
        Me.colKZ_TRO_ID.Name = "colKZ_TRO_ID"
        Me.colKZ_TRO_ID.OptionsColumn.AllowEdit = False
        Me.colKZ_TRO_ID.OptionsColumn.AllowFocus = False
        Me.colKZ_TRO_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTRO_NAZIV
        '
        Me.colTRO_NAZIV.FieldName = "TRO_NAZIV"
        Me.colTRO_NAZIV.Name = "colTRO_NAZIV"
        Me.colTRO_NAZIV.OptionsColumn.AllowEdit = False
        Me.colTRO_NAZIV.OptionsColumn.AllowFocus = False
        Me.colTRO_NAZIV.Visible = True
        Me.colTRO_NAZIV.VisibleIndex = 0
        '
        'colKZ_DOBAVLJAC
        '
        Me.colKZ_DOBAVLJAC.Caption = "KZ_DOBAVLJAC"
        Me.colKZ_DOBAVLJAC.FieldName = "KZ_DOBAVLJAC"
        Me.colKZ_DOBAVLJAC.Name = "colKZ_DOBAVLJAC"
        Me.colKZ_DOBAVLJAC.OptionsColumn.AllowEdit = False
        Me.colKZ_DOBAVLJAC.OptionsColumn.AllowFocus = False
        Me.colKZ_DOBAVLJAC.Visible = True
        Me.colKZ_DOBAVLJAC.VisibleIndex = 1
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 2
        '
        'colKZ_DOK
        '
        Me.colKZ_DOK.Caption = "KZ_DOK"
        Me.colKZ_DOK.FieldName = "KZ_DOK"
        Me.colKZ_DOK.Name = "colKZ_DOK"
        Me.colKZ_DOK.OptionsColumn.AllowEdit = False
        Me.colKZ_DOK.OptionsColumn.AllowFocus = False
        Me.colKZ_DOK.Visible = True
        Me.colKZ_DOK.VisibleIndex = 3
        '
        'colKZ_DATDOK
        '
        Me.colKZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colKZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKZ_DATDOK.Caption = "KZ_DATDOK"
        Me.colKZ_DATDOK.FieldName = "KZ_DATDOK"
        Me.colKZ_DATDOK.Name = "colKZ_DATDOK"
        Me.colKZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colKZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colKZ_DATDOK.Visible = True
        Me.colKZ_DATDOK.VisibleIndex = 4
        '
        'colKZ_PDVKNJIGA
        '
        Me.colKZ_PDVKNJIGA.FieldName = "KZ_PDVKNJIGA"
        Me.colKZ_PDVKNJIGA.Name = "colKZ_PDVKNJIGA"
        Me.colKZ_PDVKNJIGA.OptionsColumn.AllowEdit = False
        Me.colKZ_PDVKNJIGA.OptionsColumn.AllowFocus = False
        Me.colKZ_PDVKNJIGA.Visible = True
        Me.colKZ_PDVKNJIGA.VisibleIndex = 5
        '
        'colKZ_IZNOS
        '
        Me.colKZ_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colKZ_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_IZNOS.FieldName = "KZ_IZNOS"
        Me.colKZ_IZNOS.Name = "colKZ_IZNOS"
        Me.colKZ_IZNOS.OptionsColumn.AllowEdit = False
        Me.colKZ_IZNOS.OptionsColumn.AllowFocus = False
        Me.colKZ_IZNOS.Visible = True
        Me.colKZ_IZNOS.VisibleIndex = 6
        '
        'colKZ_OSNOVICA
        '
        Me.colKZ_OSNOVICA.AppearanceCell.Options.UseTextOptions = True
        Me.colKZ_OSNOVICA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_OSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_OSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_OSNOVICA.Caption = "KZ_OSNOVICA"
        Me.colKZ_OSNOVICA.DisplayFormat.FormatString = "n2"
        Me.colKZ_OSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_OSNOVICA.FieldName = "KZ_OSNOVICA"
        Me.colKZ_OSNOVICA.Name = "colKZ_OSNOVICA"
        Me.colKZ_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colKZ_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colKZ_OSNOVICA.Visible = True
        Me.colKZ_OSNOVICA.VisibleIndex = 7
        '
        'colKZ_PDV
        '
        Me.colKZ_PDV.AppearanceCell.Options.UseTextOptions = True
        Me.colKZ_PDV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_PDV.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_PDV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_PDV.Caption = "KZ_PDV"
        Me.colKZ_PDV.DisplayFormat.FormatString = "n2"
        Me.colKZ_PDV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_PDV.FieldName = "KZ_PDV"
        Me.colKZ_PDV.Name = "colKZ_PDV"
        Me.colKZ_PDV.OptionsColumn.AllowEdit = False
        Me.colKZ_PDV.OptionsColumn.AllowFocus = False
        Me.colKZ_PDV.Visible = True
        Me.colKZ_PDV.VisibleIndex = 8
        '
        'colKZ_KONTODOBAVLJACA
        '
        Me.colKZ_KONTODOBAVLJACA.FieldName = "KZ_KONTODOBAVLJACA"
        Me.colKZ_KONTODOBAVLJACA.Name = "colKZ_KONTODOBAVLJACA"
        Me.colKZ_KONTODOBAVLJACA.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTODOBAVLJACA.OptionsColumn.AllowFocus = False
        Me.colKZ_KONTODOBAVLJACA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_KONTOOSNOVICA
        '
        Me.colKZ_KONTOOSNOVICA.FieldName = "KZ_KONTOOSNOVICA"
        Me.colKZ_KONTOOSNOVICA.Name = "colKZ_KONTOOSNOVICA"
        Me.colKZ_KONTOOSNOVICA.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOOSNOVICA.OptionsColumn.AllowFocus = False
        Me.colKZ_KONTOOSNOVICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_KONTOPDV
        '
        Me.colKZ_KONTOPDV.FieldName = "KZ_KONTOPDV"
        Me.colKZ_KONTOPDV.Name = "colKZ_KONTOPDV"
        Me.colKZ_KONTOPDV.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOPDV.OptionsColumn.AllowFocus = False
        Me.colKZ_KONTOPDV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_VD
        '
        Me.colKZ_VD.Caption = "KZ_VD"
        Me.colKZ_VD.FieldName = "KZ_VD"
        Me.colKZ_VD.Name = "colKZ_VD"
        Me.colKZ_VD.OptionsColumn.AllowEdit = False
        Me.colKZ_VD.OptionsColumn.AllowFocus = False
        '
        'colZAG_ID
        '
        Me.colZAG_ID.Caption = "ZAG_ID"
        Me.colZAG_ID.FieldName = "ZAG_ID"
        Me.colZAG_ID.Name = "colZAG_ID"
        Me.colZAG_ID.OptionsColumn.AllowEdit = False
        Me.colZAG_ID.OptionsColumn.AllowFocus = False
        Me.colZAG_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTRO_CARINA
        '
        Me.colTRO_CARINA.FieldName = "TRO_CARINA"
        Me.colTRO_CARINA.Name = "colTRO_CARINA"
        Me.colTRO_CARINA.OptionsColumn.AllowEdit = False
        Me.colTRO_CARINA.OptionsColumn.AllowFocus = False
        Me.colTRO_CARINA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTRO_OSNOVICA
        '
        Me.colTRO_OSNOVICA.FieldName = "TRO_OSNOVICA"
        Me.colTRO_OSNOVICA.Name = "colTRO_OSNOVICA"
        Me.colTRO_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colTRO_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colTRO_OSNOVICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_OSNOVICA_CARINA
        '
        Me.colKZ_OSNOVICA_CARINA.FieldName = "KZ_OSNOVICA_CARINA"
        Me.colKZ_OSNOVICA_CARINA.Name = "colKZ_OSNOVICA_CARINA"
        Me.colKZ_OSNOVICA_CARINA.OptionsColumn.AllowEdit = False
        Me.colKZ_OSNOVICA_CARINA.OptionsColumn.AllowFocus = False
        '
        'colKZ_KONTOPDVKUF
        '
        Me.colKZ_KONTOPDVKUF.FieldName = "KZ_KONTOPDVKUF"
        Me.colKZ_KONTOPDVKUF.Name = "colKZ_KONTOPDVKUF"
        Me.colKZ_KONTOPDVKUF.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOPDVKUF.OptionsColumn.AllowFocus = False
        '
        'colKZ_KONTOCARINAKUF
        '
        Me.colKZ_KONTOCARINAKUF.FieldName = "KZ_KONTOCARINAKUF"
        Me.colKZ_KONTOCARINAKUF.Name = "colKZ_KONTOCARINAKUF"
        Me.colKZ_KONTOCARINAKUF.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOCARINAKUF.OptionsColumn.AllowFocus = False
        '
        'colKZ_SPEDITERPLACA
        '
        Me.colKZ_SPEDITERPLACA.FieldName = "KZ_SPEDITERPLACA"
        Me.colKZ_SPEDITERPLACA.Name = "colKZ_SPEDITERPLACA"
        Me.colKZ_SPEDITERPLACA.OptionsColumn.AllowEdit = False
        Me.colKZ_SPEDITERPLACA.OptionsColumn.AllowFocus = False
        '
        'GCCijene
        '
        Me.GCCijene.Controls.Add(Me.rgVrstaCijena)
        Me.GCCijene.Location = New System.Drawing.Point(153, 267)
        Me.GCCijene.Name = "GCCijene"
        Me.GCCijene.Size = New System.Drawing.Size(375, 81)
        Me.GCCijene.TabIndex = 16
        Me.GCCijene.TabStop = True
        Me.GCCijene.Text = "GCCijene"
        '
        'rgVrstaCijena
        '
        Me.rgVrstaCijena.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrstaCijena.EditValue = CType(0, Short)
        Me.rgVrstaCijena.EnterMoveNextControl = True
        Me.rgVrstaCijena.Location = New System.Drawing.Point(2, 23)
        Me.rgVrstaCijena.MenuManager = Me.myBarManager
        Me.rgVrstaCijena.Name = "rgVrstaCijena"
        Me.rgVrstaCijena.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaCijena.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaCijena.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "po dolaznom"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "po polaznom")})
        Me.rgVrstaCijena.Size = New System.Drawing.Size(371, 56)
        Me.rgVrstaCijena.TabIndex = 0
        '
        'lblNapomena
        '
        Me.lblNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(45, 202)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 14
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(153, 200)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(692, 61)
        Me.txtNapomena.TabIndex = 15
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(45, 73)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 3
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(153, 70)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 11, 19, 0)
        Me.deDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDatum.TabIndex = 4
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(153, 44)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(139, 20)
        Me.txtBroj.TabIndex = 2
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(45, 47)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 1
        Me.lblBroj.Text = "lblBroj"
        '
        'lblKonto2
        '
        Me.lblKonto2.Location = New System.Drawing.Point(45, 125)
        Me.lblKonto2.Name = "lblKonto2"
        Me.lblKonto2.Size = New System.Drawing.Size(44, 13)
        Me.lblKonto2.TabIndex = 7
        Me.lblKonto2.Text = "lblKonto2"
        '
        'cboKonto2
        '
        Me.cboKonto2.EnterMoveNextControl = True
        Me.cboKonto2.Location = New System.Drawing.Point(153, 122)
        Me.cboKonto2.Name = "cboKonto2"
        Me.cboKonto2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKonto2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKonto2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKonto2.Properties.DropDownRows = 10
        Me.cboKonto2.Properties.ImmediatePopup = True
        Me.cboKonto2.Properties.NullText = ""
        Me.cboKonto2.Properties.ShowFooter = False
        Me.cboKonto2.Properties.ShowHeader = False
        Me.cboKonto2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboKonto2.Size = New System.Drawing.Size(259, 20)
        Me.cboKonto2.TabIndex = 8
        '
        'txtKonto1
        '
        Me.txtKonto1.Enabled = False
        Me.txtKonto1.EnterMoveNextControl = True
        Me.txtKonto1.Location = New System.Drawing.Point(153, 96)
        Me.txtKonto1.Name = "txtKonto1"
        Me.txtKonto1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKonto1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKonto1.Properties.MaxLength = 30
        Me.txtKonto1.Size = New System.Drawing.Size(259, 20)
        Me.txtKonto1.TabIndex = 6
        '
        'lblKonto1
        '
        Me.lblKonto1.Location = New System.Drawing.Point(45, 99)
        Me.lblKonto1.Name = "lblKonto1"
        Me.lblKonto1.Size = New System.Drawing.Size(44, 13)
        Me.lblKonto1.TabIndex = 5
        Me.lblKonto1.Text = "lblKonto1"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(851, 501)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 20
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(755, 501)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 19
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(1000, 12)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.lblRokTrajanja)
        Me.pnlSta.Panel2.Controls.Add(Me.deRokTrajanja)
        Me.pnlSta.Panel2.Controls.Add(Me.lblZavisni)
        Me.pnlSta.Panel2.Controls.Add(Me.lblFC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtZavisniV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtZavisni2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtFV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtFC2)
        Me.pnlSta.Panel2.Controls.Add(Me.chkKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.lblInfoVracanje)
        Me.pnlSta.Panel2.Controls.Add(Me.gcStanja)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSoba)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSoba)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSa)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMPV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMPC2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPC2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarza2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNV2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNC2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMPV1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorV1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPV1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMV1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMPC1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPC1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarza1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNV1)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNC1)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaSa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaBez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.txtDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.MinSize = 370
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(1061, 579)
        Me.pnlSta.SplitterPosition = 214
        Me.pnlSta.TabIndex = 42
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'lblRokTrajanja
        '
        Me.lblRokTrajanja.Location = New System.Drawing.Point(22, 341)
        Me.lblRokTrajanja.Name = "lblRokTrajanja"
        Me.lblRokTrajanja.Size = New System.Drawing.Size(68, 13)
        Me.lblRokTrajanja.TabIndex = 107
        Me.lblRokTrajanja.Text = "lblRokTrajanja"
        '
        'deRokTrajanja
        '
        Me.deRokTrajanja.EditValue = Nothing
        Me.deRokTrajanja.EnterMoveNextControl = True
        Me.deRokTrajanja.Location = New System.Drawing.Point(200, 337)
        Me.deRokTrajanja.Name = "deRokTrajanja"
        Me.deRokTrajanja.Properties.Appearance.Options.UseTextOptions = True
        Me.deRokTrajanja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deRokTrajanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRokTrajanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRokTrajanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRokTrajanja.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRokTrajanja.Properties.Mask.EditMask = ""
        Me.deRokTrajanja.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRokTrajanja.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRokTrajanja.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deRokTrajanja.Size = New System.Drawing.Size(90, 20)
        Me.deRokTrajanja.TabIndex = 8
        '
        'lblZavisni
        '
        Me.lblZavisni.Location = New System.Drawing.Point(22, 184)
        Me.lblZavisni.Name = "lblZavisni"
        Me.lblZavisni.Size = New System.Drawing.Size(43, 13)
        Me.lblZavisni.TabIndex = 82
        Me.lblZavisni.Text = "lblZavisni"
        '
        'lblFC
        '
        Me.lblFC.Location = New System.Drawing.Point(22, 158)
        Me.lblFC.Name = "lblFC"
        Me.lblFC.Size = New System.Drawing.Size(23, 13)
        Me.lblFC.TabIndex = 81
        Me.lblFC.Text = "lblFC"
        '
        'txtZavisniV2
        '
        Me.txtZavisniV2.Enabled = False
        Me.txtZavisniV2.EnterMoveNextControl = True
        Me.txtZavisniV2.Location = New System.Drawing.Point(432, 181)
        Me.txtZavisniV2.Name = "txtZavisniV2"
        Me.txtZavisniV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtZavisniV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtZavisniV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZavisniV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZavisniV2.Properties.MaxLength = 13
        Me.txtZavisniV2.Size = New System.Drawing.Size(90, 20)
        Me.txtZavisniV2.TabIndex = 80
        Me.txtZavisniV2.TabStop = False
        '
        'txtZavisni2
        '
        Me.txtZavisni2.Enabled = False
        Me.txtZavisni2.EnterMoveNextControl = True
        Me.txtZavisni2.Location = New System.Drawing.Point(336, 181)
        Me.txtZavisni2.Name = "txtZavisni2"
        Me.txtZavisni2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtZavisni2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtZavisni2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZavisni2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZavisni2.Properties.MaxLength = 13
        Me.txtZavisni2.Size = New System.Drawing.Size(90, 20)
        Me.txtZavisni2.TabIndex = 79
        Me.txtZavisni2.TabStop = False
        '
        'txtFV2
        '
        Me.txtFV2.Enabled = False
        Me.txtFV2.EnterMoveNextControl = True
        Me.txtFV2.Location = New System.Drawing.Point(432, 155)
        Me.txtFV2.Name = "txtFV2"
        Me.txtFV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFV2.Properties.MaxLength = 13
        Me.txtFV2.Size = New System.Drawing.Size(90, 20)
        Me.txtFV2.TabIndex = 78
        Me.txtFV2.TabStop = False
        '
        'txtFC2
        '
        Me.txtFC2.Enabled = False
        Me.txtFC2.EnterMoveNextControl = True
        Me.txtFC2.Location = New System.Drawing.Point(336, 155)
        Me.txtFC2.Name = "txtFC2"
        Me.txtFC2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFC2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFC2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFC2.Properties.MaxLength = 13
        Me.txtFC2.Size = New System.Drawing.Size(90, 20)
        Me.txtFC2.TabIndex = 77
        Me.txtFC2.TabStop = False
        '
        'chkKolicina
        '
        Me.chkKolicina.EnterMoveNextControl = True
        Me.chkKolicina.Location = New System.Drawing.Point(269, 70)
        Me.chkKolicina.Name = "chkKolicina"
        Me.chkKolicina.Properties.Caption = "chkKolicina"
        Me.chkKolicina.Size = New System.Drawing.Size(75, 20)
        Me.chkKolicina.TabIndex = 10
        '
        'lblInfoVracanje
        '
        Me.lblInfoVracanje.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblInfoVracanje.Appearance.Options.UseForeColor = True
        Me.lblInfoVracanje.Location = New System.Drawing.Point(336, 341)
        Me.lblInfoVracanje.Name = "lblInfoVracanje"
        Me.lblInfoVracanje.Size = New System.Drawing.Size(72, 13)
        Me.lblInfoVracanje.TabIndex = 76
        Me.lblInfoVracanje.Text = "lblInfoVracanje"
        Me.lblInfoVracanje.Visible = False
        '
        'gcStanja
        '
        Me.gcStanja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStanja.Controls.Add(Me.ProgressStanja)
        Me.gcStanja.Controls.Add(Me.lblNaSklad)
        Me.gcStanja.Controls.Add(Me.lblSaSklad)
        Me.gcStanja.Controls.Add(Me.lbnTekuceStanje2)
        Me.gcStanja.Controls.Add(Me.lbnKnjigStanje2)
        Me.gcStanja.Controls.Add(Me.lblTekuceStanje2)
        Me.gcStanja.Controls.Add(Me.lblKnjigStanje2)
        Me.gcStanja.Controls.Add(Me.lbnTekuceStanje1)
        Me.gcStanja.Controls.Add(Me.lbnKnjigStanje1)
        Me.gcStanja.Controls.Add(Me.lblTekuceStanje1)
        Me.gcStanja.Controls.Add(Me.lblKnjigStanje1)
        Me.gcStanja.Location = New System.Drawing.Point(803, 72)
        Me.gcStanja.Name = "gcStanja"
        Me.gcStanja.Size = New System.Drawing.Size(244, 195)
        Me.gcStanja.TabIndex = 75
        Me.gcStanja.Text = "gcStanja"
        '
        'ProgressStanja
        '
        Me.ProgressStanja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressStanja.Appearance.Options.UseBackColor = True
        Me.ProgressStanja.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressStanja.AppearanceCaption.Options.UseFont = True
        Me.ProgressStanja.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressStanja.AppearanceDescription.Options.UseFont = True
        Me.ProgressStanja.AutoHeight = True
        Me.ProgressStanja.AutoWidth = True
        Me.ProgressStanja.Caption = "Pričekajte"
        Me.ProgressStanja.Description = "Učitavanje..."
        Me.ProgressStanja.Location = New System.Drawing.Point(15, 97)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(112, 35)
        Me.ProgressStanja.TabIndex = 79
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'lblNaSklad
        '
        Me.lblNaSklad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaSklad.Location = New System.Drawing.Point(20, 126)
        Me.lblNaSklad.Name = "lblNaSklad"
        Me.lblNaSklad.Size = New System.Drawing.Size(48, 13)
        Me.lblNaSklad.TabIndex = 85
        Me.lblNaSklad.Text = "lblNaSklad"
        '
        'lblSaSklad
        '
        Me.lblSaSklad.Location = New System.Drawing.Point(15, 30)
        Me.lblSaSklad.Name = "lblSaSklad"
        Me.lblSaSklad.Size = New System.Drawing.Size(47, 13)
        Me.lblSaSklad.TabIndex = 84
        Me.lblSaSklad.Text = "lblSaSklad"
        '
        'lbnTekuceStanje2
        '
        Me.lbnTekuceStanje2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbnTekuceStanje2.Appearance.Options.UseTextOptions = True
        Me.lbnTekuceStanje2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnTekuceStanje2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnTekuceStanje2.Location = New System.Drawing.Point(131, 173)
        Me.lbnTekuceStanje2.Name = "lbnTekuceStanje2"
        Me.lbnTekuceStanje2.Size = New System.Drawing.Size(96, 13)
        Me.lbnTekuceStanje2.TabIndex = 83
        Me.lbnTekuceStanje2.Text = "lbnTekuceStanje"
        '
        'lbnKnjigStanje2
        '
        Me.lbnKnjigStanje2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbnKnjigStanje2.Appearance.Options.UseTextOptions = True
        Me.lbnKnjigStanje2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnKnjigStanje2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKnjigStanje2.Location = New System.Drawing.Point(131, 151)
        Me.lbnKnjigStanje2.Name = "lbnKnjigStanje2"
        Me.lbnKnjigStanje2.Size = New System.Drawing.Size(96, 13)
        Me.lbnKnjigStanje2.TabIndex = 82
        Me.lbnKnjigStanje2.Text = "lbnKnjigStanje"
        '
        'lblTekuceStanje2
        '
        Me.lblTekuceStanje2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTekuceStanje2.Location = New System.Drawing.Point(20, 173)
        Me.lblTekuceStanje2.Name = "lblTekuceStanje2"
        Me.lblTekuceStanje2.Size = New System.Drawing.Size(75, 13)
        Me.lblTekuceStanje2.TabIndex = 81
        Me.lblTekuceStanje2.Text = "lblTekuceStanje"
        '
        'lblKnjigStanje2
        '
        Me.lblKnjigStanje2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKnjigStanje2.Location = New System.Drawing.Point(20, 151)
        Me.lblKnjigStanje2.Name = "lblKnjigStanje2"
        Me.lblKnjigStanje2.Size = New System.Drawing.Size(64, 13)
        Me.lblKnjigStanje2.TabIndex = 80
        Me.lblKnjigStanje2.Text = "lblKnjigStanje"
        '
        'lbnTekuceStanje1
        '
        Me.lbnTekuceStanje1.Appearance.Options.UseTextOptions = True
        Me.lbnTekuceStanje1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnTekuceStanje1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnTekuceStanje1.Location = New System.Drawing.Point(131, 74)
        Me.lbnTekuceStanje1.Name = "lbnTekuceStanje1"
        Me.lbnTekuceStanje1.Size = New System.Drawing.Size(96, 13)
        Me.lbnTekuceStanje1.TabIndex = 31
        Me.lbnTekuceStanje1.Text = "lbnTekuceStanje"
        '
        'lbnKnjigStanje1
        '
        Me.lbnKnjigStanje1.Appearance.Options.UseTextOptions = True
        Me.lbnKnjigStanje1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnKnjigStanje1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKnjigStanje1.Location = New System.Drawing.Point(131, 52)
        Me.lbnKnjigStanje1.Name = "lbnKnjigStanje1"
        Me.lbnKnjigStanje1.Size = New System.Drawing.Size(96, 13)
        Me.lbnKnjigStanje1.TabIndex = 30
        Me.lbnKnjigStanje1.Text = "lbnKnjigStanje"
        '
        'lblTekuceStanje1
        '
        Me.lblTekuceStanje1.Location = New System.Drawing.Point(16, 74)
        Me.lblTekuceStanje1.Name = "lblTekuceStanje1"
        Me.lblTekuceStanje1.Size = New System.Drawing.Size(75, 13)
        Me.lblTekuceStanje1.TabIndex = 29
        Me.lblTekuceStanje1.Text = "lblTekuceStanje"
        '
        'lblKnjigStanje1
        '
        Me.lblKnjigStanje1.Location = New System.Drawing.Point(16, 52)
        Me.lblKnjigStanje1.Name = "lblKnjigStanje1"
        Me.lblKnjigStanje1.Size = New System.Drawing.Size(64, 13)
        Me.lblKnjigStanje1.TabIndex = 28
        Me.lblKnjigStanje1.Text = "lblKnjigStanje"
        '
        'lblSoba
        '
        Me.lblSoba.Location = New System.Drawing.Point(22, 124)
        Me.lblSoba.Name = "lblSoba"
        Me.lblSoba.Size = New System.Drawing.Size(34, 13)
        Me.lblSoba.TabIndex = 6
        Me.lblSoba.Text = "lblSoba"
        '
        'txtSoba
        '
        Me.txtSoba.EnterMoveNextControl = True
        Me.txtSoba.Location = New System.Drawing.Point(104, 121)
        Me.txtSoba.Name = "txtSoba"
        Me.txtSoba.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSoba.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSoba.Properties.MaxLength = 13
        Me.txtSoba.Size = New System.Drawing.Size(159, 20)
        Me.txtSoba.TabIndex = 7
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(957, 43)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.MaxLength = 13
        Me.txtPorezPos.Size = New System.Drawing.Size(90, 20)
        Me.txtPorezPos.TabIndex = 54
        '
        'txtTarifa
        '
        Me.txtTarifa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.EnterMoveNextControl = True
        Me.txtTarifa.Location = New System.Drawing.Point(897, 43)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Properties.MaxLength = 13
        Me.txtTarifa.Size = New System.Drawing.Size(54, 20)
        Me.txtTarifa.TabIndex = 53
        '
        'lblTarifa
        '
        Me.lblTarifa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTarifa.Location = New System.Drawing.Point(853, 46)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 50
        Me.lblTarifa.Text = "lblTarifa"
        '
        'lblNa
        '
        Me.lblNa.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNa.Appearance.Options.UseFont = True
        Me.lblNa.Appearance.Options.UseTextOptions = True
        Me.lblNa.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNa.Location = New System.Drawing.Point(336, 136)
        Me.lblNa.Name = "lblNa"
        Me.lblNa.Size = New System.Drawing.Size(186, 13)
        Me.lblNa.TabIndex = 49
        Me.lblNa.Text = "lblNa"
        '
        'lblSa
        '
        Me.lblSa.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSa.Appearance.Options.UseFont = True
        Me.lblSa.Appearance.Options.UseTextOptions = True
        Me.lblSa.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSa.Location = New System.Drawing.Point(104, 188)
        Me.lblSa.Name = "lblSa"
        Me.lblSa.Size = New System.Drawing.Size(186, 13)
        Me.lblSa.TabIndex = 48
        Me.lblSa.Text = "lblSa"
        '
        'txtMPV2
        '
        Me.txtMPV2.Enabled = False
        Me.txtMPV2.EnterMoveNextControl = True
        Me.txtMPV2.Location = New System.Drawing.Point(432, 311)
        Me.txtMPV2.Name = "txtMPV2"
        Me.txtMPV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMPV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMPV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMPV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMPV2.Properties.MaxLength = 13
        Me.txtMPV2.Size = New System.Drawing.Size(90, 20)
        Me.txtMPV2.TabIndex = 47
        Me.txtMPV2.TabStop = False
        '
        'txtPorV2
        '
        Me.txtPorV2.Enabled = False
        Me.txtPorV2.EnterMoveNextControl = True
        Me.txtPorV2.Location = New System.Drawing.Point(432, 286)
        Me.txtPorV2.Name = "txtPorV2"
        Me.txtPorV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorV2.Properties.MaxLength = 13
        Me.txtPorV2.Size = New System.Drawing.Size(90, 20)
        Me.txtPorV2.TabIndex = 46
        Me.txtPorV2.TabStop = False
        '
        'txtVPV2
        '
        Me.txtVPV2.Enabled = False
        Me.txtVPV2.EnterMoveNextControl = True
        Me.txtVPV2.Location = New System.Drawing.Point(432, 260)
        Me.txtVPV2.Name = "txtVPV2"
        Me.txtVPV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPV2.Properties.MaxLength = 13
        Me.txtVPV2.Size = New System.Drawing.Size(90, 20)
        Me.txtVPV2.TabIndex = 45
        Me.txtVPV2.TabStop = False
        '
        'txtMV2
        '
        Me.txtMV2.Enabled = False
        Me.txtMV2.EnterMoveNextControl = True
        Me.txtMV2.Location = New System.Drawing.Point(432, 233)
        Me.txtMV2.Name = "txtMV2"
        Me.txtMV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMV2.Properties.MaxLength = 13
        Me.txtMV2.Size = New System.Drawing.Size(90, 20)
        Me.txtMV2.TabIndex = 44
        Me.txtMV2.TabStop = False
        '
        'txtMPC2
        '
        Me.txtMPC2.Enabled = False
        Me.txtMPC2.EnterMoveNextControl = True
        Me.txtMPC2.Location = New System.Drawing.Point(336, 311)
        Me.txtMPC2.Name = "txtMPC2"
        Me.txtMPC2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMPC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMPC2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMPC2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMPC2.Properties.MaxLength = 13
        Me.txtMPC2.Size = New System.Drawing.Size(90, 20)
        Me.txtMPC2.TabIndex = 43
        Me.txtMPC2.TabStop = False
        '
        'txtPorez2
        '
        Me.txtPorez2.Enabled = False
        Me.txtPorez2.EnterMoveNextControl = True
        Me.txtPorez2.Location = New System.Drawing.Point(336, 286)
        Me.txtPorez2.Name = "txtPorez2"
        Me.txtPorez2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez2.Properties.MaxLength = 13
        Me.txtPorez2.Size = New System.Drawing.Size(90, 20)
        Me.txtPorez2.TabIndex = 42
        Me.txtPorez2.TabStop = False
        '
        'txtVPC2
        '
        Me.txtVPC2.Enabled = False
        Me.txtVPC2.EnterMoveNextControl = True
        Me.txtVPC2.Location = New System.Drawing.Point(336, 260)
        Me.txtVPC2.Name = "txtVPC2"
        Me.txtVPC2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPC2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPC2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPC2.Properties.MaxLength = 13
        Me.txtVPC2.Size = New System.Drawing.Size(90, 20)
        Me.txtVPC2.TabIndex = 41
        Me.txtVPC2.TabStop = False
        '
        'txtMarza2
        '
        Me.txtMarza2.Enabled = False
        Me.txtMarza2.EnterMoveNextControl = True
        Me.txtMarza2.Location = New System.Drawing.Point(336, 233)
        Me.txtMarza2.Name = "txtMarza2"
        Me.txtMarza2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarza2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarza2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarza2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarza2.Properties.MaxLength = 13
        Me.txtMarza2.Size = New System.Drawing.Size(90, 20)
        Me.txtMarza2.TabIndex = 40
        Me.txtMarza2.TabStop = False
        '
        'txtNV2
        '
        Me.txtNV2.Enabled = False
        Me.txtNV2.EnterMoveNextControl = True
        Me.txtNV2.Location = New System.Drawing.Point(432, 207)
        Me.txtNV2.Name = "txtNV2"
        Me.txtNV2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNV2.Properties.MaxLength = 13
        Me.txtNV2.Size = New System.Drawing.Size(90, 20)
        Me.txtNV2.TabIndex = 39
        Me.txtNV2.TabStop = False
        '
        'txtNC2
        '
        Me.txtNC2.Enabled = False
        Me.txtNC2.EnterMoveNextControl = True
        Me.txtNC2.Location = New System.Drawing.Point(336, 207)
        Me.txtNC2.Name = "txtNC2"
        Me.txtNC2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNC2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNC2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNC2.Properties.MaxLength = 13
        Me.txtNC2.Size = New System.Drawing.Size(90, 20)
        Me.txtNC2.TabIndex = 38
        Me.txtNC2.TabStop = False
        '
        'txtMPV1
        '
        Me.txtMPV1.Enabled = False
        Me.txtMPV1.EnterMoveNextControl = True
        Me.txtMPV1.Location = New System.Drawing.Point(200, 311)
        Me.txtMPV1.Name = "txtMPV1"
        Me.txtMPV1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMPV1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMPV1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMPV1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMPV1.Properties.MaxLength = 13
        Me.txtMPV1.Size = New System.Drawing.Size(90, 20)
        Me.txtMPV1.TabIndex = 37
        Me.txtMPV1.TabStop = False
        '
        'txtPorV1
        '
        Me.txtPorV1.Enabled = False
        Me.txtPorV1.EnterMoveNextControl = True
        Me.txtPorV1.Location = New System.Drawing.Point(200, 286)
        Me.txtPorV1.Name = "txtPorV1"
        Me.txtPorV1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorV1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorV1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorV1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorV1.Properties.MaxLength = 13
        Me.txtPorV1.Size = New System.Drawing.Size(90, 20)
        Me.txtPorV1.TabIndex = 36
        Me.txtPorV1.TabStop = False
        '
        'txtVPV1
        '
        Me.txtVPV1.Enabled = False
        Me.txtVPV1.EnterMoveNextControl = True
        Me.txtVPV1.Location = New System.Drawing.Point(200, 260)
        Me.txtVPV1.Name = "txtVPV1"
        Me.txtVPV1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPV1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPV1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPV1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPV1.Properties.MaxLength = 13
        Me.txtVPV1.Size = New System.Drawing.Size(90, 20)
        Me.txtVPV1.TabIndex = 35
        Me.txtVPV1.TabStop = False
        '
        'txtMV1
        '
        Me.txtMV1.Enabled = False
        Me.txtMV1.EnterMoveNextControl = True
        Me.txtMV1.Location = New System.Drawing.Point(200, 233)
        Me.txtMV1.Name = "txtMV1"
        Me.txtMV1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMV1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMV1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMV1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMV1.Properties.MaxLength = 13
        Me.txtMV1.Size = New System.Drawing.Size(90, 20)
        Me.txtMV1.TabIndex = 34
        Me.txtMV1.TabStop = False
        '
        'txtMPC1
        '
        Me.txtMPC1.Enabled = False
        Me.txtMPC1.EnterMoveNextControl = True
        Me.txtMPC1.Location = New System.Drawing.Point(104, 311)
        Me.txtMPC1.Name = "txtMPC1"
        Me.txtMPC1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMPC1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMPC1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMPC1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMPC1.Properties.MaxLength = 13
        Me.txtMPC1.Size = New System.Drawing.Size(90, 20)
        Me.txtMPC1.TabIndex = 33
        Me.txtMPC1.TabStop = False
        '
        'txtPorez1
        '
        Me.txtPorez1.Enabled = False
        Me.txtPorez1.EnterMoveNextControl = True
        Me.txtPorez1.Location = New System.Drawing.Point(104, 286)
        Me.txtPorez1.Name = "txtPorez1"
        Me.txtPorez1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez1.Properties.MaxLength = 13
        Me.txtPorez1.Size = New System.Drawing.Size(90, 20)
        Me.txtPorez1.TabIndex = 32
        Me.txtPorez1.TabStop = False
        '
        'txtVPC1
        '
        Me.txtVPC1.Enabled = False
        Me.txtVPC1.EnterMoveNextControl = True
        Me.txtVPC1.Location = New System.Drawing.Point(104, 260)
        Me.txtVPC1.Name = "txtVPC1"
        Me.txtVPC1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPC1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPC1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPC1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPC1.Properties.MaxLength = 13
        Me.txtVPC1.Size = New System.Drawing.Size(90, 20)
        Me.txtVPC1.TabIndex = 31
        Me.txtVPC1.TabStop = False
        '
        'txtMarza1
        '
        Me.txtMarza1.Enabled = False
        Me.txtMarza1.EnterMoveNextControl = True
        Me.txtMarza1.Location = New System.Drawing.Point(104, 233)
        Me.txtMarza1.Name = "txtMarza1"
        Me.txtMarza1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarza1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarza1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarza1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarza1.Properties.MaxLength = 13
        Me.txtMarza1.Size = New System.Drawing.Size(90, 20)
        Me.txtMarza1.TabIndex = 30
        Me.txtMarza1.TabStop = False
        '
        'txtNV1
        '
        Me.txtNV1.Enabled = False
        Me.txtNV1.EnterMoveNextControl = True
        Me.txtNV1.Location = New System.Drawing.Point(200, 207)
        Me.txtNV1.Name = "txtNV1"
        Me.txtNV1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNV1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNV1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNV1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNV1.Properties.MaxLength = 13
        Me.txtNV1.Size = New System.Drawing.Size(90, 20)
        Me.txtNV1.TabIndex = 29
        Me.txtNV1.TabStop = False
        '
        'txtNC1
        '
        Me.txtNC1.Enabled = False
        Me.txtNC1.EnterMoveNextControl = True
        Me.txtNC1.Location = New System.Drawing.Point(104, 207)
        Me.txtNC1.Name = "txtNC1"
        Me.txtNC1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNC1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNC1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNC1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNC1.Properties.MaxLength = 13
        Me.txtNC1.Size = New System.Drawing.Size(90, 20)
        Me.txtNC1.TabIndex = 28
        Me.txtNC1.TabStop = False
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.Location = New System.Drawing.Point(22, 314)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Size = New System.Drawing.Size(52, 13)
        Me.lblCijenaSa.TabIndex = 27
        Me.lblCijenaSa.Text = "lblCijenaSa"
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(22, 289)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(37, 13)
        Me.lblPorez.TabIndex = 26
        Me.lblPorez.Text = "lblPorez"
        '
        'lblCijenaBez
        '
        Me.lblCijenaBez.Location = New System.Drawing.Point(22, 263)
        Me.lblCijenaBez.Name = "lblCijenaBez"
        Me.lblCijenaBez.Size = New System.Drawing.Size(57, 13)
        Me.lblCijenaBez.TabIndex = 25
        Me.lblCijenaBez.Text = "lblCijenaBez"
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(22, 236)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 24
        Me.lblMarza.Text = "lblMarza"
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(22, 210)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 23
        Me.lblNC.Text = "lblNC"
        '
        'lblDodatniOpis
        '
        Me.lblDodatniOpis.Location = New System.Drawing.Point(22, 98)
        Me.lblDodatniOpis.Name = "lblDodatniOpis"
        Me.lblDodatniOpis.Size = New System.Drawing.Size(68, 13)
        Me.lblDodatniOpis.TabIndex = 4
        Me.lblDodatniOpis.Text = "lblDodatniOpis"
        '
        'txtDodatniOpis
        '
        Me.txtDodatniOpis.EnterMoveNextControl = True
        Me.txtDodatniOpis.Location = New System.Drawing.Point(104, 95)
        Me.txtDodatniOpis.Name = "txtDodatniOpis"
        Me.txtDodatniOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDodatniOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDodatniOpis.Properties.MaxLength = 250
        Me.txtDodatniOpis.Size = New System.Drawing.Size(473, 20)
        Me.txtDodatniOpis.TabIndex = 5
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(22, 72)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(104, 69)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Properties.Precision = 2
        Me.ceKolicina.Size = New System.Drawing.Size(159, 20)
        Me.ceKolicina.TabIndex = 3
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(104, 43)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(159, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(22, 46)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnSifra
        '
        Me.lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.Appearance.Options.UseTextOptions = True
        Me.lbnSifra.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(3, 10)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(1049, 21)
        Me.lbnSifra.TabIndex = 16
        Me.lbnSifra.Text = "lbnSifra"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(957, 330)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziSta.TabIndex = 10
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(861, 330)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiSta.TabIndex = 9
        Me.btnSnimiSta.Text = "btnSnimiSta"
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(212, 63)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(871, 493)
        Me.SCC.SplitterPosition = 203
        Me.SCC.TabIndex = 51
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GCSta
        '
        Me.GCSta.ContextMenuStrip = Me.cmStavke
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(871, 280)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cmStavke
        '
        Me.cmStavke.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_SerBrStavke, Me.cm_LokacijeStavke, Me.cm_UCDStavke, Me.cm_RokoviStavke, Me.cm_RokoviFEFO, Me.cm_RokoviNedostajuci, Me.ToolStripMenuItem6, Me.cm_KnjigaRokova})
        Me.cmStavke.Name = "cmStavke"
        Me.cmStavke.Size = New System.Drawing.Size(196, 164)
        '
        'cm_SerBrStavke
        '
        Me.cm_SerBrStavke.Image = CType(resources.GetObject("cm_SerBrStavke.Image"), System.Drawing.Image)
        Me.cm_SerBrStavke.Name = "cm_SerBrStavke"
        Me.cm_SerBrStavke.Size = New System.Drawing.Size(195, 22)
        Me.cm_SerBrStavke.Text = "cm_SerBrStavke"
        '
        'cm_LokacijeStavke
        '
        Me.cm_LokacijeStavke.Image = CType(resources.GetObject("cm_LokacijeStavke.Image"), System.Drawing.Image)
        Me.cm_LokacijeStavke.Name = "cm_LokacijeStavke"
        Me.cm_LokacijeStavke.Size = New System.Drawing.Size(195, 22)
        Me.cm_LokacijeStavke.Text = "cm_LokacijeStavke"
        '
        'cm_UCDStavke
        '
        Me.cm_UCDStavke.Image = CType(resources.GetObject("cm_UCDStavke.Image"), System.Drawing.Image)
        Me.cm_UCDStavke.Name = "cm_UCDStavke"
        Me.cm_UCDStavke.Size = New System.Drawing.Size(195, 22)
        Me.cm_UCDStavke.Text = "cm_UCDStavke"
        '
        'cm_RokoviStavke
        '
        Me.cm_RokoviStavke.Image = CType(resources.GetObject("cm_RokoviStavke.Image"), System.Drawing.Image)
        Me.cm_RokoviStavke.Name = "cm_RokoviStavke"
        Me.cm_RokoviStavke.Size = New System.Drawing.Size(195, 22)
        Me.cm_RokoviStavke.Text = "cm_RokoviStavke"
        '
        'cm_RokoviFEFO
        '
        Me.cm_RokoviFEFO.Image = CType(resources.GetObject("cm_RokoviFEFO.Image"), System.Drawing.Image)
        Me.cm_RokoviFEFO.Name = "cm_RokoviFEFO"
        Me.cm_RokoviFEFO.Size = New System.Drawing.Size(195, 22)
        Me.cm_RokoviFEFO.Text = "cm_RokoviFEFO"
        '
        'cm_RokoviNedostajuci
        '
        Me.cm_RokoviNedostajuci.Image = CType(resources.GetObject("cm_RokoviNedostajuci.Image"), System.Drawing.Image)
        Me.cm_RokoviNedostajuci.Name = "cm_RokoviNedostajuci"
        Me.cm_RokoviNedostajuci.Size = New System.Drawing.Size(195, 22)
        Me.cm_RokoviNedostajuci.Text = "cm_RokoviNedostajuci"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(192, 6)
        '
        'cm_KnjigaRokova
        '
        Me.cm_KnjigaRokova.Image = CType(resources.GetObject("cm_KnjigaRokova.Image"), System.Drawing.Image)
        Me.cm_KnjigaRokova.Name = "cm_KnjigaRokova"
        Me.cm_KnjigaRokova.Size = New System.Drawing.Size(195, 22)
        Me.cm_KnjigaRokova.Text = "cm_KnjigaRokova"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MPC, Me.colRMS_IZLAZNV, Me.colRMS_IZLAZMPV, Me.colRMS_NC2, Me.colRMS_MPC2, Me.colRMS_ULAZNV, Me.colRMS_ULAZMPV, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_TARIFA, Me.colRMS_OTACID, Me.colRMS_UNESENIBARKOD, Me.colRMS_ROK, Me.colRMS_POREZ})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsFilter.AllowFilterEditor = False
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_MPC2
        '
        Me.colRMS_MPC2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC2.FieldName = "RMS_MPC2"
        Me.colRMS_MPC2.Name = "colRMS_MPC2"
        Me.colRMS_MPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC2.Visible = True
        Me.colRMS_MPC2.VisibleIndex = 9
        Me.colRMS_MPC2.Width = 61
        '
        'colRMS_ULAZNV
        '
        Me.colRMS_ULAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZNV.FieldName = "RMS_ULAZNV"
        Me.colRMS_ULAZNV.Name = "colRMS_ULAZNV"
        Me.colRMS_ULAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZNV", "{0:n2}", CType(0D, Decimal))})
        Me.colRMS_ULAZNV.Visible = True
        Me.colRMS_ULAZNV.VisibleIndex = 10
        Me.colRMS_ULAZNV.Width = 61
        '
        'colRMS_ULAZMPV
        '
        Me.colRMS_ULAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZMPV.FieldName = "RMS_ULAZMPV"
        Me.colRMS_ULAZMPV.Name = "colRMS_ULAZMPV"
        Me.colRMS_ULAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZMPV", "{0:n2}", CType(0D, Decimal))})
        Me.colRMS_ULAZMPV.Visible = True
        Me.colRMS_ULAZMPV.VisibleIndex = 11
        Me.colRMS_ULAZMPV.Width = 61
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_TARIFA.Visible = True
        Me.colRMS_TARIFA.VisibleIndex = 12
        Me.colRMS_TARIFA.Width = 72
        '
        'colRMS_OTACID
        '
        Me.colRMS_OTACID.FieldName = "RMS_OTACID"
        Me.colRMS_OTACID.Name = "colRMS_OTACID"
        Me.colRMS_OTACID.OptionsColumn.AllowEdit = False
        Me.colRMS_OTACID.OptionsColumn.AllowFocus = False
        Me.colRMS_OTACID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_OTACID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.Caption = "GridColumn1"
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.Caption = "GridColumn1"
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lbnPrevoznik)
        Me.pnlZag.Controls.Add(Me.txtPrevoznik)
        Me.pnlZag.Controls.Add(Me.lblPrevoznik)
        Me.pnlZag.Controls.Add(Me.lblOznaka)
        Me.pnlZag.Controls.Add(Me.txtOznaka)
        Me.pnlZag.Controls.Add(Me.txtTKM)
        Me.pnlZag.Controls.Add(Me.lblTKM)
        Me.pnlZag.Controls.Add(Me.rgVrstaUnosa)
        Me.pnlZag.Controls.Add(Me.GCZavTroskovi)
        Me.pnlZag.Controls.Add(Me.btnNoviZavisni)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.txtKonto1)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Controls.Add(Me.lblKonto1)
        Me.pnlZag.Controls.Add(Me.GCCijene)
        Me.pnlZag.Controls.Add(Me.cboKonto2)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.lblKonto2)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Location = New System.Drawing.Point(960, 56)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(952, 538)
        Me.pnlZag.TabIndex = 64
        Me.pnlZag.Visible = False
        '
        'lbnPrevoznik
        '
        Me.lbnPrevoznik.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPrevoznik.Appearance.Options.UseFont = True
        Me.lbnPrevoznik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnPrevoznik.Location = New System.Drawing.Point(298, 177)
        Me.lbnPrevoznik.Name = "lbnPrevoznik"
        Me.lbnPrevoznik.Size = New System.Drawing.Size(60, 13)
        Me.lbnPrevoznik.TabIndex = 39
        Me.lbnPrevoznik.Text = "lbnPrevoznik"
        '
        'txtPrevoznik
        '
        Me.txtPrevoznik.EnterMoveNextControl = True
        Me.txtPrevoznik.Location = New System.Drawing.Point(153, 174)
        Me.txtPrevoznik.Name = "txtPrevoznik"
        Me.txtPrevoznik.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrevoznik.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrevoznik.Properties.MaxLength = 10
        Me.txtPrevoznik.Size = New System.Drawing.Size(139, 20)
        Me.txtPrevoznik.TabIndex = 13
        '
        'lblPrevoznik
        '
        Me.lblPrevoznik.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrevoznik.Appearance.Options.UseFont = True
        Me.lblPrevoznik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrevoznik.Location = New System.Drawing.Point(45, 177)
        Me.lblPrevoznik.Name = "lblPrevoznik"
        Me.lblPrevoznik.Size = New System.Drawing.Size(56, 13)
        Me.lblPrevoznik.TabIndex = 12
        Me.lblPrevoznik.Text = "lblPrevoznik"
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(310, 151)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 38
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(362, 148)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(129, 20)
        Me.txtOznaka.TabIndex = 11
        '
        'txtTKM
        '
        Me.txtTKM.EnterMoveNextControl = True
        Me.txtTKM.Location = New System.Drawing.Point(153, 148)
        Me.txtTKM.Name = "txtTKM"
        Me.txtTKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTKM.Properties.MaxLength = 10
        Me.txtTKM.Size = New System.Drawing.Size(139, 20)
        Me.txtTKM.TabIndex = 10
        '
        'lblTKM
        '
        Me.lblTKM.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTKM.Appearance.Options.UseFont = True
        Me.lblTKM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTKM.Location = New System.Drawing.Point(45, 151)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Size = New System.Drawing.Size(30, 13)
        Me.lblTKM.TabIndex = 9
        Me.lblTKM.Text = "lblTKM"
        '
        'rgVrstaUnosa
        '
        Me.rgVrstaUnosa.EditValue = CType(0, Short)
        Me.rgVrstaUnosa.EnterMoveNextControl = True
        Me.rgVrstaUnosa.Location = New System.Drawing.Point(153, 5)
        Me.rgVrstaUnosa.Name = "rgVrstaUnosa"
        Me.rgVrstaUnosa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaUnosa.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaUnosa.Properties.Columns = 3
        Me.rgVrstaUnosa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "jednostavNI"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "uvoZ")})
        Me.rgVrstaUnosa.Size = New System.Drawing.Size(259, 33)
        Me.rgVrstaUnosa.TabIndex = 0
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(869, 18)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 14
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'PrijenosniceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1087, 603)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.TLV)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PrijenosniceForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(922, 578)
        Me.Name = "PrijenosniceForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrijenosniceForm"
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_ImageCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZavTroskovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZavTroskovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCijene, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCCijene.ResumeLayout(False)
        CType(Me.rgVrstaCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKonto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZavisniV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZavisni2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStanja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcStanja.ResumeLayout(False)
        Me.gcStanja.PerformLayout()
        CType(Me.txtSoba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMPV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMPC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarza2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMPV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMPC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarza1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmStavke.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtPrevoznik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrstaUnosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
