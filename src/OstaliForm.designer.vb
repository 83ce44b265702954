Partial Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OstaliForm))
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlv_SamoOpis = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NewTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Kopiranje = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_SerBr = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Lokacije = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_UCD = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Rokovi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_KontrolaCijena = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_TKM = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_provjeraPomocneEvidencije = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_TKM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnerNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cmStavke = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_SerBrStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_LokacijeStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_UCDStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RokoviStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZMARZAV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZPOREZV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintLabele = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaoUlaz = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaoIzlaz = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaoIzlaz2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintSkartPoUCD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPovratDobavljacu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPovratDobavljacuBarkod = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintajPopis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportDeklaracijeCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.MyBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisKopiranjeDokumenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgledForme = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnExportJedinicneDeklaracije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportKolicinskeDeklaracije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisRascjepaDefinicija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisTransformacija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisRascjepaProdaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRevalorizacija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKontrolaCijena = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzPomocnih = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUskladjenjeRokova = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAutoSizeForme = New DevExpress.XtraBars.BarButtonItem()
        Me.subMenuImport = New DevExpress.XtraBars.BarSubItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZamjeniUlazIzlaz = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOdLagera = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcStanja = New DevExpress.XtraEditors.GroupControl()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.lbnTekuceStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKnjigStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTekuceStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigStanje1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSlobodanUnos = New DevExpress.XtraEditors.CheckEdit()
        Me.lblMPV = New DevExpress.XtraEditors.LabelControl()
        Me.lblPorezV = New DevExpress.XtraEditors.LabelControl()
        Me.lblVPV = New DevExpress.XtraEditors.LabelControl()
        Me.lblMarzaV = New DevExpress.XtraEditors.LabelControl()
        Me.lblNV = New DevExpress.XtraEditors.LabelControl()
        Me.lblKol = New DevExpress.XtraEditors.LabelControl()
        Me.lblIzlaz = New DevExpress.XtraEditors.LabelControl()
        Me.txtIzlazPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtIzlazVPV = New DevExpress.XtraEditors.TextEdit()
        Me.txtIzlazMarza = New DevExpress.XtraEditors.TextEdit()
        Me.ceIzlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIzlazNV = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIzlazMPV = New DevExpress.XtraEditors.CalcEdit()
        Me.lblRokTrajanja = New DevExpress.XtraEditors.LabelControl()
        Me.deRokTrajanja = New DevExpress.XtraEditors.DateEdit()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupStavke = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.txtUlazPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.txtUlazVPV = New DevExpress.XtraEditors.TextEdit()
        Me.lblCijenaBez = New DevExpress.XtraEditors.LabelControl()
        Me.txtUlazMarza = New DevExpress.XtraEditors.TextEdit()
        Me.txtMarza = New DevExpress.XtraEditors.TextEdit()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorezPos = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaSa = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.lblUlaz = New DevExpress.XtraEditors.LabelControl()
        Me.ceUlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceNC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceUlazNV = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceUlazMPV = New DevExpress.XtraEditors.CalcEdit()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.lblKontoPar = New DevExpress.XtraEditors.LabelControl()
        Me.lbnDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.txtDobavljac = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.txtTKM = New DevExpress.XtraEditors.TextEdit()
        Me.lblTKM = New DevExpress.XtraEditors.LabelControl()
        Me.txtPodVD = New DevExpress.XtraEditors.TextEdit()
        Me.lblPodVD = New DevExpress.XtraEditors.LabelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipDok = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipDok = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmStavke.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.gcStanja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcStanja.SuspendLayout()
        CType(Me.ceSlobodanUnos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIzlazPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIzlazVPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIzlazMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIzlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIzlazNV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIzlazMPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUlazPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUlazVPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUlazMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUlazNV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUlazMPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPodVD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TLV
        '
        Me.TLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID, Me.tlv_SamoOpis})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Location = New System.Drawing.Point(3, 3)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(203, 568)
        Me.TLV.TabIndex = 3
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
        Me.tlvVrstaPrava.Caption = "TreeListColumn1"
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvID
        '
        Me.tlvID.Caption = "TreeListColumn1"
        Me.tlvID.FieldName = "ID"
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvParentID
        '
        Me.tlvParentID.Caption = "TreeListColumn1"
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlv_SamoOpis
        '
        Me.tlv_SamoOpis.FieldName = "SAMOOPIS"
        Me.tlv_SamoOpis.Name = "tlv_SamoOpis"
        Me.tlv_SamoOpis.OptionsColumn.ShowInCustomizationForm = False
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(869, 12)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 19
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(212, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 18
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(9, 24)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 3
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(212, 60)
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
        Me.SCC.Size = New System.Drawing.Size(760, 473)
        Me.SCC.SplitterPosition = 176
        Me.SCC.TabIndex = 52
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GCZag
        '
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCZag.Location = New System.Drawing.Point(0, 0)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(760, 176)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem2, Me.cm_Kopiranje, Me.cm_SerBr, Me.cm_Lokacije, Me.cm_UCD, Me.cm_Rokovi, Me.ToolStripMenuItem3, Me.cm_KontrolaCijena, Me.cm_TKM, Me.cm_provjeraPomocneEvidencije})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(248, 334)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(247, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(244, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(247, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(247, 26)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(247, 26)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(244, 6)
        '
        'cm_Kopiranje
        '
        Me.cm_Kopiranje.Image = CType(resources.GetObject("cm_Kopiranje.Image"), System.Drawing.Image)
        Me.cm_Kopiranje.Name = "cm_Kopiranje"
        Me.cm_Kopiranje.Size = New System.Drawing.Size(247, 26)
        Me.cm_Kopiranje.Text = "cm_Kopiranje"
        '
        'cm_SerBr
        '
        Me.cm_SerBr.Image = CType(resources.GetObject("cm_SerBr.Image"), System.Drawing.Image)
        Me.cm_SerBr.Name = "cm_SerBr"
        Me.cm_SerBr.Size = New System.Drawing.Size(247, 26)
        Me.cm_SerBr.Text = "cm_SerBr"
        '
        'cm_Lokacije
        '
        Me.cm_Lokacije.Image = CType(resources.GetObject("cm_Lokacije.Image"), System.Drawing.Image)
        Me.cm_Lokacije.Name = "cm_Lokacije"
        Me.cm_Lokacije.Size = New System.Drawing.Size(247, 26)
        Me.cm_Lokacije.Text = "cm_Lokacije"
        '
        'cm_UCD
        '
        Me.cm_UCD.Image = CType(resources.GetObject("cm_UCD.Image"), System.Drawing.Image)
        Me.cm_UCD.Name = "cm_UCD"
        Me.cm_UCD.Size = New System.Drawing.Size(247, 26)
        Me.cm_UCD.Text = "cm_UCD"
        '
        'cm_Rokovi
        '
        Me.cm_Rokovi.Image = CType(resources.GetObject("cm_Rokovi.Image"), System.Drawing.Image)
        Me.cm_Rokovi.Name = "cm_Rokovi"
        Me.cm_Rokovi.Size = New System.Drawing.Size(247, 26)
        Me.cm_Rokovi.Text = "cm_Rokovi"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(244, 6)
        '
        'cm_KontrolaCijena
        '
        Me.cm_KontrolaCijena.Image = CType(resources.GetObject("cm_KontrolaCijena.Image"), System.Drawing.Image)
        Me.cm_KontrolaCijena.Name = "cm_KontrolaCijena"
        Me.cm_KontrolaCijena.Size = New System.Drawing.Size(247, 26)
        Me.cm_KontrolaCijena.Text = "cm_KontrolaCijena"
        '
        'cm_TKM
        '
        Me.cm_TKM.Image = CType(resources.GetObject("cm_TKM.Image"), System.Drawing.Image)
        Me.cm_TKM.Name = "cm_TKM"
        Me.cm_TKM.Size = New System.Drawing.Size(247, 26)
        Me.cm_TKM.Text = "cm_TKM"
        '
        'cm_provjeraPomocneEvidencije
        '
        Me.cm_provjeraPomocneEvidencije.Image = CType(resources.GetObject("cm_provjeraPomocneEvidencije.Image"), System.Drawing.Image)
        Me.cm_provjeraPomocneEvidencije.Name = "cm_provjeraPomocneEvidencije"
        Me.cm_provjeraPomocneEvidencije.Size = New System.Drawing.Size(247, 26)
        Me.cm_provjeraPomocneEvidencije.Text = "cm_provjeraPomocneEvidencije"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_DOKPRATECI, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_OTAC_ID, Me.colRMZ_DDC, Me.colRMZ_TKM, Me.colRMZ_PARTNER, Me.colPartnerNaziv, Me.colULAZMPV, Me.colIZLAZMPV, Me.colULAZNV, Me.colIZLAZNV, Me.colRMZ_NAPOMENA})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsFilter.AllowFilterEditor = False
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowFooter = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colDOCFLAG
        '
        Me.colDOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.colDOCFLAG.FieldName = "DOCFLAG"
        Me.colDOCFLAG.Name = "colDOCFLAG"
        Me.colDOCFLAG.OptionsColumn.AllowEdit = False
        Me.colDOCFLAG.OptionsColumn.AllowFocus = False
        Me.colDOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowMove = False
        Me.colDOCFLAG.OptionsColumn.AllowShowHide = False
        Me.colDOCFLAG.OptionsColumn.AllowSize = False
        Me.colDOCFLAG.OptionsColumn.FixedWidth = True
        Me.colDOCFLAG.OptionsColumn.ShowCaption = False
        Me.colDOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.colDOCFLAG.Visible = True
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 39
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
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
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 1
        Me.colRMZ_SKLADISTE.Width = 90
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 101
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 95
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMZ_DOKPRATECI.Visible = True
        Me.colRMZ_DOKPRATECI.VisibleIndex = 3
        Me.colRMZ_DOKPRATECI.Width = 224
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
        Me.colRMZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMZ_PodVD.Width = 258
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
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 4
        Me.colRMZ_OBRJED.Width = 96
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Visible = True
        Me.colOBRJEDNAZIV.VisibleIndex = 5
        Me.colOBRJEDNAZIV.Width = 101
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_TKM
        '
        Me.colRMZ_TKM.FieldName = "RMZ_TKM"
        Me.colRMZ_TKM.Name = "colRMZ_TKM"
        Me.colRMZ_TKM.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM.OptionsColumn.AllowFocus = False
        Me.colRMZ_TKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colPartnerNaziv
        '
        Me.colPartnerNaziv.FieldName = "PartnerNaziv"
        Me.colPartnerNaziv.Name = "colPartnerNaziv"
        Me.colPartnerNaziv.OptionsColumn.AllowEdit = False
        Me.colPartnerNaziv.OptionsColumn.AllowFocus = False
        Me.colPartnerNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colULAZMPV
        '
        Me.colULAZMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colULAZMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colULAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZMPV.Caption = "ulazmpv"
        Me.colULAZMPV.DisplayFormat.FormatString = "n2"
        Me.colULAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colULAZMPV.FieldName = "ULAZMPV"
        Me.colULAZMPV.Name = "colULAZMPV"
        Me.colULAZMPV.OptionsColumn.AllowEdit = False
        Me.colULAZMPV.OptionsColumn.AllowFocus = False
        Me.colULAZMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colULAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ULAZMPV", "{0:n2}")})
        '
        'colIZLAZMPV
        '
        Me.colIZLAZMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colIZLAZMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZMPV.Caption = "izlaz MPV"
        Me.colIZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colIZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZMPV.FieldName = "IZLAZMPV"
        Me.colIZLAZMPV.Name = "colIZLAZMPV"
        Me.colIZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colIZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colIZLAZMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZLAZMPV", "{0:n2}")})
        '
        'colULAZNV
        '
        Me.colULAZNV.AppearanceCell.Options.UseTextOptions = True
        Me.colULAZNV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colULAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZNV.Caption = "ulaz nv"
        Me.colULAZNV.DisplayFormat.FormatString = "n2"
        Me.colULAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colULAZNV.FieldName = "ULAZNV"
        Me.colULAZNV.Name = "colULAZNV"
        Me.colULAZNV.OptionsColumn.AllowEdit = False
        Me.colULAZNV.OptionsColumn.AllowFocus = False
        Me.colULAZNV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ULAZNV", "{0:n2}")})
        '
        'colIZLAZNV
        '
        Me.colIZLAZNV.AppearanceCell.Options.UseTextOptions = True
        Me.colIZLAZNV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZNV.Caption = "izlaznv"
        Me.colIZLAZNV.DisplayFormat.FormatString = "n2"
        Me.colIZLAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZNV.FieldName = "IZLAZNV"
        Me.colIZLAZNV.Name = "colIZLAZNV"
        Me.colIZLAZNV.OptionsColumn.AllowEdit = False
        Me.colIZLAZNV.OptionsColumn.AllowFocus = False
        Me.colIZLAZNV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZLAZNV", "{0:n2}")})
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "napomena"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_NAPOMENA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GCSta
        '
        Me.GCSta.ContextMenuStrip = Me.cmStavke
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(760, 293)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cmStavke
        '
        Me.cmStavke.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmStavke.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_SerBrStavke, Me.cm_LokacijeStavke, Me.cm_UCDStavke, Me.cm_RokoviStavke})
        Me.cmStavke.Name = "cmStavke"
        Me.cmStavke.Size = New System.Drawing.Size(178, 108)
        '
        'cm_SerBrStavke
        '
        Me.cm_SerBrStavke.Image = CType(resources.GetObject("cm_SerBrStavke.Image"), System.Drawing.Image)
        Me.cm_SerBrStavke.Name = "cm_SerBrStavke"
        Me.cm_SerBrStavke.Size = New System.Drawing.Size(177, 26)
        Me.cm_SerBrStavke.Text = "cm_SerBrStavke"
        '
        'cm_LokacijeStavke
        '
        Me.cm_LokacijeStavke.Image = CType(resources.GetObject("cm_LokacijeStavke.Image"), System.Drawing.Image)
        Me.cm_LokacijeStavke.Name = "cm_LokacijeStavke"
        Me.cm_LokacijeStavke.Size = New System.Drawing.Size(177, 26)
        Me.cm_LokacijeStavke.Text = "cm_LokacijeStavke"
        '
        'cm_UCDStavke
        '
        Me.cm_UCDStavke.Image = CType(resources.GetObject("cm_UCDStavke.Image"), System.Drawing.Image)
        Me.cm_UCDStavke.Name = "cm_UCDStavke"
        Me.cm_UCDStavke.Size = New System.Drawing.Size(177, 26)
        Me.cm_UCDStavke.Text = "cm_UCDStavke"
        '
        'cm_RokoviStavke
        '
        Me.cm_RokoviStavke.Image = CType(resources.GetObject("cm_RokoviStavke.Image"), System.Drawing.Image)
        Me.cm_RokoviStavke.Name = "cm_RokoviStavke"
        Me.cm_RokoviStavke.Size = New System.Drawing.Size(177, 26)
        Me.cm_RokoviStavke.Text = "cm_RokoviStavke"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_ULAZ, Me.colRMS_ULAZNV, Me.colRMS_ULAZVPV, Me.colRMS_ULAZMPV, Me.colRMS_IZLAZ, Me.colRMS_IZLAZNV, Me.colRMS_IZLAZMPV, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_STATUS, Me.colRMS_UNESENIBARKOD, Me.colRMS_ROK, Me.colRMS_POS_UDIOZAVODA, Me.colART_CARINSKATARIFA, Me.colRMS_OTACID, Me.colRMS_FC, Me.colRMS_ULAZMARZAV, Me.colRMS_ULAZPOREZV})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsCustomization.AllowGroup = False
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsFilter.AllowFilterEditor = False
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "ID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 68
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 120
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 60
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_ULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZ", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        Me.colRMS_ULAZ.Width = 59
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
        Me.colRMS_ULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZNV", "{0:n2}")})
        Me.colRMS_ULAZNV.Visible = True
        Me.colRMS_ULAZNV.VisibleIndex = 4
        Me.colRMS_ULAZNV.Width = 59
        '
        'colRMS_ULAZVPV
        '
        Me.colRMS_ULAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZVPV.FieldName = "RMS_ULAZVPV"
        Me.colRMS_ULAZVPV.Name = "colRMS_ULAZVPV"
        Me.colRMS_ULAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZVPV", "{0:n2}")})
        Me.colRMS_ULAZVPV.Width = 87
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
        Me.colRMS_ULAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZMPV", "{0:n2}")})
        Me.colRMS_ULAZMPV.Visible = True
        Me.colRMS_ULAZMPV.VisibleIndex = 5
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
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_IZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZ", "{0:n2}")})
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 6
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
        Me.colRMS_IZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}")})
        Me.colRMS_IZLAZNV.Visible = True
        Me.colRMS_IZLAZNV.VisibleIndex = 7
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
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}")})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 8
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
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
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
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_ROK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_ROK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ROK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_UDIOZAVODA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colART_CARINSKATARIFA
        '
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowFocus = False
        Me.colART_CARINSKATARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_OTACID
        '
        Me.colRMS_OTACID.FieldName = "RMS_OTACID"
        Me.colRMS_OTACID.Name = "colRMS_OTACID"
        Me.colRMS_OTACID.OptionsColumn.AllowEdit = False
        Me.colRMS_OTACID.OptionsColumn.AllowFocus = False
        Me.colRMS_OTACID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_FC
        '
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_ULAZMARZAV
        '
        Me.colRMS_ULAZMARZAV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZMARZAV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZMARZAV.Caption = "marzav"
        Me.colRMS_ULAZMARZAV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZMARZAV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZMARZAV.FieldName = "RMS_ULAZMARZAV"
        Me.colRMS_ULAZMARZAV.Name = "colRMS_ULAZMARZAV"
        Me.colRMS_ULAZMARZAV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZMARZAV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZMARZAV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZMARZAV", "{0:n2}")})
        '
        'colRMS_ULAZPOREZV
        '
        Me.colRMS_ULAZPOREZV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZPOREZV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZPOREZV.Caption = "GridColumn2"
        Me.colRMS_ULAZPOREZV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZPOREZV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZPOREZV.FieldName = "RMS_ULAZPOREZV"
        Me.colRMS_ULAZPOREZV.Name = "colRMS_ULAZPOREZV"
        Me.colRMS_ULAZPOREZV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZPOREZV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZPOREZV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZPOREZV", "{0:n2}")})
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(539, 539)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 58
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(321, 539)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 57
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKaoUlaz, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKaoIzlaz), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKaoIzlaz2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintSkartPoUCD, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPovratDobavljacu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPovratDobavljacuBarkod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajPopis, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportDeklaracijeCSV)})
        Me.PopupPrint.Manager = Me.MyBarManager
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintLabele
        '
        Me.btnPrintLabele.Caption = "btnPrintLabele"
        Me.btnPrintLabele.Id = 8
        Me.btnPrintLabele.Name = "btnPrintLabele"
        '
        'btnKaoUlaz
        '
        Me.btnKaoUlaz.Caption = "btnKaoUlaz"
        Me.btnKaoUlaz.Id = 13
        Me.btnKaoUlaz.ImageOptions.Image = CType(resources.GetObject("btnKaoUlaz.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKaoUlaz.Name = "btnKaoUlaz"
        '
        'btnKaoIzlaz
        '
        Me.btnKaoIzlaz.Caption = "btnKaoIzlaz"
        Me.btnKaoIzlaz.Id = 12
        Me.btnKaoIzlaz.ImageOptions.Image = CType(resources.GetObject("btnKaoIzlaz.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKaoIzlaz.Name = "btnKaoIzlaz"
        '
        'btnKaoIzlaz2
        '
        Me.btnKaoIzlaz2.Caption = "btnKaoIzlaz2"
        Me.btnKaoIzlaz2.Id = 22
        Me.btnKaoIzlaz2.Name = "btnKaoIzlaz2"
        '
        'btnPrintSkartPoUCD
        '
        Me.btnPrintSkartPoUCD.Caption = "btnPrintSkartPoUCD"
        Me.btnPrintSkartPoUCD.Id = 14
        Me.btnPrintSkartPoUCD.ImageOptions.Image = CType(resources.GetObject("btnPrintSkartPoUCD.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintSkartPoUCD.Name = "btnPrintSkartPoUCD"
        '
        'btnPovratDobavljacu
        '
        Me.btnPovratDobavljacu.Caption = "btnPovratDobavljacu"
        Me.btnPovratDobavljacu.Id = 18
        Me.btnPovratDobavljacu.ImageOptions.Image = CType(resources.GetObject("btnPovratDobavljacu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPovratDobavljacu.Name = "btnPovratDobavljacu"
        '
        'btnPovratDobavljacuBarkod
        '
        Me.btnPovratDobavljacuBarkod.Caption = "btnPovratDobavljacuBarkod"
        Me.btnPovratDobavljacuBarkod.Id = 19
        Me.btnPovratDobavljacuBarkod.ImageOptions.Image = CType(resources.GetObject("btnPovratDobavljacuBarkod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPovratDobavljacuBarkod.Name = "btnPovratDobavljacuBarkod"
        '
        'btnPrintajPopis
        '
        Me.btnPrintajPopis.Caption = "btnPrintajPopis"
        Me.btnPrintajPopis.Id = 15
        Me.btnPrintajPopis.ImageOptions.Image = CType(resources.GetObject("btnPrintajPopis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintajPopis.Name = "btnPrintajPopis"
        '
        'btnExportDeklaracijeCSV
        '
        Me.btnExportDeklaracijeCSV.Caption = "btnExportDeklaracijeCSV"
        Me.btnExportDeklaracijeCSV.Id = 23
        Me.btnExportDeklaracijeCSV.Name = "btnExportDeklaracijeCSV"
        '
        'MyBarManager
        '
        Me.MyBarManager.DockControls.Add(Me.barDockControlTop)
        Me.MyBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.MyBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.MyBarManager.DockControls.Add(Me.barDockControlRight)
        Me.MyBarManager.Form = Me
        Me.MyBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisKopiranjeDokumenta, Me.btnSnimiIzgledForme, Me.btnVratiIzgled, Me.btnSnimiStaZatvori, Me.BarStaticItem1, Me.btnExportJedinicneDeklaracije, Me.btnExportKolicinskeDeklaracije, Me.btnServisRascjepaDefinicija, Me.btnServisTransformacija, Me.btnServisRascjepaProdaja, Me.btnPrintLabele, Me.btnRevalorizacija, Me.btnKontrolaCijena, Me.btnIzPomocnih, Me.btnKaoIzlaz, Me.btnKaoUlaz, Me.btnPrintSkartPoUCD, Me.btnPrintajPopis, Me.btnUskladjenjeRokova, Me.btnAutoSizeForme, Me.btnPovratDobavljacu, Me.btnPovratDobavljacuBarkod, Me.subMenuImport, Me.btnImportExcel, Me.btnKaoIzlaz2, Me.btnExportDeklaracijeCSV, Me.btnZamjeniUlazIzlaz, Me.btnOdLagera})
        Me.MyBarManager.MaxItemId = 26
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.MyBarManager
        Me.barDockControlTop.Size = New System.Drawing.Size(978, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 575)
        Me.barDockControlBottom.Manager = Me.MyBarManager
        Me.barDockControlBottom.Size = New System.Drawing.Size(978, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.MyBarManager
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 575)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(978, 0)
        Me.barDockControlRight.Manager = Me.MyBarManager
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 575)
        '
        'btnServisKopiranjeDokumenta
        '
        Me.btnServisKopiranjeDokumenta.Caption = "btnServisKopiranjeDokumenta"
        Me.btnServisKopiranjeDokumenta.Id = 0
        Me.btnServisKopiranjeDokumenta.ImageOptions.Image = CType(resources.GetObject("btnServisKopiranjeDokumenta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisKopiranjeDokumenta.Name = "btnServisKopiranjeDokumenta"
        '
        'btnSnimiIzgledForme
        '
        Me.btnSnimiIzgledForme.Caption = "btnSnimiIzgledForme"
        Me.btnSnimiIzgledForme.Id = 3
        Me.btnSnimiIzgledForme.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgledForme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgledForme.Name = "btnSnimiIzgledForme"
        '
        'btnVratiIzgled
        '
        Me.btnVratiIzgled.Caption = "btnVratiIzgled"
        Me.btnVratiIzgled.Id = 5
        Me.btnVratiIzgled.ImageOptions.Image = CType(resources.GetObject("btnVratiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVratiIzgled.Name = "btnVratiIzgled"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 1
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "kkk"
        Me.BarStaticItem1.Id = 2
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'btnExportJedinicneDeklaracije
        '
        Me.btnExportJedinicneDeklaracije.Caption = "btnExportJedinicneDeklaracije"
        Me.btnExportJedinicneDeklaracije.Id = 3
        Me.btnExportJedinicneDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportJedinicneDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportJedinicneDeklaracije.Name = "btnExportJedinicneDeklaracije"
        '
        'btnExportKolicinskeDeklaracije
        '
        Me.btnExportKolicinskeDeklaracije.Caption = "btnExportKolicinskeDeklaracije"
        Me.btnExportKolicinskeDeklaracije.Id = 4
        Me.btnExportKolicinskeDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracije.Name = "btnExportKolicinskeDeklaracije"
        '
        'btnServisRascjepaDefinicija
        '
        Me.btnServisRascjepaDefinicija.Caption = "btnServisRascjepaDefinicija"
        Me.btnServisRascjepaDefinicija.Id = 5
        Me.btnServisRascjepaDefinicija.ImageOptions.Image = CType(resources.GetObject("btnServisRascjepaDefinicija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisRascjepaDefinicija.Name = "btnServisRascjepaDefinicija"
        '
        'btnServisTransformacija
        '
        Me.btnServisTransformacija.Caption = "btnServisTransformacija"
        Me.btnServisTransformacija.Id = 6
        Me.btnServisTransformacija.ImageOptions.Image = CType(resources.GetObject("btnServisTransformacija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisTransformacija.Name = "btnServisTransformacija"
        '
        'btnServisRascjepaProdaja
        '
        Me.btnServisRascjepaProdaja.Caption = "btnServisRascjepaProdaja"
        Me.btnServisRascjepaProdaja.Id = 7
        Me.btnServisRascjepaProdaja.ImageOptions.Image = CType(resources.GetObject("btnServisRascjepaProdaja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisRascjepaProdaja.Name = "btnServisRascjepaProdaja"
        '
        'btnRevalorizacija
        '
        Me.btnRevalorizacija.Caption = "btnRevalorizacija"
        Me.btnRevalorizacija.Id = 9
        Me.btnRevalorizacija.ImageOptions.Image = CType(resources.GetObject("btnRevalorizacija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRevalorizacija.Name = "btnRevalorizacija"
        '
        'btnKontrolaCijena
        '
        Me.btnKontrolaCijena.Caption = "btnKontrolaCijena"
        Me.btnKontrolaCijena.Id = 10
        Me.btnKontrolaCijena.ImageOptions.Image = CType(resources.GetObject("btnKontrolaCijena.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKontrolaCijena.Name = "btnKontrolaCijena"
        '
        'btnIzPomocnih
        '
        Me.btnIzPomocnih.Caption = "btnIzPomocnih"
        Me.btnIzPomocnih.Id = 11
        Me.btnIzPomocnih.ImageOptions.Image = CType(resources.GetObject("btnIzPomocnih.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzPomocnih.Name = "btnIzPomocnih"
        '
        'btnUskladjenjeRokova
        '
        Me.btnUskladjenjeRokova.Caption = "btnUskladjenjeRokova"
        Me.btnUskladjenjeRokova.Id = 16
        Me.btnUskladjenjeRokova.ImageOptions.Image = CType(resources.GetObject("btnUskladjenjeRokova.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUskladjenjeRokova.Name = "btnUskladjenjeRokova"
        '
        'btnAutoSizeForme
        '
        Me.btnAutoSizeForme.Caption = "btnAutoSizeForme"
        Me.btnAutoSizeForme.Id = 17
        Me.btnAutoSizeForme.ImageOptions.Image = CType(resources.GetObject("btnAutoSizeForme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutoSizeForme.Name = "btnAutoSizeForme"
        '
        'subMenuImport
        '
        Me.subMenuImport.Caption = "Import..."
        Me.subMenuImport.Id = 20
        Me.subMenuImport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel)})
        Me.subMenuImport.Name = "subMenuImport"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import Excel..."
        Me.btnImportExcel.Id = 21
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnZamjeniUlazIzlaz
        '
        Me.btnZamjeniUlazIzlaz.Caption = "btnZamjeniUlazIzlaz"
        Me.btnZamjeniUlazIzlaz.Id = 24
        Me.btnZamjeniUlazIzlaz.Name = "btnZamjeniUlazIzlaz"
        '
        'btnOdLagera
        '
        Me.btnOdLagera.Caption = "btnOdLagera"
        Me.btnOdLagera.Id = 25
        Me.btnOdLagera.Name = "btnOdLagera"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(430, 539)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 56
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgledForme, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAutoSizeForme), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKopiranjeDokumenta, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisRascjepaDefinicija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisTransformacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisRascjepaProdaja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRevalorizacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKontrolaCijena), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzPomocnih), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracije, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUskladjenjeRokova, True), New DevExpress.XtraBars.LinkPersistInfo(Me.subMenuImport, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZamjeniUlazIzlaz), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOdLagera)})
        Me.PopupServisi.Manager = Me.MyBarManager
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(212, 539)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 55
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(760, 539)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 54
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(869, 539)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 53
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(920, 12)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.gcStanja)
        Me.pnlSta.Panel2.Controls.Add(Me.ceSlobodanUnos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMPV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorezV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVPV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMarzaV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKol)
        Me.pnlSta.Panel2.Controls.Add(Me.lblIzlaz)
        Me.pnlSta.Panel2.Controls.Add(Me.txtIzlazPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtIzlazVPV)
        Me.pnlSta.Panel2.Controls.Add(Me.txtIzlazMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIzlaz)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIzlazNV)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIzlazMPV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblRokTrajanja)
        Me.pnlSta.Panel2.Controls.Add(Me.deRokTrajanja)
        Me.pnlSta.Panel2.Controls.Add(Me.ceVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.txtUlazPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtUlazVPV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaBez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtUlazMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaSa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblUlaz)
        Me.pnlSta.Panel2.Controls.Add(Me.ceUlaz)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNaziv)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceNC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceUlazNV)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceUlazMPV)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(952, 547)
        Me.pnlSta.SplitterPosition = 228
        Me.pnlSta.TabIndex = 60
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'gcStanja
        '
        Me.gcStanja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStanja.Controls.Add(Me.ProgressStanja)
        Me.gcStanja.Controls.Add(Me.lbnTekuceStanje1)
        Me.gcStanja.Controls.Add(Me.lbnKnjigStanje1)
        Me.gcStanja.Controls.Add(Me.lblTekuceStanje1)
        Me.gcStanja.Controls.Add(Me.lblKnjigStanje1)
        Me.gcStanja.Location = New System.Drawing.Point(686, 95)
        Me.gcStanja.Name = "gcStanja"
        Me.gcStanja.Size = New System.Drawing.Size(244, 84)
        Me.gcStanja.TabIndex = 124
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
        Me.ProgressStanja.Location = New System.Drawing.Point(68, 31)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(111, 35)
        Me.ProgressStanja.TabIndex = 79
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'lbnTekuceStanje1
        '
        Me.lbnTekuceStanje1.Appearance.Options.UseTextOptions = True
        Me.lbnTekuceStanje1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnTekuceStanje1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnTekuceStanje1.Location = New System.Drawing.Point(131, 53)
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
        Me.lbnKnjigStanje1.Location = New System.Drawing.Point(131, 31)
        Me.lbnKnjigStanje1.Name = "lbnKnjigStanje1"
        Me.lbnKnjigStanje1.Size = New System.Drawing.Size(96, 13)
        Me.lbnKnjigStanje1.TabIndex = 30
        Me.lbnKnjigStanje1.Text = "lbnKnjigStanje"
        '
        'lblTekuceStanje1
        '
        Me.lblTekuceStanje1.Location = New System.Drawing.Point(16, 53)
        Me.lblTekuceStanje1.Name = "lblTekuceStanje1"
        Me.lblTekuceStanje1.Size = New System.Drawing.Size(75, 13)
        Me.lblTekuceStanje1.TabIndex = 29
        Me.lblTekuceStanje1.Text = "lblTekuceStanje"
        '
        'lblKnjigStanje1
        '
        Me.lblKnjigStanje1.Location = New System.Drawing.Point(16, 31)
        Me.lblKnjigStanje1.Name = "lblKnjigStanje1"
        Me.lblKnjigStanje1.Size = New System.Drawing.Size(64, 13)
        Me.lblKnjigStanje1.TabIndex = 28
        Me.lblKnjigStanje1.Text = "lblKnjigStanje"
        '
        'ceSlobodanUnos
        '
        Me.ceSlobodanUnos.Location = New System.Drawing.Point(422, 275)
        Me.ceSlobodanUnos.MenuManager = Me.MyBarManager
        Me.ceSlobodanUnos.Name = "ceSlobodanUnos"
        Me.ceSlobodanUnos.Properties.Caption = "ceSlobodanUnos"
        Me.ceSlobodanUnos.Size = New System.Drawing.Size(128, 19)
        Me.ceSlobodanUnos.TabIndex = 123
        '
        'lblMPV
        '
        Me.lblMPV.Location = New System.Drawing.Point(289, 229)
        Me.lblMPV.Name = "lblMPV"
        Me.lblMPV.Size = New System.Drawing.Size(30, 13)
        Me.lblMPV.TabIndex = 122
        Me.lblMPV.Text = "lblMPV"
        '
        'lblPorezV
        '
        Me.lblPorezV.Location = New System.Drawing.Point(289, 203)
        Me.lblPorezV.Name = "lblPorezV"
        Me.lblPorezV.Size = New System.Drawing.Size(43, 13)
        Me.lblPorezV.TabIndex = 121
        Me.lblPorezV.Text = "lblPorezV"
        '
        'lblVPV
        '
        Me.lblVPV.Location = New System.Drawing.Point(289, 177)
        Me.lblVPV.Name = "lblVPV"
        Me.lblVPV.Size = New System.Drawing.Size(28, 13)
        Me.lblVPV.TabIndex = 120
        Me.lblVPV.Text = "lblVPV"
        '
        'lblMarzaV
        '
        Me.lblMarzaV.Location = New System.Drawing.Point(289, 151)
        Me.lblMarzaV.Name = "lblMarzaV"
        Me.lblMarzaV.Size = New System.Drawing.Size(45, 13)
        Me.lblMarzaV.TabIndex = 119
        Me.lblMarzaV.Text = "lblMarzaV"
        '
        'lblNV
        '
        Me.lblNV.Location = New System.Drawing.Point(289, 125)
        Me.lblNV.Name = "lblNV"
        Me.lblNV.Size = New System.Drawing.Size(23, 13)
        Me.lblNV.TabIndex = 118
        Me.lblNV.Text = "lblNV"
        '
        'lblKol
        '
        Me.lblKol.Location = New System.Drawing.Point(289, 99)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(24, 13)
        Me.lblKol.TabIndex = 117
        Me.lblKol.Text = "lblKol"
        '
        'lblIzlaz
        '
        Me.lblIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIzlaz.Appearance.Options.UseFont = True
        Me.lblIzlaz.Appearance.Options.UseTextOptions = True
        Me.lblIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblIzlaz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIzlaz.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIzlaz.Location = New System.Drawing.Point(554, 74)
        Me.lblIzlaz.Name = "lblIzlaz"
        Me.lblIzlaz.Size = New System.Drawing.Size(126, 16)
        Me.lblIzlaz.TabIndex = 116
        Me.lblIzlaz.Text = "lblIzlaz"
        '
        'txtIzlazPorez
        '
        Me.txtIzlazPorez.Enabled = False
        Me.txtIzlazPorez.EnterMoveNextControl = True
        Me.txtIzlazPorez.Location = New System.Drawing.Point(554, 200)
        Me.txtIzlazPorez.Name = "txtIzlazPorez"
        Me.txtIzlazPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIzlazPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIzlazPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIzlazPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIzlazPorez.Properties.MaxLength = 13
        Me.txtIzlazPorez.Size = New System.Drawing.Size(126, 20)
        Me.txtIzlazPorez.TabIndex = 12
        '
        'txtIzlazVPV
        '
        Me.txtIzlazVPV.Enabled = False
        Me.txtIzlazVPV.EnterMoveNextControl = True
        Me.txtIzlazVPV.Location = New System.Drawing.Point(554, 174)
        Me.txtIzlazVPV.Name = "txtIzlazVPV"
        Me.txtIzlazVPV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIzlazVPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIzlazVPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIzlazVPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIzlazVPV.Properties.MaxLength = 13
        Me.txtIzlazVPV.Size = New System.Drawing.Size(126, 20)
        Me.txtIzlazVPV.TabIndex = 11
        '
        'txtIzlazMarza
        '
        Me.txtIzlazMarza.Enabled = False
        Me.txtIzlazMarza.EnterMoveNextControl = True
        Me.txtIzlazMarza.Location = New System.Drawing.Point(554, 148)
        Me.txtIzlazMarza.Name = "txtIzlazMarza"
        Me.txtIzlazMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIzlazMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIzlazMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIzlazMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIzlazMarza.Properties.MaxLength = 13
        Me.txtIzlazMarza.Size = New System.Drawing.Size(126, 20)
        Me.txtIzlazMarza.TabIndex = 10
        '
        'ceIzlaz
        '
        Me.ceIzlaz.EnterMoveNextControl = True
        Me.ceIzlaz.Location = New System.Drawing.Point(554, 96)
        Me.ceIzlaz.Name = "ceIzlaz"
        Me.ceIzlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIzlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIzlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIzlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIzlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceIzlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlaz.Properties.Mask.EditMask = "n2"
        Me.ceIzlaz.Properties.Precision = 2
        Me.ceIzlaz.Size = New System.Drawing.Size(126, 20)
        Me.ceIzlaz.TabIndex = 8
        '
        'ceIzlazNV
        '
        Me.ceIzlazNV.EnterMoveNextControl = True
        Me.ceIzlazNV.Location = New System.Drawing.Point(554, 122)
        Me.ceIzlazNV.Name = "ceIzlazNV"
        Me.ceIzlazNV.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIzlazNV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIzlazNV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIzlazNV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIzlazNV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIzlazNV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIzlazNV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlazNV.Properties.EditFormat.FormatString = "n2"
        Me.ceIzlazNV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlazNV.Properties.Mask.EditMask = "n2"
        Me.ceIzlazNV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIzlazNV.Properties.MaxLength = 13
        Me.ceIzlazNV.Properties.Precision = 2
        Me.ceIzlazNV.Size = New System.Drawing.Size(126, 20)
        Me.ceIzlazNV.TabIndex = 9
        '
        'ceIzlazMPV
        '
        Me.ceIzlazMPV.EnterMoveNextControl = True
        Me.ceIzlazMPV.Location = New System.Drawing.Point(554, 226)
        Me.ceIzlazMPV.Name = "ceIzlazMPV"
        Me.ceIzlazMPV.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIzlazMPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIzlazMPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIzlazMPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIzlazMPV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIzlazMPV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIzlazMPV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlazMPV.Properties.EditFormat.FormatString = "n2"
        Me.ceIzlazMPV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlazMPV.Properties.Mask.EditMask = "n2"
        Me.ceIzlazMPV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIzlazMPV.Properties.MaxLength = 13
        Me.ceIzlazMPV.Properties.Precision = 2
        Me.ceIzlazMPV.Size = New System.Drawing.Size(126, 20)
        Me.ceIzlazMPV.TabIndex = 13
        '
        'lblRokTrajanja
        '
        Me.lblRokTrajanja.Location = New System.Drawing.Point(422, 255)
        Me.lblRokTrajanja.Name = "lblRokTrajanja"
        Me.lblRokTrajanja.Size = New System.Drawing.Size(68, 13)
        Me.lblRokTrajanja.TabIndex = 109
        Me.lblRokTrajanja.Text = "lblRokTrajanja"
        '
        'deRokTrajanja
        '
        Me.deRokTrajanja.EditValue = Nothing
        Me.deRokTrajanja.EnterMoveNextControl = True
        Me.deRokTrajanja.Location = New System.Drawing.Point(554, 252)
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
        Me.deRokTrajanja.Size = New System.Drawing.Size(126, 20)
        Me.deRokTrajanja.TabIndex = 14
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(138, 174)
        Me.ceVPC.Name = "ceVPC"
        Me.ceVPC.Properties.Appearance.Options.UseTextOptions = True
        Me.ceVPC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceVPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.EditFormat.FormatString = "n2"
        Me.ceVPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.Mask.EditMask = "n2"
        Me.ceVPC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceVPC.Properties.MaxLength = 13
        Me.ceVPC.Size = New System.Drawing.Size(119, 20)
        Me.ceVPC.TabIndex = 2
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupStavke
        Me.btnSnimiSta.Location = New System.Drawing.Point(744, 272)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 15
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupStavke
        '
        Me.PopupStavke.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupStavke.Manager = Me.MyBarManager
        Me.PopupStavke.Name = "PopupStavke"
        '
        'txtUlazPorez
        '
        Me.txtUlazPorez.Enabled = False
        Me.txtUlazPorez.EnterMoveNextControl = True
        Me.txtUlazPorez.Location = New System.Drawing.Point(422, 200)
        Me.txtUlazPorez.Name = "txtUlazPorez"
        Me.txtUlazPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUlazPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUlazPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUlazPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUlazPorez.Properties.MaxLength = 13
        Me.txtUlazPorez.Size = New System.Drawing.Size(126, 20)
        Me.txtUlazPorez.TabIndex = 74
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.EnterMoveNextControl = True
        Me.txtPorez.Location = New System.Drawing.Point(139, 200)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.MaxLength = 13
        Me.txtPorez.Size = New System.Drawing.Size(119, 20)
        Me.txtPorez.TabIndex = 73
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(57, 203)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(37, 13)
        Me.lblPorez.TabIndex = 72
        Me.lblPorez.Text = "lblPorez"
        '
        'txtUlazVPV
        '
        Me.txtUlazVPV.Enabled = False
        Me.txtUlazVPV.EnterMoveNextControl = True
        Me.txtUlazVPV.Location = New System.Drawing.Point(422, 174)
        Me.txtUlazVPV.Name = "txtUlazVPV"
        Me.txtUlazVPV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUlazVPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUlazVPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUlazVPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUlazVPV.Properties.MaxLength = 13
        Me.txtUlazVPV.Size = New System.Drawing.Size(126, 20)
        Me.txtUlazVPV.TabIndex = 70
        '
        'lblCijenaBez
        '
        Me.lblCijenaBez.Location = New System.Drawing.Point(57, 177)
        Me.lblCijenaBez.Name = "lblCijenaBez"
        Me.lblCijenaBez.Size = New System.Drawing.Size(57, 13)
        Me.lblCijenaBez.TabIndex = 68
        Me.lblCijenaBez.Text = "lblCijenaBez"
        '
        'txtUlazMarza
        '
        Me.txtUlazMarza.Enabled = False
        Me.txtUlazMarza.EnterMoveNextControl = True
        Me.txtUlazMarza.Location = New System.Drawing.Point(422, 148)
        Me.txtUlazMarza.Name = "txtUlazMarza"
        Me.txtUlazMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUlazMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUlazMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUlazMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUlazMarza.Properties.MaxLength = 13
        Me.txtUlazMarza.Size = New System.Drawing.Size(126, 20)
        Me.txtUlazMarza.TabIndex = 66
        '
        'txtMarza
        '
        Me.txtMarza.Enabled = False
        Me.txtMarza.EnterMoveNextControl = True
        Me.txtMarza.Location = New System.Drawing.Point(139, 148)
        Me.txtMarza.Name = "txtMarza"
        Me.txtMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarza.Properties.MaxLength = 13
        Me.txtMarza.Size = New System.Drawing.Size(119, 20)
        Me.txtMarza.TabIndex = 65
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(57, 151)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 64
        Me.lblMarza.Text = "lblMarza"
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(791, 69)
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
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.EnterMoveNextControl = True
        Me.txtTarifa.Location = New System.Drawing.Point(791, 43)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Properties.MaxLength = 13
        Me.txtTarifa.Size = New System.Drawing.Size(90, 20)
        Me.txtTarifa.TabIndex = 53
        '
        'lblPorezPos
        '
        Me.lblPorezPos.Location = New System.Drawing.Point(724, 71)
        Me.lblPorezPos.Name = "lblPorezPos"
        Me.lblPorezPos.Size = New System.Drawing.Size(54, 13)
        Me.lblPorezPos.TabIndex = 51
        Me.lblPorezPos.Text = "lblPorezPos"
        '
        'lblTarifa
        '
        Me.lblTarifa.Location = New System.Drawing.Point(724, 46)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 50
        Me.lblTarifa.Text = "lblTarifa"
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.Location = New System.Drawing.Point(57, 229)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Size = New System.Drawing.Size(52, 13)
        Me.lblCijenaSa.TabIndex = 27
        Me.lblCijenaSa.Text = "lblCijenaSa"
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(57, 125)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 23
        Me.lblNC.Text = "lblNC"
        '
        'lblUlaz
        '
        Me.lblUlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUlaz.Appearance.Options.UseFont = True
        Me.lblUlaz.Appearance.Options.UseTextOptions = True
        Me.lblUlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUlaz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUlaz.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUlaz.Location = New System.Drawing.Point(422, 74)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Size = New System.Drawing.Size(126, 16)
        Me.lblUlaz.TabIndex = 20
        Me.lblUlaz.Text = "lblUlaz"
        '
        'ceUlaz
        '
        Me.ceUlaz.EnterMoveNextControl = True
        Me.ceUlaz.Location = New System.Drawing.Point(422, 96)
        Me.ceUlaz.Name = "ceUlaz"
        Me.ceUlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceUlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceUlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceUlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceUlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUlaz.Properties.Mask.EditMask = "n2"
        Me.ceUlaz.Properties.Precision = 2
        Me.ceUlaz.Size = New System.Drawing.Size(126, 20)
        Me.ceUlaz.TabIndex = 4
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(138, 96)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(119, 20)
        Me.txtSifra.TabIndex = 0
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(56, 99)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 17
        Me.lblSifra.Text = "lblSifra"
        '
        'lblNaziv
        '
        Me.lblNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lblNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblNaziv.Appearance.Options.UseBackColor = True
        Me.lblNaziv.Appearance.Options.UseFont = True
        Me.lblNaziv.Appearance.Options.UseForeColor = True
        Me.lblNaziv.Appearance.Options.UseTextOptions = True
        Me.lblNaziv.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNaziv.Location = New System.Drawing.Point(3, 10)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(948, 21)
        Me.lblNaziv.TabIndex = 16
        Me.lblNaziv.Text = "lblNaziv"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(853, 272)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 16
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceNC
        '
        Me.ceNC.EnterMoveNextControl = True
        Me.ceNC.Location = New System.Drawing.Point(139, 122)
        Me.ceNC.Name = "ceNC"
        Me.ceNC.Properties.Appearance.Options.UseTextOptions = True
        Me.ceNC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.EditFormat.FormatString = "n2"
        Me.ceNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.Mask.EditMask = "n2"
        Me.ceNC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceNC.Properties.MaxLength = 13
        Me.ceNC.Size = New System.Drawing.Size(119, 20)
        Me.ceNC.TabIndex = 1
        '
        'ceUlazNV
        '
        Me.ceUlazNV.EnterMoveNextControl = True
        Me.ceUlazNV.Location = New System.Drawing.Point(422, 122)
        Me.ceUlazNV.Name = "ceUlazNV"
        Me.ceUlazNV.Properties.Appearance.Options.UseTextOptions = True
        Me.ceUlazNV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceUlazNV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceUlazNV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceUlazNV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUlazNV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceUlazNV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUlazNV.Properties.EditFormat.FormatString = "n2"
        Me.ceUlazNV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUlazNV.Properties.Mask.EditMask = "n2"
        Me.ceUlazNV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceUlazNV.Properties.MaxLength = 13
        Me.ceUlazNV.Properties.Precision = 2
        Me.ceUlazNV.Size = New System.Drawing.Size(126, 20)
        Me.ceUlazNV.TabIndex = 5
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(139, 226)
        Me.ceMPC.Name = "ceMPC"
        Me.ceMPC.Properties.Appearance.Options.UseTextOptions = True
        Me.ceMPC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceMPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.EditFormat.FormatString = "n2"
        Me.ceMPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.Mask.EditMask = "n2"
        Me.ceMPC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMPC.Properties.MaxLength = 13
        Me.ceMPC.Size = New System.Drawing.Size(119, 20)
        Me.ceMPC.TabIndex = 3
        '
        'ceUlazMPV
        '
        Me.ceUlazMPV.EnterMoveNextControl = True
        Me.ceUlazMPV.Location = New System.Drawing.Point(422, 226)
        Me.ceUlazMPV.Name = "ceUlazMPV"
        Me.ceUlazMPV.Properties.Appearance.Options.UseTextOptions = True
        Me.ceUlazMPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceUlazMPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceUlazMPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceUlazMPV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUlazMPV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceUlazMPV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUlazMPV.Properties.EditFormat.FormatString = "n2"
        Me.ceUlazMPV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUlazMPV.Properties.Mask.EditMask = "n2"
        Me.ceUlazMPV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceUlazMPV.Properties.MaxLength = 13
        Me.ceUlazMPV.Properties.Precision = 2
        Me.ceUlazMPV.Size = New System.Drawing.Size(126, 20)
        Me.ceUlazMPV.TabIndex = 6
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(760, 12)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 18
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lblKontoPar)
        Me.pnlZag.Controls.Add(Me.lbnDobavljac)
        Me.pnlZag.Controls.Add(Me.txtDobavljac)
        Me.pnlZag.Controls.Add(Me.lblDobavljac)
        Me.pnlZag.Controls.Add(Me.txtTKM)
        Me.pnlZag.Controls.Add(Me.lblTKM)
        Me.pnlZag.Controls.Add(Me.txtPodVD)
        Me.pnlZag.Controls.Add(Me.lblPodVD)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.txtTipDok)
        Me.pnlZag.Controls.Add(Me.lblTipDok)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(860, 50)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(952, 541)
        Me.pnlZag.TabIndex = 65
        Me.pnlZag.Visible = False
        '
        'lblKontoPar
        '
        Me.lblKontoPar.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblKontoPar.Appearance.Options.UseBackColor = True
        Me.lblKontoPar.Location = New System.Drawing.Point(208, 316)
        Me.lblKontoPar.Name = "lblKontoPar"
        Me.lblKontoPar.Size = New System.Drawing.Size(54, 13)
        Me.lblKontoPar.TabIndex = 20
        Me.lblKontoPar.Text = "lblKontoPar"
        Me.lblKontoPar.Visible = False
        '
        'lbnDobavljac
        '
        Me.lbnDobavljac.Location = New System.Drawing.Point(223, 340)
        Me.lbnDobavljac.Name = "lbnDobavljac"
        Me.lbnDobavljac.Size = New System.Drawing.Size(61, 13)
        Me.lbnDobavljac.TabIndex = 15
        Me.lbnDobavljac.Text = "lbnDobavljac"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.EnterMoveNextControl = True
        Me.txtDobavljac.Location = New System.Drawing.Point(78, 337)
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDobavljac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDobavljac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDobavljac.Properties.MaxLength = 13
        Me.txtDobavljac.Size = New System.Drawing.Size(139, 20)
        Me.txtDobavljac.TabIndex = 14
        Me.txtDobavljac.ToolTip = "Unesite polje dobavljača kada radite ulaze po otpremnicama."
        Me.txtDobavljac.ToolTipController = Me.ToolTipController1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ToolTipStyle = DevExpress.Utils.ToolTipStyle.Windows7
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDobavljac.Appearance.Options.UseFont = True
        Me.lblDobavljac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDobavljac.Location = New System.Drawing.Point(78, 318)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 13
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'txtTKM
        '
        Me.txtTKM.EnterMoveNextControl = True
        Me.txtTKM.Location = New System.Drawing.Point(78, 234)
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
        Me.lblTKM.Location = New System.Drawing.Point(78, 215)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Size = New System.Drawing.Size(30, 13)
        Me.lblTKM.TabIndex = 9
        Me.lblTKM.Text = "lblTKM"
        '
        'txtPodVD
        '
        Me.txtPodVD.EnterMoveNextControl = True
        Me.txtPodVD.Location = New System.Drawing.Point(78, 285)
        Me.txtPodVD.Name = "txtPodVD"
        Me.txtPodVD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPodVD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPodVD.Properties.MaxLength = 24
        Me.txtPodVD.Size = New System.Drawing.Size(259, 20)
        Me.txtPodVD.TabIndex = 12
        Me.txtPodVD.ToolTip = "Ukoliko radite ulaze po otpremnicama u ovo polje MORATE upisati DU"
        Me.txtPodVD.ToolTipController = Me.ToolTipController1
        '
        'lblPodVD
        '
        Me.lblPodVD.Location = New System.Drawing.Point(78, 266)
        Me.lblPodVD.Name = "lblPodVD"
        Me.lblPodVD.Size = New System.Drawing.Size(41, 13)
        Me.lblPodVD.TabIndex = 11
        Me.lblPodVD.Text = "lblPodVD"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(223, 188)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 8
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(78, 185)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 30
        Me.txtObrJed.Size = New System.Drawing.Size(139, 20)
        Me.txtObrJed.TabIndex = 7
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(78, 166)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 6
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(78, 370)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 16
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(78, 389)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(419, 67)
        Me.txtNapomena.TabIndex = 17
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(78, 66)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(78, 85)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 10, 40, 0)
        Me.deDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDatum.TabIndex = 3
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(78, 40)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(139, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(78, 21)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'txtTipDok
        '
        Me.txtTipDok.EnterMoveNextControl = True
        Me.txtTipDok.Location = New System.Drawing.Point(78, 135)
        Me.txtTipDok.Name = "txtTipDok"
        Me.txtTipDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTipDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTipDok.Properties.MaxLength = 50
        Me.txtTipDok.Size = New System.Drawing.Size(259, 20)
        Me.txtTipDok.TabIndex = 5
        '
        'lblTipDok
        '
        Me.lblTipDok.Location = New System.Drawing.Point(78, 116)
        Me.lblTipDok.Name = "lblTipDok"
        Me.lblTipDok.Size = New System.Drawing.Size(42, 13)
        Me.lblTipDok.TabIndex = 4
        Me.lblTipDok.Text = "lblTipDok"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(846, 502)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 19
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(750, 502)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 18
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCZag
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'OstaliForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 575)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.TLV)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("OstaliForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(960, 570)
        Me.Name = "OstaliForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "OstaliForm"
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmStavke.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.gcStanja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcStanja.ResumeLayout(False)
        Me.gcStanja.PerformLayout()
        CType(Me.ceSlobodanUnos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIzlazPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIzlazVPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIzlazMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIzlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIzlazNV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIzlazMPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUlazPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUlazVPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUlazMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUlazNV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUlazMPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPodVD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
