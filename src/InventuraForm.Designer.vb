Partial Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventuraForm))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cmSta = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmSta_PrintLista = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKnjigStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNivelacija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAZLIKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisak = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManjak = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_PRINTORDER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintInvListe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintInvListePopunjeno = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintRazlike = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintNivPoInventuri = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintRazlikeBarKod = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintLabele = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPopisDokumenata = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintViskovi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintManjkovi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisDonosArtikala = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisExportDeklaracije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisSpajanjeKolicina = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisExportDeklaracijeKol = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMobilniCitaci = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisIzPomDok = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportRazlikeCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportRazlikeCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NewTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_TKM = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_TKM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAZLIKAZAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.TLVSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.txtTKM = New DevExpress.XtraEditors.TextEdit()
        Me.lblTKM = New DevExpress.XtraEditors.LabelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvStanje = New DevExpress.XtraEditors.LabelControl()
        Me.txtVPC = New DevExpress.XtraEditors.TextEdit()
        Me.txtMarza = New DevExpress.XtraEditors.TextEdit()
        Me.txtNC = New DevExpress.XtraEditors.TextEdit()
        Me.lblKnjigSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigStanje = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigCijena = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblMPC = New DevExpress.XtraEditors.LabelControl()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiSta = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintableComponentLink2 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceInvStanje = New DevExpress.XtraEditors.CalcEdit()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblNivelacija = New DevExpress.XtraEditors.LabelControl()
        Me.lblManjak = New DevExpress.XtraEditors.LabelControl()
        Me.lblRazlika = New DevExpress.XtraEditors.LabelControl()
        Me.lblVisak = New DevExpress.XtraEditors.LabelControl()
        Me.txtMarzaPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtKnjigStanje = New DevExpress.XtraEditors.TextEdit()
        Me.txtKnjigCijena = New DevExpress.XtraEditors.TextEdit()
        Me.txtManjakKol = New DevExpress.XtraEditors.TextEdit()
        Me.txtNivelacija = New DevExpress.XtraEditors.TextEdit()
        Me.txtVisakKol = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.txtManjakV = New DevExpress.XtraEditors.TextEdit()
        Me.txtVisakV = New DevExpress.XtraEditors.TextEdit()
        Me.txtRazlikaV = New DevExpress.XtraEditors.TextEdit()
        Me.txtKnjigSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmSta.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayout.SuspendLayout()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceInvStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarzaPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKnjigStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKnjigCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManjakKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNivelacija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisakKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManjakV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisakV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazlikaV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKnjigSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.ContextMenuStrip = Me.cmSta
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(660, 166)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cmSta
        '
        Me.cmSta.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmSta.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmSta_PrintLista})
        Me.cmSta.Name = "cmSta"
        Me.cmSta.Size = New System.Drawing.Size(166, 30)
        '
        'cmSta_PrintLista
        '
        Me.cmSta_PrintLista.Image = CType(resources.GetObject("cmSta_PrintLista.Image"), System.Drawing.Image)
        Me.cmSta_PrintLista.Name = "cmSta_PrintLista"
        Me.cmSta_PrintLista.Size = New System.Drawing.Size(165, 26)
        Me.cmSta_PrintLista.Text = "cmSta_PrintLista"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colKnjigStanje, Me.colInvStanje, Me.colRMS_NC, Me.colRMS_MPC, Me.colNivelacija, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_TARIFA, Me.colRMS_POREZPOS, Me.colRAZLIKA, Me.colVisak, Me.colManjak, Me.colRMS_POS_PRINTORDER, Me.colRMS_UNESENIBARKOD, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_FC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_POREZ})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 61
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 121
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 43
        '
        'colKnjigStanje
        '
        Me.colKnjigStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colKnjigStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKnjigStanje.Caption = "knjig stanje"
        Me.colKnjigStanje.DisplayFormat.FormatString = "n2"
        Me.colKnjigStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKnjigStanje.FieldName = "RMS_SERBR"
        Me.colKnjigStanje.Name = "colKnjigStanje"
        Me.colKnjigStanje.OptionsColumn.AllowEdit = False
        Me.colKnjigStanje.OptionsColumn.AllowFocus = False
        Me.colKnjigStanje.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colKnjigStanje.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKnjigStanje.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_SERBR", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colKnjigStanje.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colKnjigStanje.Visible = True
        Me.colKnjigStanje.VisibleIndex = 3
        '
        'colInvStanje
        '
        Me.colInvStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colInvStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colInvStanje.Caption = "inv stanje"
        Me.colInvStanje.DisplayFormat.FormatString = "n2"
        Me.colInvStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInvStanje.FieldName = "RMS_GARANCIJA"
        Me.colInvStanje.Name = "colInvStanje"
        Me.colInvStanje.OptionsColumn.AllowEdit = False
        Me.colInvStanje.OptionsColumn.AllowFocus = False
        Me.colInvStanje.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colInvStanje.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colInvStanje.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_GARANCIJA", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colInvStanje.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colInvStanje.Visible = True
        Me.colInvStanje.VisibleIndex = 4
        Me.colInvStanje.Width = 72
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
        Me.colRMS_NC.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMS_NC.OptionsFilter.AllowFilter = False
        Me.colRMS_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_NC.Width = 70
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
        Me.colRMS_MPC.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMS_MPC.OptionsFilter.AllowFilter = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MPC.Width = 79
        '
        'colNivelacija
        '
        Me.colNivelacija.AppearanceHeader.Options.UseTextOptions = True
        Me.colNivelacija.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNivelacija.Caption = "nivelacija"
        Me.colNivelacija.DisplayFormat.FormatString = "n2"
        Me.colNivelacija.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNivelacija.FieldName = "RMS_ZAVISNI_NIV"
        Me.colNivelacija.Name = "colNivelacija"
        Me.colNivelacija.OptionsColumn.AllowEdit = False
        Me.colNivelacija.OptionsColumn.AllowFocus = False
        Me.colNivelacija.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNivelacija.OptionsFilter.AllowFilter = False
        Me.colNivelacija.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNivelacija.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ZAVISNI_NIV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colNivelacija.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colNivelacija.Visible = True
        Me.colNivelacija.VisibleIndex = 5
        Me.colNivelacija.Width = 65
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 8
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMS_TARIFA.OptionsFilter.AllowFilter = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POREZPOS
        '
        Me.colRMS_POREZPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZPOS.FieldName = "RMS_POREZPOS"
        Me.colRMS_POREZPOS.Name = "colRMS_POREZPOS"
        Me.colRMS_POREZPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZPOS.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMS_POREZPOS.OptionsFilter.AllowFilter = False
        '
        'colRAZLIKA
        '
        Me.colRAZLIKA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRAZLIKA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRAZLIKA.DisplayFormat.FormatString = "n2"
        Me.colRAZLIKA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRAZLIKA.FieldName = "RAZLIKA"
        Me.colRAZLIKA.Name = "colRAZLIKA"
        Me.colRAZLIKA.OptionsColumn.AllowEdit = False
        Me.colRAZLIKA.OptionsColumn.AllowFocus = False
        Me.colRAZLIKA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRAZLIKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRAZLIKA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RAZLIKA", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRAZLIKA.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'colVisak
        '
        Me.colVisak.AppearanceHeader.Options.UseTextOptions = True
        Me.colVisak.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVisak.Caption = "visak"
        Me.colVisak.DisplayFormat.FormatString = "n2"
        Me.colVisak.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVisak.FieldName = "RMS_DODATNIOPIS"
        Me.colVisak.Name = "colVisak"
        Me.colVisak.OptionsColumn.AllowEdit = False
        Me.colVisak.OptionsColumn.AllowFocus = False
        Me.colVisak.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colVisak.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVisak.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_DODATNIOPIS", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colVisak.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colVisak.Visible = True
        Me.colVisak.VisibleIndex = 6
        '
        'colManjak
        '
        Me.colManjak.AppearanceHeader.Options.UseTextOptions = True
        Me.colManjak.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colManjak.Caption = "manjak"
        Me.colManjak.DisplayFormat.FormatString = "n2"
        Me.colManjak.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colManjak.FieldName = "RMS_POS_DOKTOR"
        Me.colManjak.Name = "colManjak"
        Me.colManjak.OptionsColumn.AllowEdit = False
        Me.colManjak.OptionsColumn.AllowFocus = False
        Me.colManjak.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colManjak.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colManjak.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_POS_DOKTOR", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colManjak.Visible = True
        Me.colManjak.VisibleIndex = 7
        '
        'colRMS_POS_PRINTORDER
        '
        Me.colRMS_POS_PRINTORDER.FieldName = "RMS_POS_PRINTORDER"
        Me.colRMS_POS_PRINTORDER.Name = "colRMS_POS_PRINTORDER"
        Me.colRMS_POS_PRINTORDER.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_PRINTORDER.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_PRINTORDER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.Caption = "kng saldo"
        Me.colRMS_POS_UDIOZAVODA.DisplayFormat.FormatString = "n2"
        Me.colRMS_POS_UDIOZAVODA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_FC
        '
        Me.colRMS_FC.Caption = "knjig cijena"
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.Caption = "marza"
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.Caption = "vpc"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.Caption = "porez"
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'pnlDole
        '
        Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDole.Controls.Add(Me.btnKnjizi)
        Me.pnlDole.Controls.Add(Me.btnPrint)
        Me.pnlDole.Controls.Add(Me.btnServisi)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDole.Location = New System.Drawing.Point(0, 166)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(660, 42)
        Me.pnlDole.TabIndex = 2
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(336, 4)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 13
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(118, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrint, Me.PopupPrint)
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintInvListe), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintInvListePopunjeno), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRazlike, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintNivPoInventuri), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRazlikeBarKod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopisDokumenata), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintViskovi, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintManjkovi)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintInvListe
        '
        Me.btnPrintInvListe.Caption = "btnPrintInvListe"
        Me.btnPrintInvListe.Id = 1
        Me.btnPrintInvListe.Name = "btnPrintInvListe"
        '
        'btnPrintInvListePopunjeno
        '
        Me.btnPrintInvListePopunjeno.Caption = "btnPrintInvListePopunjeno"
        Me.btnPrintInvListePopunjeno.Id = 19
        Me.btnPrintInvListePopunjeno.Name = "btnPrintInvListePopunjeno"
        '
        'btnPrintRazlike
        '
        Me.btnPrintRazlike.Caption = "btnPrintRazlike"
        Me.btnPrintRazlike.Id = 11
        Me.btnPrintRazlike.Name = "btnPrintRazlike"
        '
        'btnPrintNivPoInventuri
        '
        Me.btnPrintNivPoInventuri.Caption = "btnPrintNivPoInventuri"
        Me.btnPrintNivPoInventuri.Id = 12
        Me.btnPrintNivPoInventuri.Name = "btnPrintNivPoInventuri"
        '
        'btnPrintRazlikeBarKod
        '
        Me.btnPrintRazlikeBarKod.Caption = "btnPrintRazlikeBarKod"
        Me.btnPrintRazlikeBarKod.Id = 16
        Me.btnPrintRazlikeBarKod.Name = "btnPrintRazlikeBarKod"
        '
        'btnPrintLabele
        '
        Me.btnPrintLabele.Caption = "btnPrintLabele"
        Me.btnPrintLabele.Id = 13
        Me.btnPrintLabele.Name = "btnPrintLabele"
        '
        'btnPopisDokumenata
        '
        Me.btnPopisDokumenata.Caption = "btnPopisDokumenata"
        Me.btnPopisDokumenata.Id = 20
        Me.btnPopisDokumenata.Name = "btnPopisDokumenata"
        '
        'btnPrintViskovi
        '
        Me.btnPrintViskovi.Caption = "btnPrintViskovi"
        Me.btnPrintViskovi.Id = 21
        Me.btnPrintViskovi.Name = "btnPrintViskovi"
        '
        'btnPrintManjkovi
        '
        Me.btnPrintManjkovi.Caption = "btnPrintManjkovi"
        Me.btnPrintManjkovi.Id = 22
        Me.btnPrintManjkovi.Name = "btnPrintManjkovi"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisDonosArtikala, Me.btnPrintInvListe, Me.btnServisExportDeklaracije, Me.btnServisSpajanjeKolicina, Me.btnServisExportDeklaracijeKol, Me.btnSnimiIzgled, Me.btnDefaultIzgled, Me.btnPrintRazlike, Me.btnPrintNivPoInventuri, Me.btnPrintLabele, Me.btnMobilniCitaci, Me.btnServisIzPomDok, Me.btnPrintRazlikeBarKod, Me.btnExportRazlikeCSV, Me.btnImportRazlikeCSV, Me.btnPrintInvListePopunjeno, Me.btnPopisDokumenata, Me.btnPrintViskovi, Me.btnPrintManjkovi})
        Me.BarManager1.MaxItemId = 23
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(988, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 615)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(988, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 615)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(988, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 615)
        '
        'btnServisDonosArtikala
        '
        Me.btnServisDonosArtikala.Caption = "btnServisDonosArtikala"
        Me.btnServisDonosArtikala.Id = 0
        Me.btnServisDonosArtikala.ImageOptions.Image = CType(resources.GetObject("btnServisDonosArtikala.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisDonosArtikala.Name = "btnServisDonosArtikala"
        '
        'btnServisExportDeklaracije
        '
        Me.btnServisExportDeklaracije.Caption = "btnServisExportDeklaracije"
        Me.btnServisExportDeklaracije.Id = 2
        Me.btnServisExportDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnServisExportDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisExportDeklaracije.Name = "btnServisExportDeklaracije"
        '
        'btnServisSpajanjeKolicina
        '
        Me.btnServisSpajanjeKolicina.Caption = "btnServisSpajanjeKolicina"
        Me.btnServisSpajanjeKolicina.Id = 3
        Me.btnServisSpajanjeKolicina.ImageOptions.Image = CType(resources.GetObject("btnServisSpajanjeKolicina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisSpajanjeKolicina.Name = "btnServisSpajanjeKolicina"
        '
        'btnServisExportDeklaracijeKol
        '
        Me.btnServisExportDeklaracijeKol.Caption = "btnServisExportDeklaracijeKol"
        Me.btnServisExportDeklaracijeKol.Id = 4
        Me.btnServisExportDeklaracijeKol.ImageOptions.Image = CType(resources.GetObject("btnServisExportDeklaracijeKol.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisExportDeklaracijeKol.Name = "btnServisExportDeklaracijeKol"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 9
        Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 10
        Me.btnDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnMobilniCitaci
        '
        Me.btnMobilniCitaci.Caption = "btnMobilniCitaci"
        Me.btnMobilniCitaci.Id = 14
        Me.btnMobilniCitaci.ImageOptions.Image = CType(resources.GetObject("btnMobilniCitaci.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMobilniCitaci.Name = "btnMobilniCitaci"
        '
        'btnServisIzPomDok
        '
        Me.btnServisIzPomDok.Caption = "btnServisIzPomDok"
        Me.btnServisIzPomDok.Id = 15
        Me.btnServisIzPomDok.ImageOptions.Image = CType(resources.GetObject("btnServisIzPomDok.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisIzPomDok.Name = "btnServisIzPomDok"
        '
        'btnExportRazlikeCSV
        '
        Me.btnExportRazlikeCSV.Caption = "btnExportRazlikeCSV"
        Me.btnExportRazlikeCSV.Id = 17
        Me.btnExportRazlikeCSV.ImageOptions.Image = CType(resources.GetObject("btnExportRazlikeCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportRazlikeCSV.Name = "btnExportRazlikeCSV"
        '
        'btnImportRazlikeCSV
        '
        Me.btnImportRazlikeCSV.Caption = "btnImportRazlikeCSV"
        Me.btnImportRazlikeCSV.Id = 18
        Me.btnImportRazlikeCSV.ImageOptions.Image = CType(resources.GetObject("btnImportRazlikeCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportRazlikeCSV.Name = "btnImportRazlikeCSV"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(227, 4)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisSpajanjeKolicina, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisDonosArtikala), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisIzPomDok), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisExportDeklaracije, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisExportDeklaracijeKol), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMobilniCitaci, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportRazlikeCSV, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportRazlikeCSV)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 4)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(439, 4)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(548, 4)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(438, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 10
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(547, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 9
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Location = New System.Drawing.Point(0, 56)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(660, 251)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem2, Me.cm_TKM})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(154, 146)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(153, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(150, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(153, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(153, 26)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(153, 26)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(150, 6)
        '
        'cm_TKM
        '
        Me.cm_TKM.Image = CType(resources.GetObject("cm_TKM.Image"), System.Drawing.Image)
        Me.cm_TKM.Name = "cm_TKM"
        Me.cm_TKM.Size = New System.Drawing.Size(153, 26)
        Me.cm_TKM.Text = "cm_TKM"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.col_DOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_VD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_TKM, Me.colRAZLIKAZAG, Me.colRMZ_NAPOMENA})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Konto", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowFooter = True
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
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowCaption = False
        Me.col_DOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.col_DOCFLAG.OptionsFilter.AllowAutoFilter = False
        Me.col_DOCFLAG.OptionsFilter.AllowFilter = False
        Me.col_DOCFLAG.Visible = True
        Me.col_DOCFLAG.VisibleIndex = 0
        Me.col_DOCFLAG.Width = 39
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
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Width = 86
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 100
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
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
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
        Me.colRMZ_DDC.Caption = "DDC_GUID"
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 3
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Visible = True
        Me.colOBRJEDNAZIV.VisibleIndex = 4
        Me.colOBRJEDNAZIV.Width = 163
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        Me.colRMZ_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colRMZ_TKM
        '
        Me.colRMZ_TKM.FieldName = "RMZ_TKM"
        Me.colRMZ_TKM.Name = "colRMZ_TKM"
        Me.colRMZ_TKM.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM.OptionsColumn.AllowFocus = False
        Me.colRMZ_TKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRAZLIKAZAG
        '
        Me.colRAZLIKAZAG.AppearanceCell.Options.UseTextOptions = True
        Me.colRAZLIKAZAG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRAZLIKAZAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRAZLIKAZAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRAZLIKAZAG.Caption = "razlika"
        Me.colRAZLIKAZAG.DisplayFormat.FormatString = "n2"
        Me.colRAZLIKAZAG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRAZLIKAZAG.FieldName = "RAZLIKA"
        Me.colRAZLIKAZAG.Name = "colRAZLIKAZAG"
        Me.colRAZLIKAZAG.OptionsColumn.AllowEdit = False
        Me.colRAZLIKAZAG.OptionsColumn.AllowFocus = False
        Me.colRAZLIKAZAG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRAZLIKAZAG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RAZLIKA", "{0:n2}")})
        '
        'SCC
        '
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(201, 1)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.GroupControl2)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(664, 528)
        Me.SCC.SplitterPosition = 306
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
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
        Me.cboGodina.TabIndex = 2
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.TLV, 0, 0)
        Me.TableLayout.Controls.Add(Me.SCC, 1, 0)
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(866, 530)
        Me.TableLayout.TabIndex = 13
        '
        'TLV
        '
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TLVSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.TLV.Size = New System.Drawing.Size(194, 524)
        Me.TLV.TabIndex = 1
        '
        'TLVSKL_ID
        '
        Me.TLVSKL_ID.FieldName = "SKL_ID"
        Me.TLVSKL_ID.Name = "TLVSKL_ID"
        Me.TLVSKL_ID.OptionsColumn.AllowEdit = False
        Me.TLVSKL_ID.OptionsColumn.AllowFocus = False
        Me.TLVSKL_ID.OptionsColumn.AllowSort = False
        Me.TLVSKL_ID.OptionsColumn.FixedWidth = True
        Me.TLVSKL_ID.OptionsColumn.ShowInCustomizationForm = False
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
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.txtTKM)
        Me.pnlZag.Controls.Add(Me.lblTKM)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Location = New System.Drawing.Point(880, 0)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(900, 610)
        Me.pnlZag.TabIndex = 14
        Me.pnlZag.Visible = False
        '
        'txtTKM
        '
        Me.txtTKM.EnterMoveNextControl = True
        Me.txtTKM.Location = New System.Drawing.Point(138, 128)
        Me.txtTKM.MenuManager = Me.BarManager1
        Me.txtTKM.Name = "txtTKM"
        Me.txtTKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTKM.Properties.MaxLength = 10
        Me.txtTKM.Size = New System.Drawing.Size(139, 20)
        Me.txtTKM.TabIndex = 8
        Me.txtTKM.TabStop = False
        '
        'lblTKM
        '
        Me.lblTKM.Location = New System.Drawing.Point(32, 133)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Size = New System.Drawing.Size(30, 13)
        Me.lblTKM.TabIndex = 7
        Me.lblTKM.Text = "lblTKM"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(283, 105)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 6
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.Enabled = False
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(138, 102)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 7
        Me.txtObrJed.Size = New System.Drawing.Size(139, 20)
        Me.txtObrJed.TabIndex = 5
        Me.txtObrJed.TabStop = False
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(32, 107)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 4
        Me.lblObrJed.Text = "lblObrJed"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(818, 12)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 56
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(32, 160)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 9
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(32, 179)
        Me.txtNapomena.MenuManager = Me.BarManager1
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(478, 110)
        Me.txtNapomena.TabIndex = 10
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(792, 568)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 12
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(32, 79)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(696, 568)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 11
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(138, 76)
        Me.deDatum.MenuManager = Me.BarManager1
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 12, 0)
        Me.deDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDatum.TabIndex = 3
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(138, 50)
        Me.txtBroj.MenuManager = Me.BarManager1
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(139, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(32, 53)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'lblInvStanje
        '
        Me.lblInvStanje.Location = New System.Drawing.Point(48, 78)
        Me.lblInvStanje.Name = "lblInvStanje"
        Me.lblInvStanje.Size = New System.Drawing.Size(41, 13)
        Me.lblInvStanje.TabIndex = 108
        Me.lblInvStanje.Text = "lblStanje"
        '
        'txtVPC
        '
        Me.txtVPC.Enabled = False
        Me.txtVPC.EnterMoveNextControl = True
        Me.txtVPC.Location = New System.Drawing.Point(150, 153)
        Me.txtVPC.Name = "txtVPC"
        Me.txtVPC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVPC.Properties.MaxLength = 13
        Me.txtVPC.Size = New System.Drawing.Size(178, 20)
        Me.txtVPC.TabIndex = 3
        '
        'txtMarza
        '
        Me.txtMarza.Enabled = False
        Me.txtMarza.EnterMoveNextControl = True
        Me.txtMarza.Location = New System.Drawing.Point(240, 127)
        Me.txtMarza.Name = "txtMarza"
        Me.txtMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarza.Properties.MaxLength = 13
        Me.txtMarza.Size = New System.Drawing.Size(88, 20)
        Me.txtMarza.TabIndex = 76
        '
        'txtNC
        '
        Me.txtNC.Enabled = False
        Me.txtNC.EnterMoveNextControl = True
        Me.txtNC.Location = New System.Drawing.Point(150, 101)
        Me.txtNC.Name = "txtNC"
        Me.txtNC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNC.Properties.MaxLength = 13
        Me.txtNC.Size = New System.Drawing.Size(178, 20)
        Me.txtNC.TabIndex = 3
        '
        'lblKnjigSaldo
        '
        Me.lblKnjigSaldo.Location = New System.Drawing.Point(349, 104)
        Me.lblKnjigSaldo.Name = "lblKnjigSaldo"
        Me.lblKnjigSaldo.Size = New System.Drawing.Size(59, 13)
        Me.lblKnjigSaldo.TabIndex = 71
        Me.lblKnjigSaldo.Text = "lblKnjigSaldo"
        '
        'lblKnjigStanje
        '
        Me.lblKnjigStanje.Location = New System.Drawing.Point(349, 78)
        Me.lblKnjigStanje.Name = "lblKnjigStanje"
        Me.lblKnjigStanje.Size = New System.Drawing.Size(64, 13)
        Me.lblKnjigStanje.TabIndex = 70
        Me.lblKnjigStanje.Text = "lblKnjigStanje"
        '
        'lblKnjigCijena
        '
        Me.lblKnjigCijena.Location = New System.Drawing.Point(349, 52)
        Me.lblKnjigCijena.Name = "lblKnjigCijena"
        Me.lblKnjigCijena.Size = New System.Drawing.Size(63, 13)
        Me.lblKnjigCijena.TabIndex = 69
        Me.lblKnjigCijena.Text = "lblKnjigCijena"
        '
        'lblInvSaldo
        '
        Me.lblInvSaldo.Location = New System.Drawing.Point(48, 234)
        Me.lblInvSaldo.Name = "lblInvSaldo"
        Me.lblInvSaldo.Size = New System.Drawing.Size(52, 13)
        Me.lblInvSaldo.TabIndex = 68
        Me.lblInvSaldo.Text = "lblInvSaldo"
        '
        'lblMPC
        '
        Me.lblMPC.Location = New System.Drawing.Point(48, 208)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Size = New System.Drawing.Size(29, 13)
        Me.lblMPC.TabIndex = 67
        Me.lblMPC.Text = "lblSaC"
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(48, 183)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(33, 13)
        Me.lblPorez.TabIndex = 66
        Me.lblPorez.Text = "lblPorC"
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(48, 156)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(34, 13)
        Me.lblVPC.TabIndex = 65
        Me.lblVPC.Text = "lblBezC"
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(48, 130)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(25, 13)
        Me.lblMarza.TabIndex = 64
        Me.lblMarza.Text = "lblMC"
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(48, 104)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 63
        Me.lblNC.Text = "lblNC"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(150, 49)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(178, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(48, 52)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 57
        Me.lblSifra.Text = "lblSifra"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(714, 338)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziSta.TabIndex = 11
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(618, 338)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiSta.TabIndex = 10
        Me.btnSnimiSta.Text = "btnSnimiSta"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Artikli i usluge"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1, Me.PrintableComponentLink2})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSta
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 100, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PrintableComponentLink2
        '
        Me.PrintableComponentLink2.Component = Me.GCZag
        Me.PrintableComponentLink2.Landscape = True
        Me.PrintableComponentLink2.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink2.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink2.PrintingSystemBase = Me.PrintGControl
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(940, 30)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceInvStanje)
        Me.pnlSta.Panel2.Controls.Add(Me.ProgressStanja)
        Me.pnlSta.Panel2.Controls.Add(Me.PictureEdit2)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNivelacija)
        Me.pnlSta.Panel2.Controls.Add(Me.lblManjak)
        Me.pnlSta.Panel2.Controls.Add(Me.lblRazlika)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVisak)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarzaPos)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtKnjigStanje)
        Me.pnlSta.Panel2.Controls.Add(Me.txtKnjigCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.txtManjakKol)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNivelacija)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVisakKol)
        Me.pnlSta.Panel2.Controls.Add(Me.txtInvSaldo)
        Me.pnlSta.Panel2.Controls.Add(Me.txtManjakV)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVisakV)
        Me.pnlSta.Panel2.Controls.Add(Me.txtRazlikaV)
        Me.pnlSta.Panel2.Controls.Add(Me.txtKnjigSaldo)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblInvStanje)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKnjigSaldo)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKnjigCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKnjigStanje)
        Me.pnlSta.Panel2.Controls.Add(Me.lblInvSaldo)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(816, 568)
        Me.pnlSta.SplitterPosition = 185
        Me.pnlSta.TabIndex = 20
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(150, 205)
        Me.ceMPC.Name = "ceMPC"
        Me.ceMPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.EditFormat.FormatString = "n2"
        Me.ceMPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.Mask.EditMask = "n2"
        Me.ceMPC.Properties.MaxLength = 20
        Me.ceMPC.Properties.Precision = 2
        Me.ceMPC.Size = New System.Drawing.Size(178, 20)
        Me.ceMPC.TabIndex = 4
        '
        'ceInvStanje
        '
        Me.ceInvStanje.EnterMoveNextControl = True
        Me.ceInvStanje.Location = New System.Drawing.Point(150, 75)
        Me.ceInvStanje.Name = "ceInvStanje"
        Me.ceInvStanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceInvStanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceInvStanje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceInvStanje.Properties.DisplayFormat.FormatString = "n2"
        Me.ceInvStanje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceInvStanje.Properties.EditFormat.FormatString = "n2"
        Me.ceInvStanje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceInvStanje.Properties.Mask.EditMask = "n2"
        Me.ceInvStanje.Properties.MaxLength = 100
        Me.ceInvStanje.Size = New System.Drawing.Size(178, 20)
        Me.ceInvStanje.TabIndex = 2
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
        Me.ProgressStanja.Location = New System.Drawing.Point(635, 121)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(112, 35)
        Me.ProgressStanja.TabIndex = 163
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(740, 39)
        Me.PictureEdit2.MenuManager = Me.BarManager1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit2.TabIndex = 162
        '
        'lblNivelacija
        '
        Me.lblNivelacija.Location = New System.Drawing.Point(349, 234)
        Me.lblNivelacija.Name = "lblNivelacija"
        Me.lblNivelacija.Size = New System.Drawing.Size(55, 13)
        Me.lblNivelacija.TabIndex = 161
        Me.lblNivelacija.Text = "lblNivelacija"
        '
        'lblManjak
        '
        Me.lblManjak.Location = New System.Drawing.Point(349, 208)
        Me.lblManjak.Name = "lblManjak"
        Me.lblManjak.Size = New System.Drawing.Size(44, 13)
        Me.lblManjak.TabIndex = 160
        Me.lblManjak.Text = "lblManjak"
        '
        'lblRazlika
        '
        Me.lblRazlika.Location = New System.Drawing.Point(349, 156)
        Me.lblRazlika.Name = "lblRazlika"
        Me.lblRazlika.Size = New System.Drawing.Size(43, 13)
        Me.lblRazlika.TabIndex = 158
        Me.lblRazlika.Text = "lblRazlika"
        '
        'lblVisak
        '
        Me.lblVisak.Location = New System.Drawing.Point(349, 182)
        Me.lblVisak.Name = "lblVisak"
        Me.lblVisak.Size = New System.Drawing.Size(34, 13)
        Me.lblVisak.TabIndex = 159
        Me.lblVisak.Text = "lblVisak"
        '
        'txtMarzaPos
        '
        Me.txtMarzaPos.Enabled = False
        Me.txtMarzaPos.EnterMoveNextControl = True
        Me.txtMarzaPos.Location = New System.Drawing.Point(150, 127)
        Me.txtMarzaPos.Name = "txtMarzaPos"
        Me.txtMarzaPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarzaPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarzaPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarzaPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarzaPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarzaPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarzaPos.Properties.MaxLength = 13
        Me.txtMarzaPos.Size = New System.Drawing.Size(84, 20)
        Me.txtMarzaPos.TabIndex = 157
        '
        'txtTarifa
        '
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.EnterMoveNextControl = True
        Me.txtTarifa.Location = New System.Drawing.Point(150, 179)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTarifa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTarifa.Properties.MaxLength = 13
        Me.txtTarifa.Size = New System.Drawing.Size(37, 20)
        Me.txtTarifa.TabIndex = 156
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(193, 179)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.MaxLength = 13
        Me.txtPorezPos.Size = New System.Drawing.Size(52, 20)
        Me.txtPorezPos.TabIndex = 155
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.EnterMoveNextControl = True
        Me.txtPorez.Location = New System.Drawing.Point(251, 179)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.MaxLength = 13
        Me.txtPorez.Size = New System.Drawing.Size(77, 20)
        Me.txtPorez.TabIndex = 154
        '
        'txtKnjigStanje
        '
        Me.txtKnjigStanje.Enabled = False
        Me.txtKnjigStanje.EnterMoveNextControl = True
        Me.txtKnjigStanje.Location = New System.Drawing.Point(451, 75)
        Me.txtKnjigStanje.Name = "txtKnjigStanje"
        Me.txtKnjigStanje.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKnjigStanje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKnjigStanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKnjigStanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKnjigStanje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKnjigStanje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKnjigStanje.Properties.MaxLength = 13
        Me.txtKnjigStanje.Size = New System.Drawing.Size(178, 20)
        Me.txtKnjigStanje.TabIndex = 153
        '
        'txtKnjigCijena
        '
        Me.txtKnjigCijena.Enabled = False
        Me.txtKnjigCijena.EnterMoveNextControl = True
        Me.txtKnjigCijena.Location = New System.Drawing.Point(451, 49)
        Me.txtKnjigCijena.Name = "txtKnjigCijena"
        Me.txtKnjigCijena.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKnjigCijena.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKnjigCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKnjigCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKnjigCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKnjigCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKnjigCijena.Properties.MaxLength = 13
        Me.txtKnjigCijena.Size = New System.Drawing.Size(178, 20)
        Me.txtKnjigCijena.TabIndex = 152
        '
        'txtManjakKol
        '
        Me.txtManjakKol.Enabled = False
        Me.txtManjakKol.EnterMoveNextControl = True
        Me.txtManjakKol.Location = New System.Drawing.Point(451, 205)
        Me.txtManjakKol.Name = "txtManjakKol"
        Me.txtManjakKol.Properties.Appearance.Options.UseTextOptions = True
        Me.txtManjakKol.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtManjakKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtManjakKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtManjakKol.Properties.MaxLength = 13
        Me.txtManjakKol.Size = New System.Drawing.Size(72, 20)
        Me.txtManjakKol.TabIndex = 148
        '
        'txtNivelacija
        '
        Me.txtNivelacija.Enabled = False
        Me.txtNivelacija.EnterMoveNextControl = True
        Me.txtNivelacija.Location = New System.Drawing.Point(451, 231)
        Me.txtNivelacija.Name = "txtNivelacija"
        Me.txtNivelacija.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNivelacija.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNivelacija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNivelacija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNivelacija.Properties.MaxLength = 13
        Me.txtNivelacija.Size = New System.Drawing.Size(178, 20)
        Me.txtNivelacija.TabIndex = 147
        '
        'txtVisakKol
        '
        Me.txtVisakKol.Enabled = False
        Me.txtVisakKol.EnterMoveNextControl = True
        Me.txtVisakKol.Location = New System.Drawing.Point(451, 179)
        Me.txtVisakKol.Name = "txtVisakKol"
        Me.txtVisakKol.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVisakKol.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVisakKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVisakKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVisakKol.Properties.MaxLength = 13
        Me.txtVisakKol.Size = New System.Drawing.Size(72, 20)
        Me.txtVisakKol.TabIndex = 142
        '
        'txtInvSaldo
        '
        Me.txtInvSaldo.Enabled = False
        Me.txtInvSaldo.EnterMoveNextControl = True
        Me.txtInvSaldo.Location = New System.Drawing.Point(150, 231)
        Me.txtInvSaldo.Name = "txtInvSaldo"
        Me.txtInvSaldo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtInvSaldo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtInvSaldo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtInvSaldo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtInvSaldo.Properties.MaxLength = 13
        Me.txtInvSaldo.Size = New System.Drawing.Size(178, 20)
        Me.txtInvSaldo.TabIndex = 139
        '
        'txtManjakV
        '
        Me.txtManjakV.Enabled = False
        Me.txtManjakV.EnterMoveNextControl = True
        Me.txtManjakV.Location = New System.Drawing.Point(529, 205)
        Me.txtManjakV.Name = "txtManjakV"
        Me.txtManjakV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtManjakV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtManjakV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtManjakV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtManjakV.Properties.MaxLength = 13
        Me.txtManjakV.Size = New System.Drawing.Size(100, 20)
        Me.txtManjakV.TabIndex = 138
        '
        'txtVisakV
        '
        Me.txtVisakV.Enabled = False
        Me.txtVisakV.EnterMoveNextControl = True
        Me.txtVisakV.Location = New System.Drawing.Point(529, 179)
        Me.txtVisakV.Name = "txtVisakV"
        Me.txtVisakV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVisakV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVisakV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVisakV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVisakV.Properties.MaxLength = 13
        Me.txtVisakV.Size = New System.Drawing.Size(100, 20)
        Me.txtVisakV.TabIndex = 137
        '
        'txtRazlikaV
        '
        Me.txtRazlikaV.Enabled = False
        Me.txtRazlikaV.EnterMoveNextControl = True
        Me.txtRazlikaV.Location = New System.Drawing.Point(451, 153)
        Me.txtRazlikaV.Name = "txtRazlikaV"
        Me.txtRazlikaV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRazlikaV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRazlikaV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRazlikaV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRazlikaV.Properties.MaxLength = 13
        Me.txtRazlikaV.Size = New System.Drawing.Size(178, 20)
        Me.txtRazlikaV.TabIndex = 136
        '
        'txtKnjigSaldo
        '
        Me.txtKnjigSaldo.Enabled = False
        Me.txtKnjigSaldo.EnterMoveNextControl = True
        Me.txtKnjigSaldo.Location = New System.Drawing.Point(451, 101)
        Me.txtKnjigSaldo.Name = "txtKnjigSaldo"
        Me.txtKnjigSaldo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKnjigSaldo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKnjigSaldo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKnjigSaldo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKnjigSaldo.Properties.MaxLength = 13
        Me.txtKnjigSaldo.Size = New System.Drawing.Size(178, 20)
        Me.txtKnjigSaldo.TabIndex = 135
        '
        'lbnSifra
        '
        Me.lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.Appearance.Options.UseTextOptions = True
        Me.lbnSifra.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnSifra.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(3, 6)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(810, 26)
        Me.lbnSifra.TabIndex = 60
        Me.lbnSifra.Text = "lbnSifra"
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'InventuraForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(988, 615)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("InventuraForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(850, 550)
        Me.Name = "InventuraForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "inVenture"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmSta.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayout.ResumeLayout(False)
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceInvStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarzaPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKnjigStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKnjigCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManjakKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNivelacija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisakKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManjakV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisakV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazlikaV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKnjigSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
