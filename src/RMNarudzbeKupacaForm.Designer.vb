Partial Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMNarudzbeKupacaForm))
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_newTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_STOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NARUDZBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_REAL_UGOVORID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALACOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_DODATNIOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPopupPrint_Barkod = New DevExpress.XtraBars.BarButtonItem()
        Me.btn_Ugovori_Template = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogSkladistu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogSkladistu2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPredracun = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisFaktura = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPrijenosnica = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBrziUnos = New DevExpress.XtraBars.BarButtonItem()
        Me.bckBrziUnos = New DevExpress.XtraBars.BarCheckItem()
        Me.btnNovoZagWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOdUgovora = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDodavanjeViseStavki = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.GLETenderi = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUgovorDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTender = New DevExpress.XtraEditors.LabelControl()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cboNacinPlacanja = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblNacinPlacanja = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumIsporuke = New DevExpress.XtraEditors.DateEdit()
        Me.lblNapomena2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena2 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPrimalacOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPrimalac = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrimalac = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblRaspolozivoKodDobavljaca = New DevExpress.XtraEditors.LabelControl()
        Me.GCSkladista = New DevExpress.XtraGrid.GridControl()
        Me.GVSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlazi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPREDRACUNI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lbnPakovanje = New DevExpress.XtraEditors.LabelControl()
        Me.lbnGrupa = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrebaciUnos = New DevExpress.XtraEditors.LabelControl()
        Me.lblDodatniOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtDodatniOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.ceIznosSa = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopustOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtPopustOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblPopustRacunica = New DevExpress.XtraEditors.LabelControl()
        Me.cePopust = New DevExpress.XtraEditors.CalcEdit()
        Me.btnPopustOpis = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPCPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.chkKolicina = New DevExpress.XtraEditors.CheckEdit()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupSnimiSta = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.txtPopustracunica = New DevExpress.XtraEditors.TextEdit()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.lblMPC = New DevExpress.XtraEditors.LabelControl()
        Me.lblPopust = New DevExpress.XtraEditors.LabelControl()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKataloski = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIznosBez = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPCPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.ProgreSS = New DevExpress.XtraEditors.ProgressBarControl()
        Me.ProgresStanjaCjen = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupNovoZaglavlje = New DevExpress.XtraBars.PopupMenu(Me.components)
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
        CType(Me.REP_ImageCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLETenderi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNacinPlacanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumIsporuke.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimalacOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimalac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosSa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopustOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPCPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopustracunica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosBez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPCPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgreSS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovoZaglavlje, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TLV.Size = New System.Drawing.Size(205, 561)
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
        Me.imageCollection1.InsertGalleryImage("product_16x16.png", "images/support/product_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/product_16x16.png"), 3)
        Me.imageCollection1.Images.SetKeyName(3, "product_16x16.png")
        Me.imageCollection1.InsertGalleryImage("packageproduct_16x16.png", "images/support/packageproduct_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/packageproduct_16x16.png"), 4)
        Me.imageCollection1.Images.SetKeyName(4, "packageproduct_16x16.png")
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(212, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 15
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
        Me.SCC.Size = New System.Drawing.Size(777, 463)
        Me.SCC.SplitterPosition = 203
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
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo1})
        Me.GCZag.Size = New System.Drawing.Size(777, 203)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_newTemp, Me.cm_brisi})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(152, 114)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(151, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(148, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(151, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_newTemp
        '
        Me.cm_newTemp.Image = CType(resources.GetObject("cm_newTemp.Image"), System.Drawing.Image)
        Me.cm_newTemp.Name = "cm_newTemp"
        Me.cm_newTemp.Size = New System.Drawing.Size(151, 26)
        Me.cm_newTemp.Text = "cm_newTemp"
        '
        'cm_brisi
        '
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(151, 26)
        Me.cm_brisi.Text = "cm_brisi"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_PRIMALAC, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_VD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_POS_STATUS, Me.colRMZ_POS_STOL, Me.colP_TIPPARTNERA, Me.colPOS_STATUS, Me.colRMZ_DATUM_VRIJEME, Me.colRMZ_NARUDZBA, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_NAPOMENA, Me.colRMZ_PRIMALACOPIS, Me.colRMZ_OTAC_ID, Me.colRMZ_DATDOKPRATECI})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsFilter.AllowFilterEditor = False
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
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
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 1
        Me.colRMZ_SKLADISTE.Width = 91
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
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 91
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 4
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_PRIMALAC.Visible = True
        Me.colRMZ_PRIMALAC.VisibleIndex = 5
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 6
        Me.colRMZ_OBRJED.Width = 87
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOBRJEDNAZIV.Width = 71
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_POS_STATUS
        '
        Me.colRMZ_POS_STATUS.FieldName = "RMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.Name = "colRMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_POS_STOL
        '
        Me.colRMZ_POS_STOL.Caption = "nacin placanja"
        Me.colRMZ_POS_STOL.FieldName = "RMZ_POS_STOL"
        Me.colRMZ_POS_STOL.Name = "colRMZ_POS_STOL"
        Me.colRMZ_POS_STOL.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STOL.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STOL.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_POS_STOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.FieldName = "TipPartnera"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPOS_STATUS
        '
        Me.colPOS_STATUS.FieldName = "POS_STATUS"
        Me.colPOS_STATUS.Name = "colPOS_STATUS"
        Me.colPOS_STATUS.OptionsColumn.AllowEdit = False
        Me.colPOS_STATUS.OptionsColumn.AllowFocus = False
        Me.colPOS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOS_STATUS.Visible = True
        Me.colPOS_STATUS.VisibleIndex = 7
        '
        'colRMZ_DATUM_VRIJEME
        '
        Me.colRMZ_DATUM_VRIJEME.DisplayFormat.FormatString = "t"
        Me.colRMZ_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATUM_VRIJEME.FieldName = "RMZ_DATUM_VRIJEME"
        Me.colRMZ_DATUM_VRIJEME.Name = "colRMZ_DATUM_VRIJEME"
        Me.colRMZ_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATUM_VRIJEME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colRMZ_NARUDZBA
        '
        Me.colRMZ_NARUDZBA.Caption = "oznaka"
        Me.colRMZ_NARUDZBA.FieldName = "RMZ_NARUDZBA"
        Me.colRMZ_NARUDZBA.Name = "colRMZ_NARUDZBA"
        Me.colRMZ_NARUDZBA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NARUDZBA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NARUDZBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_REAL_UGOVORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_PRIMALACOPIS
        '
        Me.colRMZ_PRIMALACOPIS.FieldName = "RMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.Name = "colRMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALACOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        'colRMZ_DATDOKPRATECI
        '
        Me.colRMZ_DATDOKPRATECI.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOKPRATECI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOKPRATECI.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOKPRATECI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOKPRATECI.Caption = "datdokprateci"
        Me.colRMZ_DATDOKPRATECI.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOKPRATECI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOKPRATECI.FieldName = "RMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.Name = "colRMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'GCSta
        '
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(777, 250)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_ULAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_ULAZNV, Me.colRMS_ULAZVPV, Me.colRMS_ULAZMPV, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_POPUSTPOS, Me.colRMS_DODATNIOPIS, Me.colSKC_OPIS})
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
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "ID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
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
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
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
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        Me.colRMS_ULAZ.Width = 49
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
        Me.colRMS_VPC.Visible = True
        Me.colRMS_VPC.VisibleIndex = 4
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
        Me.colRMS_ULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZNV", "{0:n2}", CType(0, Decimal))})
        Me.colRMS_ULAZNV.Width = 61
        '
        'colRMS_ULAZVPV
        '
        Me.colRMS_ULAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZVPV.FieldName = "RMS_ULAZVPV"
        Me.colRMS_ULAZVPV.Name = "colRMS_ULAZVPV"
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
        Me.colRMS_ULAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZMPV", "{0:n2}", CType(0, Decimal))})
        Me.colRMS_ULAZMPV.Visible = True
        Me.colRMS_ULAZMPV.VisibleIndex = 6
        Me.colRMS_ULAZMPV.Width = 61
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.Width = 72
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_DODATNIOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_OPIS
        '
        Me.colSKC_OPIS.Caption = "lok"
        Me.colSKC_OPIS.FieldName = "SKC_OPIS"
        Me.colSKC_OPIS.Name = "colSKC_OPIS"
        Me.colSKC_OPIS.OptionsColumn.AllowEdit = False
        Me.colSKC_OPIS.OptionsColumn.AllowFocus = False
        Me.colSKC_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(323, 532)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 55
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopupPrint_Barkod), New DevExpress.XtraBars.LinkPersistInfo(Me.btn_Ugovori_Template), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogSkladistu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogSkladistu2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPopupPrint_Barkod
        '
        Me.btnPopupPrint_Barkod.Caption = "btnPopupPrint_Barkod"
        Me.btnPopupPrint_Barkod.Id = 11
        Me.btnPopupPrint_Barkod.ImageOptions.Image = CType(resources.GetObject("btnPopupPrint_Barkod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPopupPrint_Barkod.Name = "btnPopupPrint_Barkod"
        '
        'btn_Ugovori_Template
        '
        Me.btn_Ugovori_Template.Caption = "btn_Ugovori_Template"
        Me.btn_Ugovori_Template.Id = 14
        Me.btn_Ugovori_Template.ImageOptions.Image = CType(resources.GetObject("btn_Ugovori_Template.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Ugovori_Template.Name = "btn_Ugovori_Template"
        '
        'btnNalogSkladistu
        '
        Me.btnNalogSkladistu.Caption = "btnNalogSkladistu"
        Me.btnNalogSkladistu.Id = 15
        Me.btnNalogSkladistu.ImageOptions.Image = CType(resources.GetObject("btnNalogSkladistu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogSkladistu.Name = "btnNalogSkladistu"
        '
        'btnNalogSkladistu2
        '
        Me.btnNalogSkladistu2.Caption = "btnNalogSkladistu2"
        Me.btnNalogSkladistu2.Id = 16
        Me.btnNalogSkladistu2.ImageOptions.Image = CType(resources.GetObject("btnNalogSkladistu2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogSkladistu2.Name = "btnNalogSkladistu2"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgled, Me.btnVratiDefaultIzgled, Me.btnSnimiStaZatvori, Me.btnServisPredracun, Me.btnServisFaktura, Me.btnServisPrijenosnica, Me.btnBrziUnos, Me.bckBrziUnos, Me.btnNovoZagWizard, Me.btnPopupPrint_Barkod, Me.btnImportExcel, Me.btnOdUgovora, Me.btn_Ugovori_Template, Me.btnNalogSkladistu, Me.btnNalogSkladistu2, Me.btnDodavanjeViseStavki})
        Me.BarManager1.MaxItemId = 18
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(996, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 568)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(996, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 568)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(996, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 568)
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 0
        Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnVratiDefaultIzgled
        '
        Me.btnVratiDefaultIzgled.Caption = "btnVratiDefaultIzgled"
        Me.btnVratiDefaultIzgled.Id = 1
        Me.btnVratiDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnVratiDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVratiDefaultIzgled.Name = "btnVratiDefaultIzgled"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 2
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnServisPredracun
        '
        Me.btnServisPredracun.Caption = "btnServisPredracun"
        Me.btnServisPredracun.Id = 3
        Me.btnServisPredracun.ImageOptions.Image = CType(resources.GetObject("btnServisPredracun.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPredracun.Name = "btnServisPredracun"
        '
        'btnServisFaktura
        '
        Me.btnServisFaktura.Caption = "btnServisFaktura"
        Me.btnServisFaktura.Id = 4
        Me.btnServisFaktura.ImageOptions.Image = CType(resources.GetObject("btnServisFaktura.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisFaktura.Name = "btnServisFaktura"
        '
        'btnServisPrijenosnica
        '
        Me.btnServisPrijenosnica.Caption = "btnServisPrijenosnica"
        Me.btnServisPrijenosnica.Id = 5
        Me.btnServisPrijenosnica.ImageOptions.Image = CType(resources.GetObject("btnServisPrijenosnica.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPrijenosnica.Name = "btnServisPrijenosnica"
        '
        'btnBrziUnos
        '
        Me.btnBrziUnos.Caption = "btnBrziUnos"
        Me.btnBrziUnos.Id = 6
        Me.btnBrziUnos.Name = "btnBrziUnos"
        '
        'bckBrziUnos
        '
        Me.bckBrziUnos.Caption = "bckBrziUnos"
        Me.bckBrziUnos.Id = 7
        Me.bckBrziUnos.Name = "bckBrziUnos"
        '
        'btnNovoZagWizard
        '
        Me.btnNovoZagWizard.Caption = "btnNovoZagWizard"
        Me.btnNovoZagWizard.Id = 10
        Me.btnNovoZagWizard.ImageOptions.Image = CType(resources.GetObject("btnNovoZagWizard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNovoZagWizard.Name = "btnNovoZagWizard"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import XLSX..."
        Me.btnImportExcel.Id = 12
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnOdUgovora
        '
        Me.btnOdUgovora.Caption = "btnOdUgovora"
        Me.btnOdUgovora.Id = 13
        Me.btnOdUgovora.Name = "btnOdUgovora"
        '
        'btnDodavanjeViseStavki
        '
        Me.btnDodavanjeViseStavki.Caption = "btnDodavanjeViseStavki"
        Me.btnDodavanjeViseStavki.Id = 17
        Me.btnDodavanjeViseStavki.ImageOptions.Image = CType(resources.GetObject("btnDodavanjeViseStavki.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDodavanjeViseStavki.Name = "btnDodavanjeViseStavki"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(432, 532)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 54
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPredracun, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPrijenosnica), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisFaktura), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bckBrziUnos, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOdUgovora), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDodavanjeViseStavki)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(214, 532)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 53
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(777, 532)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 57
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(886, 532)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 56
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(886, 12)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 59
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.GLETenderi)
        Me.pnlZag.Controls.Add(Me.lblTender)
        Me.pnlZag.Controls.Add(Me.lblOznaka)
        Me.pnlZag.Controls.Add(Me.txtOznaka)
        Me.pnlZag.Controls.Add(Me.cboStatus)
        Me.pnlZag.Controls.Add(Me.lblStatus)
        Me.pnlZag.Controls.Add(Me.cboNacinPlacanja)
        Me.pnlZag.Controls.Add(Me.lblNacinPlacanja)
        Me.pnlZag.Controls.Add(Me.lblDatumIsporuke)
        Me.pnlZag.Controls.Add(Me.deDatumIsporuke)
        Me.pnlZag.Controls.Add(Me.lblNapomena2)
        Me.pnlZag.Controls.Add(Me.txtNapomena2)
        Me.pnlZag.Controls.Add(Me.txtPrimalacOpis)
        Me.pnlZag.Controls.Add(Me.txtPrimalac)
        Me.pnlZag.Controls.Add(Me.lblPrimalac)
        Me.pnlZag.Controls.Add(Me.lbnKupac)
        Me.pnlZag.Controls.Add(Me.txtKupac)
        Me.pnlZag.Controls.Add(Me.lblKupac)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Location = New System.Drawing.Point(880, 30)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(948, 538)
        Me.pnlZag.TabIndex = 65
        Me.pnlZag.Visible = False
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(320, 444)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 47
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(155, 441)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(159, 20)
        Me.txtObrJed.TabIndex = 45
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(45, 444)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 46
        Me.lblObrJed.Text = "lblObrJed"
        '
        'GLETenderi
        '
        Me.GLETenderi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GLETenderi.EnterMoveNextControl = True
        Me.GLETenderi.Location = New System.Drawing.Point(674, 174)
        Me.GLETenderi.Name = "GLETenderi"
        Me.GLETenderi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLETenderi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLETenderi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLETenderi.Properties.NullText = ""
        Me.GLETenderi.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLETenderi.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLETenderi.Size = New System.Drawing.Size(231, 20)
        Me.GLETenderi.TabIndex = 25
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVM, Me.colDM, Me.colUgovorDatum})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colVM
        '
        Me.colVM.Caption = "GridColumn1"
        Me.colVM.FieldName = "VM"
        Me.colVM.Name = "colVM"
        Me.colVM.OptionsColumn.AllowEdit = False
        Me.colVM.OptionsColumn.AllowFocus = False
        Me.colVM.OptionsColumn.ShowInExpressionEditor = False
        '
        'colDM
        '
        Me.colDM.Caption = "UG"
        Me.colDM.FieldName = "DM"
        Me.colDM.Name = "colDM"
        Me.colDM.OptionsColumn.AllowEdit = False
        Me.colDM.OptionsColumn.AllowFocus = False
        Me.colDM.Visible = True
        Me.colDM.VisibleIndex = 0
        Me.colDM.Width = 260
        '
        'colUgovorDatum
        '
        Me.colUgovorDatum.AppearanceHeader.Options.UseTextOptions = True
        Me.colUgovorDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUgovorDatum.DisplayFormat.FormatString = "d"
        Me.colUgovorDatum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUgovorDatum.FieldName = "DATUM"
        Me.colUgovorDatum.Name = "colUgovorDatum"
        Me.colUgovorDatum.OptionsColumn.AllowEdit = False
        Me.colUgovorDatum.OptionsColumn.AllowFocus = False
        Me.colUgovorDatum.Visible = True
        Me.colUgovorDatum.VisibleIndex = 1
        Me.colUgovorDatum.Width = 100
        '
        'lblTender
        '
        Me.lblTender.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTender.Location = New System.Drawing.Point(604, 177)
        Me.lblTender.Name = "lblTender"
        Me.lblTender.Size = New System.Drawing.Size(44, 13)
        Me.lblTender.TabIndex = 24
        Me.lblTender.Text = "lblTender"
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(45, 418)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 23
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(155, 415)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(159, 20)
        Me.txtOznaka.TabIndex = 20
        '
        'cboStatus
        '
        Me.cboStatus.EnterMoveNextControl = True
        Me.cboStatus.Location = New System.Drawing.Point(153, 148)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.ImmediatePopup = True
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(159, 20)
        Me.cboStatus.TabIndex = 10
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(45, 151)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(41, 13)
        Me.lblStatus.TabIndex = 9
        Me.lblStatus.Text = "lblStatus"
        '
        'cboNacinPlacanja
        '
        Me.cboNacinPlacanja.EnterMoveNextControl = True
        Me.cboNacinPlacanja.Location = New System.Drawing.Point(153, 174)
        Me.cboNacinPlacanja.Name = "cboNacinPlacanja"
        Me.cboNacinPlacanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNacinPlacanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNacinPlacanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNacinPlacanja.Properties.ImmediatePopup = True
        Me.cboNacinPlacanja.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboNacinPlacanja.Size = New System.Drawing.Size(159, 20)
        Me.cboNacinPlacanja.TabIndex = 12
        '
        'lblNacinPlacanja
        '
        Me.lblNacinPlacanja.Location = New System.Drawing.Point(45, 177)
        Me.lblNacinPlacanja.Name = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Size = New System.Drawing.Size(76, 13)
        Me.lblNacinPlacanja.TabIndex = 11
        Me.lblNacinPlacanja.Text = "lblNacinPlacanja"
        '
        'lblDatumIsporuke
        '
        Me.lblDatumIsporuke.Location = New System.Drawing.Point(45, 125)
        Me.lblDatumIsporuke.Name = "lblDatumIsporuke"
        Me.lblDatumIsporuke.Size = New System.Drawing.Size(83, 13)
        Me.lblDatumIsporuke.TabIndex = 7
        Me.lblDatumIsporuke.Text = "lblDatumIsporuke"
        '
        'deDatumIsporuke
        '
        Me.deDatumIsporuke.EditValue = Nothing
        Me.deDatumIsporuke.EnterMoveNextControl = True
        Me.deDatumIsporuke.Location = New System.Drawing.Point(153, 122)
        Me.deDatumIsporuke.Name = "deDatumIsporuke"
        Me.deDatumIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumIsporuke.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumIsporuke.Properties.Mask.EditMask = ""
        Me.deDatumIsporuke.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumIsporuke.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumIsporuke.Properties.NullDate = New Date(1939, 7, 7, 17, 14, 29, 0)
        Me.deDatumIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.deDatumIsporuke.TabIndex = 8
        '
        'lblNapomena2
        '
        Me.lblNapomena2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena2.Appearance.Options.UseFont = True
        Me.lblNapomena2.Appearance.Options.UseForeColor = True
        Me.lblNapomena2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena2.Location = New System.Drawing.Point(45, 351)
        Me.lblNapomena2.Name = "lblNapomena2"
        Me.lblNapomena2.Size = New System.Drawing.Size(67, 13)
        Me.lblNapomena2.TabIndex = 18
        Me.lblNapomena2.Text = "lblNapomena2"
        '
        'txtNapomena2
        '
        Me.txtNapomena2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena2.EnterMoveNextControl = True
        Me.txtNapomena2.Location = New System.Drawing.Point(153, 348)
        Me.txtNapomena2.Name = "txtNapomena2"
        Me.txtNapomena2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena2.Properties.MaxLength = 2000
        Me.txtNapomena2.Size = New System.Drawing.Size(752, 61)
        Me.txtNapomena2.TabIndex = 19
        '
        'txtPrimalacOpis
        '
        Me.txtPrimalacOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrimalacOpis.EnterMoveNextControl = True
        Me.txtPrimalacOpis.Location = New System.Drawing.Point(318, 200)
        Me.txtPrimalacOpis.Name = "txtPrimalacOpis"
        Me.txtPrimalacOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalacOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalacOpis.Properties.MaxLength = 500
        Me.txtPrimalacOpis.Size = New System.Drawing.Size(587, 73)
        Me.txtPrimalacOpis.TabIndex = 15
        '
        'txtPrimalac
        '
        Me.txtPrimalac.EnterMoveNextControl = True
        Me.txtPrimalac.Location = New System.Drawing.Point(153, 200)
        Me.txtPrimalac.Name = "txtPrimalac"
        Me.txtPrimalac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrimalac.Properties.MaxLength = 13
        Me.txtPrimalac.Size = New System.Drawing.Size(159, 20)
        Me.txtPrimalac.TabIndex = 14
        '
        'lblPrimalac
        '
        Me.lblPrimalac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrimalac.Appearance.Options.UseFont = True
        Me.lblPrimalac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrimalac.Location = New System.Drawing.Point(45, 203)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.Size = New System.Drawing.Size(49, 13)
        Me.lblPrimalac.TabIndex = 13
        Me.lblPrimalac.Text = "lblPrimalac"
        '
        'lbnKupac
        '
        Me.lbnKupac.Location = New System.Drawing.Point(318, 99)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(43, 13)
        Me.lbnKupac.TabIndex = 6
        Me.lbnKupac.Text = "lbnKupac"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(153, 96)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 13
        Me.txtKupac.Size = New System.Drawing.Size(159, 20)
        Me.txtKupac.TabIndex = 5
        '
        'lblKupac
        '
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKupac.Location = New System.Drawing.Point(45, 99)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 4
        Me.lblKupac.Text = "lblKupac"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(847, 501)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 21
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(751, 501)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 20
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(45, 284)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 16
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(153, 281)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(752, 61)
        Me.txtNapomena.TabIndex = 17
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(45, 47)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(45, 73)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(153, 44)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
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
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 14, 18, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 3
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(940, 11)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.lblRaspolozivoKodDobavljaca)
        Me.pnlSta.Panel2.Controls.Add(Me.GCSkladista)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnPakovanje)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnGrupa)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPrebaciUnos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.txtDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIznosSa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPopustOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPopustOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPopustRacunica)
        Me.pnlSta.Panel2.Controls.Add(Me.cePopust)
        Me.pnlSta.Panel2.Controls.Add(Me.btnPopustOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.ceVPCPopust)
        Me.pnlSta.Panel2.Controls.Add(Me.chkKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.ceVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPopustracunica)
        Me.pnlSta.Panel2.Controls.Add(Me.lblIznos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPopust)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnKataloski)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.cePopustPos)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIznosBez)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPCPopust)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(948, 547)
        Me.pnlSta.SplitterPosition = 122
        Me.pnlSta.TabIndex = 70
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'lblRaspolozivoKodDobavljaca
        '
        Me.lblRaspolozivoKodDobavljaca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRaspolozivoKodDobavljaca.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRaspolozivoKodDobavljaca.Appearance.Options.UseFont = True
        Me.lblRaspolozivoKodDobavljaca.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRaspolozivoKodDobavljaca.Location = New System.Drawing.Point(814, 64)
        Me.lblRaspolozivoKodDobavljaca.Name = "lblRaspolozivoKodDobavljaca"
        Me.lblRaspolozivoKodDobavljaca.Size = New System.Drawing.Size(127, 16)
        Me.lblRaspolozivoKodDobavljaca.TabIndex = 103
        Me.lblRaspolozivoKodDobavljaca.Text = "kod dobavljača"
        '
        'GCSkladista
        '
        Me.GCSkladista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSkladista.Location = New System.Drawing.Point(411, 86)
        Me.GCSkladista.MainView = Me.GVSkladista
        Me.GCSkladista.MenuManager = Me.BarManager1
        Me.GCSkladista.Name = "GCSkladista"
        Me.GCSkladista.Size = New System.Drawing.Size(524, 290)
        Me.GCSkladista.TabIndex = 102
        Me.GCSkladista.TabStop = False
        Me.GCSkladista.ToolTipController = Me.ToolTipController1
        Me.GCSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSkladista})
        '
        'GVSkladista
        '
        Me.GVSkladista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colStanje, Me.colUlazi, Me.colPREDRACUNI, Me.colIZLAZI, Me.colRASPOLOZIVO})
        Me.GVSkladista.GridControl = Me.GCSkladista
        Me.GVSkladista.Name = "GVSkladista"
        Me.GVSkladista.OptionsBehavior.ReadOnly = True
        Me.GVSkladista.OptionsFilter.AllowFilterEditor = False
        Me.GVSkladista.OptionsNavigation.UseTabKey = False
        Me.GVSkladista.OptionsView.ShowGroupPanel = False
        Me.GVSkladista.OptionsView.ShowIndicator = False
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.Caption = "SKLADISTE"
        Me.colSKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.AllowMove = False
        Me.colSKLADISTE.OptionsColumn.AllowSize = False
        Me.colSKLADISTE.Visible = True
        Me.colSKLADISTE.VisibleIndex = 0
        '
        'colStanje
        '
        Me.colStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStanje.Caption = "Stanje"
        Me.colStanje.DisplayFormat.FormatString = "n2"
        Me.colStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStanje.FieldName = "STANJE"
        Me.colStanje.Name = "colStanje"
        Me.colStanje.OptionsColumn.AllowEdit = False
        Me.colStanje.OptionsColumn.AllowFocus = False
        Me.colStanje.OptionsColumn.AllowMove = False
        Me.colStanje.OptionsColumn.AllowSize = False
        Me.colStanje.Visible = True
        Me.colStanje.VisibleIndex = 1
        '
        'colUlazi
        '
        Me.colUlazi.AppearanceHeader.Options.UseTextOptions = True
        Me.colUlazi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUlazi.Caption = "Ulazi"
        Me.colUlazi.DisplayFormat.FormatString = "n2"
        Me.colUlazi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUlazi.FieldName = "ULAZI"
        Me.colUlazi.Name = "colUlazi"
        Me.colUlazi.OptionsColumn.AllowEdit = False
        Me.colUlazi.OptionsColumn.AllowFocus = False
        Me.colUlazi.OptionsColumn.AllowMove = False
        Me.colUlazi.OptionsColumn.AllowSize = False
        Me.colUlazi.Visible = True
        Me.colUlazi.VisibleIndex = 2
        '
        'colPREDRACUNI
        '
        Me.colPREDRACUNI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPREDRACUNI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPREDRACUNI.Caption = "PREDRACUNI"
        Me.colPREDRACUNI.DisplayFormat.FormatString = "n2"
        Me.colPREDRACUNI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPREDRACUNI.FieldName = "PREDRACUNI"
        Me.colPREDRACUNI.Name = "colPREDRACUNI"
        Me.colPREDRACUNI.OptionsColumn.AllowEdit = False
        Me.colPREDRACUNI.OptionsColumn.AllowFocus = False
        Me.colPREDRACUNI.OptionsColumn.AllowMove = False
        Me.colPREDRACUNI.OptionsColumn.AllowSize = False
        Me.colPREDRACUNI.Visible = True
        Me.colPREDRACUNI.VisibleIndex = 3
        '
        'colIZLAZI
        '
        Me.colIZLAZI.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZI.Caption = "IZLAZI"
        Me.colIZLAZI.DisplayFormat.FormatString = "n2"
        Me.colIZLAZI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZI.FieldName = "IZLAZI"
        Me.colIZLAZI.Name = "colIZLAZI"
        Me.colIZLAZI.OptionsColumn.AllowEdit = False
        Me.colIZLAZI.OptionsColumn.AllowFocus = False
        Me.colIZLAZI.OptionsColumn.AllowMove = False
        Me.colIZLAZI.OptionsColumn.AllowSize = False
        Me.colIZLAZI.Visible = True
        Me.colIZLAZI.VisibleIndex = 4
        '
        'colRASPOLOZIVO
        '
        Me.colRASPOLOZIVO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRASPOLOZIVO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRASPOLOZIVO.Caption = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
        Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
        Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowMove = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowSize = False
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 5
        '
        'lbnPakovanje
        '
        Me.lbnPakovanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnPakovanje.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnPakovanje.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPakovanje.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnPakovanje.Appearance.Options.UseBackColor = True
        Me.lbnPakovanje.Appearance.Options.UseFont = True
        Me.lbnPakovanje.Appearance.Options.UseForeColor = True
        Me.lbnPakovanje.Appearance.Options.UseTextOptions = True
        Me.lbnPakovanje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnPakovanje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnPakovanje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnPakovanje.Location = New System.Drawing.Point(892, 2)
        Me.lbnPakovanje.Name = "lbnPakovanje"
        Me.lbnPakovanje.Size = New System.Drawing.Size(48, 22)
        Me.lbnPakovanje.TabIndex = 101
        Me.lbnPakovanje.Text = "lbnPakovanje"
        '
        'lbnGrupa
        '
        Me.lbnGrupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnGrupa.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnGrupa.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnGrupa.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnGrupa.Appearance.Options.UseBackColor = True
        Me.lbnGrupa.Appearance.Options.UseFont = True
        Me.lbnGrupa.Appearance.Options.UseForeColor = True
        Me.lbnGrupa.Appearance.Options.UseTextOptions = True
        Me.lbnGrupa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnGrupa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnGrupa.Location = New System.Drawing.Point(698, 2)
        Me.lbnGrupa.Name = "lbnGrupa"
        Me.lbnGrupa.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnGrupa.Size = New System.Drawing.Size(188, 22)
        Me.lbnGrupa.TabIndex = 100
        Me.lbnGrupa.Text = "lbnGrupa"
        '
        'lbnNaziv
        '
        Me.lbnNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.Appearance.Options.UseTextOptions = True
        Me.lbnNaziv.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnNaziv.Location = New System.Drawing.Point(164, 2)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnNaziv.Size = New System.Drawing.Size(528, 22)
        Me.lbnNaziv.TabIndex = 66
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'lblPrebaciUnos
        '
        Me.lblPrebaciUnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrebaciUnos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrebaciUnos.Appearance.Options.UseFont = True
        Me.lblPrebaciUnos.Location = New System.Drawing.Point(43, 392)
        Me.lblPrebaciUnos.Name = "lblPrebaciUnos"
        Me.lblPrebaciUnos.Size = New System.Drawing.Size(88, 14)
        Me.lblPrebaciUnos.TabIndex = 65
        Me.lblPrebaciUnos.Text = "lblPrebaciUnos"
        '
        'lblDodatniOpis
        '
        Me.lblDodatniOpis.Location = New System.Drawing.Point(43, 273)
        Me.lblDodatniOpis.Name = "lblDodatniOpis"
        Me.lblDodatniOpis.Size = New System.Drawing.Size(73, 13)
        Me.lblDodatniOpis.TabIndex = 26
        Me.lblDodatniOpis.Text = "lblDodatniTekst"
        '
        'txtDodatniOpis
        '
        Me.txtDodatniOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDodatniOpis.EnterMoveNextControl = True
        Me.txtDodatniOpis.Location = New System.Drawing.Point(160, 270)
        Me.txtDodatniOpis.Name = "txtDodatniOpis"
        Me.txtDodatniOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDodatniOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDodatniOpis.Properties.MaxLength = 2000
        Me.txtDodatniOpis.Size = New System.Drawing.Size(244, 105)
        Me.txtDodatniOpis.TabIndex = 27
        '
        'ceIznosSa
        '
        Me.ceIznosSa.EnterMoveNextControl = True
        Me.ceIznosSa.Location = New System.Drawing.Point(285, 244)
        Me.ceIznosSa.Name = "ceIznosSa"
        Me.ceIznosSa.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIznosSa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIznosSa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosSa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosSa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosSa.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosSa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosSa.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosSa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosSa.Properties.Mask.EditMask = "n2"
        Me.ceIznosSa.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIznosSa.Properties.MaxLength = 13
        Me.ceIznosSa.Properties.Precision = 2
        Me.ceIznosSa.Properties.ReadOnly = True
        Me.ceIznosSa.Size = New System.Drawing.Size(119, 20)
        Me.ceIznosSa.TabIndex = 25
        Me.ceIznosSa.TabStop = False
        '
        'lblPopustOpis
        '
        Me.lblPopustOpis.Location = New System.Drawing.Point(43, 221)
        Me.lblPopustOpis.Name = "lblPopustOpis"
        Me.lblPopustOpis.Size = New System.Drawing.Size(64, 13)
        Me.lblPopustOpis.TabIndex = 21
        Me.lblPopustOpis.Text = "lblPopustOpis"
        '
        'txtPopustOpis
        '
        Me.txtPopustOpis.Enabled = False
        Me.txtPopustOpis.EnterMoveNextControl = True
        Me.txtPopustOpis.Location = New System.Drawing.Point(160, 218)
        Me.txtPopustOpis.Name = "txtPopustOpis"
        Me.txtPopustOpis.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPopustOpis.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPopustOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopustOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopustOpis.Properties.MaxLength = 250
        Me.txtPopustOpis.Properties.ReadOnly = True
        Me.txtPopustOpis.Size = New System.Drawing.Size(244, 20)
        Me.txtPopustOpis.TabIndex = 22
        Me.txtPopustOpis.TabStop = False
        '
        'lblPopustRacunica
        '
        Me.lblPopustRacunica.Location = New System.Drawing.Point(43, 195)
        Me.lblPopustRacunica.Name = "lblPopustRacunica"
        Me.lblPopustRacunica.Size = New System.Drawing.Size(86, 13)
        Me.lblPopustRacunica.TabIndex = 19
        Me.lblPopustRacunica.Text = "lblPopustRacunica"
        '
        'cePopust
        '
        Me.cePopust.EnterMoveNextControl = True
        Me.cePopust.Location = New System.Drawing.Point(296, 165)
        Me.cePopust.Name = "cePopust"
        Me.cePopust.Properties.Appearance.Options.UseTextOptions = True
        Me.cePopust.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cePopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.EditFormat.FormatString = "n2"
        Me.cePopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.Mask.EditMask = "n2"
        Me.cePopust.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.cePopust.Properties.MaxLength = 13
        Me.cePopust.Size = New System.Drawing.Size(108, 20)
        Me.cePopust.TabIndex = 18
        '
        'btnPopustOpis
        '
        Me.btnPopustOpis.Location = New System.Drawing.Point(259, 165)
        Me.btnPopustOpis.Name = "btnPopustOpis"
        Me.btnPopustOpis.Size = New System.Drawing.Size(31, 21)
        Me.btnPopustOpis.TabIndex = 17
        Me.btnPopustOpis.TabStop = False
        Me.btnPopustOpis.Text = "..."
        '
        'txtTarifa
        '
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.Location = New System.Drawing.Point(160, 113)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Size = New System.Drawing.Size(40, 20)
        Me.txtTarifa.TabIndex = 9
        Me.txtTarifa.TabStop = False
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.Location = New System.Drawing.Point(285, 113)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Size = New System.Drawing.Size(119, 20)
        Me.txtPorez.TabIndex = 11
        Me.txtPorez.TabStop = False
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.Location = New System.Drawing.Point(206, 113)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Size = New System.Drawing.Size(73, 20)
        Me.txtPorezPos.TabIndex = 10
        Me.txtPorezPos.TabStop = False
        '
        'lblTarifa
        '
        Me.lblTarifa.Location = New System.Drawing.Point(43, 116)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 8
        Me.lblTarifa.Text = "lblTarifa"
        '
        'ceVPCPopust
        '
        Me.ceVPCPopust.EnterMoveNextControl = True
        Me.ceVPCPopust.Location = New System.Drawing.Point(285, 87)
        Me.ceVPCPopust.Name = "ceVPCPopust"
        Me.ceVPCPopust.Properties.Appearance.Options.UseTextOptions = True
        Me.ceVPCPopust.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceVPCPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPCPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPCPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPCPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPCPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceVPCPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCPopust.Properties.Mask.EditMask = "n2"
        Me.ceVPCPopust.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceVPCPopust.Properties.MaxLength = 13
        Me.ceVPCPopust.Properties.ReadOnly = True
        Me.ceVPCPopust.Size = New System.Drawing.Size(119, 20)
        Me.ceVPCPopust.TabIndex = 7
        Me.ceVPCPopust.TabStop = False
        '
        'chkKolicina
        '
        Me.chkKolicina.EnterMoveNextControl = True
        Me.chkKolicina.Location = New System.Drawing.Point(409, 61)
        Me.chkKolicina.Name = "chkKolicina"
        Me.chkKolicina.Properties.Caption = "chkKolicina"
        Me.chkKolicina.Size = New System.Drawing.Size(75, 20)
        Me.chkKolicina.TabIndex = 4
        Me.chkKolicina.TabStop = False
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(160, 87)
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
        Me.ceVPC.TabIndex = 6
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimiSta
        Me.btnSnimiSta.Location = New System.Drawing.Point(740, 383)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 28
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupSnimiSta
        '
        Me.PopupSnimiSta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimiSta.Manager = Me.BarManager1
        Me.PopupSnimiSta.Name = "PopupSnimiSta"
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(43, 90)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(29, 13)
        Me.lblVPC.TabIndex = 5
        Me.lblVPC.Text = "lblVPC"
        '
        'txtPopustracunica
        '
        Me.txtPopustracunica.Enabled = False
        Me.txtPopustracunica.EnterMoveNextControl = True
        Me.txtPopustracunica.Location = New System.Drawing.Point(160, 192)
        Me.txtPopustracunica.Name = "txtPopustracunica"
        Me.txtPopustracunica.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPopustracunica.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPopustracunica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopustracunica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopustracunica.Properties.MaxLength = 250
        Me.txtPopustracunica.Properties.ReadOnly = True
        Me.txtPopustracunica.Size = New System.Drawing.Size(244, 20)
        Me.txtPopustracunica.TabIndex = 20
        Me.txtPopustracunica.TabStop = False
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(43, 247)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 23
        Me.lblIznos.Text = "lblIznos"
        '
        'lblMPC
        '
        Me.lblMPC.Location = New System.Drawing.Point(43, 142)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Size = New System.Drawing.Size(31, 13)
        Me.lblMPC.TabIndex = 12
        Me.lblMPC.Text = "lblMPC"
        '
        'lblPopust
        '
        Me.lblPopust.Location = New System.Drawing.Point(43, 168)
        Me.lblPopust.Name = "lblPopust"
        Me.lblPopust.Size = New System.Drawing.Size(43, 13)
        Me.lblPopust.TabIndex = 15
        Me.lblPopust.Text = "lblPopust"
        '
        'lblKolicina
        '
        Me.lblKolicina.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKolicina.Appearance.Options.UseFont = True
        Me.lblKolicina.Location = New System.Drawing.Point(43, 64)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(160, 61)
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
        Me.ceKolicina.Size = New System.Drawing.Size(244, 20)
        Me.ceKolicina.TabIndex = 3
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(160, 35)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(244, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblSifra.Appearance.Options.UseFont = True
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSifra.Location = New System.Drawing.Point(43, 38)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnKataloski
        '
        Me.lbnKataloski.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnKataloski.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKataloski.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnKataloski.Appearance.Options.UseBackColor = True
        Me.lbnKataloski.Appearance.Options.UseFont = True
        Me.lbnKataloski.Appearance.Options.UseForeColor = True
        Me.lbnKataloski.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKataloski.Location = New System.Drawing.Point(3, 2)
        Me.lbnKataloski.Name = "lbnKataloski"
        Me.lbnKataloski.Size = New System.Drawing.Size(155, 21)
        Me.lbnKataloski.TabIndex = 16
        Me.lbnKataloski.Text = "lbnKataloski"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(849, 383)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 29
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(160, 165)
        Me.cePopustPos.Name = "cePopustPos"
        Me.cePopustPos.Properties.Appearance.Options.UseTextOptions = True
        Me.cePopustPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cePopustPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.Mask.EditMask = "n2"
        Me.cePopustPos.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.cePopustPos.Properties.MaxLength = 13
        Me.cePopustPos.Size = New System.Drawing.Size(93, 20)
        Me.cePopustPos.TabIndex = 16
        '
        'ceIznosBez
        '
        Me.ceIznosBez.EnterMoveNextControl = True
        Me.ceIznosBez.Location = New System.Drawing.Point(160, 244)
        Me.ceIznosBez.Name = "ceIznosBez"
        Me.ceIznosBez.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIznosBez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIznosBez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosBez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosBez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosBez.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosBez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosBez.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosBez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosBez.Properties.Mask.EditMask = "n2"
        Me.ceIznosBez.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIznosBez.Properties.MaxLength = 13
        Me.ceIznosBez.Properties.Precision = 2
        Me.ceIznosBez.Properties.ReadOnly = True
        Me.ceIznosBez.Size = New System.Drawing.Size(119, 20)
        Me.ceIznosBez.TabIndex = 24
        Me.ceIznosBez.TabStop = False
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(160, 139)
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
        Me.ceMPC.TabIndex = 13
        '
        'ceMPCPopust
        '
        Me.ceMPCPopust.EnterMoveNextControl = True
        Me.ceMPCPopust.Location = New System.Drawing.Point(286, 139)
        Me.ceMPCPopust.Name = "ceMPCPopust"
        Me.ceMPCPopust.Properties.Appearance.Options.UseTextOptions = True
        Me.ceMPCPopust.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceMPCPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPCPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPCPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPCPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPCPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceMPCPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCPopust.Properties.Mask.EditMask = "n2"
        Me.ceMPCPopust.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMPCPopust.Properties.MaxLength = 13
        Me.ceMPCPopust.Properties.Precision = 2
        Me.ceMPCPopust.Properties.ReadOnly = True
        Me.ceMPCPopust.Size = New System.Drawing.Size(118, 20)
        Me.ceMPCPopust.TabIndex = 14
        Me.ceMPCPopust.TabStop = False
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "xls"
        Me.OpenFD.Filter = "Excel 2003-2007 datoteke (*.xls)|*.xls|Excel 2010-2013 datoteke (*.xlsx)|*.xlsx"
        Me.OpenFD.Title = "Excel Import..."
        '
        'ProgreSS
        '
        Me.ProgreSS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgreSS.Location = New System.Drawing.Point(541, 538)
        Me.ProgreSS.MenuManager = Me.BarManager1
        Me.ProgreSS.Name = "ProgreSS"
        Me.ProgreSS.Properties.ShowTitle = True
        Me.ProgreSS.Properties.Step = 1
        Me.ProgreSS.Size = New System.Drawing.Size(230, 18)
        Me.ProgreSS.TabIndex = 75
        Me.ProgreSS.Visible = False
        '
        'ProgresStanjaCjen
        '
        Me.ProgresStanjaCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgresStanjaCjen.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgresStanjaCjen.Appearance.Options.UseBackColor = True
        Me.ProgresStanjaCjen.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgresStanjaCjen.AppearanceCaption.Options.UseFont = True
        Me.ProgresStanjaCjen.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgresStanjaCjen.AppearanceDescription.Options.UseFont = True
        Me.ProgresStanjaCjen.AutoHeight = True
        Me.ProgresStanjaCjen.AutoWidth = True
        Me.ProgresStanjaCjen.Caption = "Pričekajte"
        Me.ProgresStanjaCjen.Description = "Učitavanje cjenovnika dobavljača..."
        Me.ProgresStanjaCjen.Location = New System.Drawing.Point(550, 528)
        Me.ProgresStanjaCjen.Name = "ProgresStanjaCjen"
        Me.ProgresStanjaCjen.Size = New System.Drawing.Size(213, 35)
        Me.ProgresStanjaCjen.TabIndex = 82
        Me.ProgresStanjaCjen.TabStop = False
        Me.ProgresStanjaCjen.Text = "učitavanje"
        Me.ProgresStanjaCjen.Visible = False
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.DropDownControl = Me.PopupNovoZaglavlje
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(777, 12)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 87
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'PopupNovoZaglavlje
        '
        Me.PopupNovoZaglavlje.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovoZagWizard)})
        Me.PopupNovoZaglavlje.Manager = Me.BarManager1
        Me.PopupNovoZaglavlje.Name = "PopupNovoZaglavlje"
        '
        'RMNarudzbeKupacaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(996, 568)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.ProgresStanjaCjen)
        Me.Controls.Add(Me.ProgreSS)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.TLV)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("RMNarudzbeKupacaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(904, 540)
        Me.Name = "RMNarudzbeKupacaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMNarudzbeKupacaForm"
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
        CType(Me.REP_ImageCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLETenderi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNacinPlacanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumIsporuke.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimalacOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimalac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosSa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopustOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPCPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopustracunica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosBez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPCPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgreSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovoZaglavlje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
