Imports LineWin
Partial Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NivelacijaForm))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTARA_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintLabele = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisPredracuni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisOsvjeziStanja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisKopiranjeNivelacije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cm_Crta = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NewTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_TKM = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_TKM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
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
        Me.lblKnjigStanje = New DevExpress.XtraEditors.LabelControl()
        Me.txtKnjigStanje = New DevExpress.XtraEditors.TextEdit()
        Me.txtNivelacija = New DevExpress.XtraEditors.TextEdit()
        Me.txtNivelacijaPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtNivelacijaMarza = New DevExpress.XtraEditors.TextEdit()
        Me.txtKnjigSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.txtKnjigCijena = New DevExpress.XtraEditors.TextEdit()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtVPC = New DevExpress.XtraEditors.TextEdit()
        Me.txtMarza = New DevExpress.XtraEditors.TextEdit()
        Me.txtNC = New DevExpress.XtraEditors.TextEdit()
        Me.lblNivelacija = New DevExpress.XtraEditors.LabelControl()
        Me.lblNivelacijaPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblNivelacijaMarza = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigCijena = New DevExpress.XtraEditors.LabelControl()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.lblNovaCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceNovaCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiSta = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.txtMinMarza = New DevExpress.XtraEditors.TextEdit()
        Me.lblMinMarza = New DevExpress.XtraEditors.LabelControl()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblStaraCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceStaraCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.txtMarzaPos = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtKnjigStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNivelacija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNivelacijaPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNivelacijaMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKnjigSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKnjigCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNovaCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.ceStaraCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarzaPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(794, 249)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colART_JM, Me.colRMS_TARIFA, Me.colRMS_FC, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_ULAZVPV, Me.colRMS_ULAZMPV, Me.colRMS_UNESENIBARKOD, Me.colSTARA_CIJENA})
        Me.GVSta.DetailHeight = 431
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 35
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
        Me.colRMS_ID.MinWidth = 23
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ID.Width = 87
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.MinWidth = 23
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 71
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.MinWidth = 23
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATBR.Width = 87
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.MinWidth = 23
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 141
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.MinWidth = 23
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 87
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.MinWidth = 23
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Width = 87
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.MinWidth = 23
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 50
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.MinWidth = 23
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_TARIFA.Width = 87
        '
        'colRMS_FC
        '
        Me.colRMS_FC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_FC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_FC.Caption = "STARACIJENA"
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.MinWidth = 23
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_FC.Visible = True
        Me.colRMS_FC.VisibleIndex = 3
        Me.colRMS_FC.Width = 84
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.Caption = "novacijena"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.MinWidth = 23
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_VPC.Visible = True
        Me.colRMS_VPC.VisibleIndex = 4
        Me.colRMS_VPC.Width = 87
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.Caption = "NOVACIJENA"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.MinWidth = 23
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 5
        Me.colRMS_MPC.Width = 92
        '
        'colRMS_ULAZVPV
        '
        Me.colRMS_ULAZVPV.Caption = "nivelacija"
        Me.colRMS_ULAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZVPV.FieldName = "RMS_ULAZVPV"
        Me.colRMS_ULAZVPV.MinWidth = 23
        Me.colRMS_ULAZVPV.Name = "colRMS_ULAZVPV"
        Me.colRMS_ULAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZVPV", "{0:n2}", CType(0, Decimal))})
        Me.colRMS_ULAZVPV.Visible = True
        Me.colRMS_ULAZVPV.VisibleIndex = 6
        Me.colRMS_ULAZVPV.Width = 87
        '
        'colRMS_ULAZMPV
        '
        Me.colRMS_ULAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZMPV.Caption = "NIVELACIJA"
        Me.colRMS_ULAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZMPV.FieldName = "RMS_ULAZMPV"
        Me.colRMS_ULAZMPV.MinWidth = 23
        Me.colRMS_ULAZMPV.Name = "colRMS_ULAZMPV"
        Me.colRMS_ULAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZMPV", "{0:n2}")})
        Me.colRMS_ULAZMPV.Visible = True
        Me.colRMS_ULAZMPV.VisibleIndex = 7
        Me.colRMS_ULAZMPV.Width = 76
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.MinWidth = 23
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_UNESENIBARKOD.Width = 87
        '
        'colSTARA_CIJENA
        '
        Me.colSTARA_CIJENA.AppearanceCell.Options.UseTextOptions = True
        Me.colSTARA_CIJENA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTARA_CIJENA.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTARA_CIJENA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTARA_CIJENA.Caption = "stara cijena"
        Me.colSTARA_CIJENA.DisplayFormat.FormatString = "n2"
        Me.colSTARA_CIJENA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTARA_CIJENA.FieldName = "RMS_POS_DOKTOR"
        Me.colSTARA_CIJENA.MinWidth = 23
        Me.colSTARA_CIJENA.Name = "colSTARA_CIJENA"
        Me.colSTARA_CIJENA.OptionsColumn.AllowEdit = False
        Me.colSTARA_CIJENA.OptionsColumn.AllowFocus = False
        Me.colSTARA_CIJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSTARA_CIJENA.Width = 87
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
        Me.pnlDole.Location = New System.Drawing.Point(0, 249)
        Me.pnlDole.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(794, 52)
        Me.pnlDole.TabIndex = 2
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(392, 6)
        Me.btnKnjizi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(120, 39)
        Me.btnKnjizi.TabIndex = 13
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(138, 6)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrint, Me.PopupPrint)
        Me.btnPrint.Size = New System.Drawing.Size(120, 39)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintLabele
        '
        Me.btnPrintLabele.Caption = "btnPrintLabele"
        Me.btnPrintLabele.Id = 1
        Me.btnPrintLabele.Name = "btnPrintLabele"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisPredracuni, Me.btnPrintLabele, Me.btnSnimiIzgled, Me.btnDefaultIzgled, Me.btnServisOsvjeziStanja, Me.btnServisKopiranjeNivelacije, Me.btnImportExcel})
        Me.BarManager1.MaxItemId = 7
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1256, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 783)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1256, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 783)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1256, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 783)
        '
        'btnServisPredracuni
        '
        Me.btnServisPredracuni.Caption = "btnServisPredracuni"
        Me.btnServisPredracuni.Id = 0
        Me.btnServisPredracuni.Name = "btnServisPredracuni"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 2
        Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 3
        Me.btnDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnServisOsvjeziStanja
        '
        Me.btnServisOsvjeziStanja.Caption = "btnServisOsvjeziStanja"
        Me.btnServisOsvjeziStanja.Id = 4
        Me.btnServisOsvjeziStanja.ImageOptions.Image = CType(resources.GetObject("btnServisOsvjeziStanja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisOsvjeziStanja.Name = "btnServisOsvjeziStanja"
        '
        'btnServisKopiranjeNivelacije
        '
        Me.btnServisKopiranjeNivelacije.Caption = "btnServisKopiranjeNivelacije"
        Me.btnServisKopiranjeNivelacije.Id = 5
        Me.btnServisKopiranjeNivelacije.ImageOptions.Image = CType(resources.GetObject("btnServisKopiranjeNivelacije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisKopiranjeNivelacije.Name = "btnServisKopiranjeNivelacije"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "btnImportExcel"
        Me.btnImportExcel.Id = 6
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(265, 6)
        Me.btnServisi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(120, 39)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisOsvjeziStanja, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKopiranjeNivelacije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(10, 6)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(120, 39)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(536, 6)
        Me.btnNovaStavka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(120, 39)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(664, 6)
        Me.btnIzmjeniStavku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(120, 39)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(531, 12)
        Me.btnNovoZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(120, 39)
        Me.btnNovoZaglavlje.TabIndex = 10
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(658, 12)
        Me.btnIzmjeniZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(120, 39)
        Me.btnIzmjeniZaglavlje.TabIndex = 9
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCZag.Location = New System.Drawing.Point(0, 69)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(790, 309)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.cm_Crta, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem1, Me.cm_TKM})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(176, 146)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(175, 26)
        Me.cm_view.Text = "cm_view"
        '
        'cm_Crta
        '
        Me.cm_Crta.Name = "cm_Crta"
        Me.cm_Crta.Size = New System.Drawing.Size(172, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(175, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(175, 26)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(175, 26)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(172, 6)
        '
        'cm_TKM
        '
        Me.cm_TKM.Image = CType(resources.GetObject("cm_TKM.Image"), System.Drawing.Image)
        Me.cm_TKM.Name = "cm_TKM"
        Me.cm_TKM.Size = New System.Drawing.Size(175, 26)
        Me.cm_TKM.Text = "cm_TKM"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.col_DOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_VD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_TKM})
        Me.GVZag.DetailHeight = 431
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Konto", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 35
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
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
        Me.colRMZ_ID.MinWidth = 23
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_ID.Width = 87
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.MinWidth = 23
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
        Me.col_DOCFLAG.Width = 45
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
        Me.colRMZ_SKLADISTE.MinWidth = 87
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Width = 100
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.MinWidth = 23
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 117
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "DATDOK"
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.MinWidth = 23
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 87
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.MinWidth = 23
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 3
        Me.colRMZ_OBRJED.Width = 87
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.MinWidth = 23
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Visible = True
        Me.colOBRJEDNAZIV.VisibleIndex = 4
        Me.colOBRJEDNAZIV.Width = 87
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "VD"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.MinWidth = 23
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_VD.Width = 87
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.MinWidth = 23
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_KNJIZENO.Width = 87
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.MinWidth = 23
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_DDC.Width = 87
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.MinWidth = 23
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_VN.Width = 87
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.MinWidth = 23
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_NALOG.Width = 87
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.MinWidth = 23
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATNALOG.Width = 87
        '
        'colRMZ_TKM
        '
        Me.colRMZ_TKM.FieldName = "RMZ_TKM"
        Me.colRMZ_TKM.MinWidth = 23
        Me.colRMZ_TKM.Name = "colRMZ_TKM"
        Me.colRMZ_TKM.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM.OptionsColumn.AllowFocus = False
        Me.colRMZ_TKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_TKM.Width = 87
        '
        'SCC
        '
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(234, 1)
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
        Me.SCC.Size = New System.Drawing.Size(794, 690)
        Me.SCC.SplitterPosition = 377
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(225, 66)
        Me.GroupControl2.TabIndex = 13
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(10, 30)
        Me.cboGodina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 169
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(204, 22)
        Me.cboGodina.TabIndex = 2
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.TLV, 0, 0)
        Me.TableLayout.Controls.Add(Me.SCC, 1, 0)
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(1029, 692)
        Me.TableLayout.TabIndex = 13
        '
        'TLV
        '
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLV.Location = New System.Drawing.Point(3, 4)
        Me.TLV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TLV.MinWidth = 23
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
        Me.TLV.Size = New System.Drawing.Size(227, 684)
        Me.TLV.TabIndex = 1
        Me.TLV.TreeLevelWidth = 21
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.MinWidth = 23
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvSKL_ID.Width = 87
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 40
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
        Me.tlvSKL_NAZIV.Width = 87
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.MinWidth = 23
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvVrstaPrava.Width = 87
        '
        'tlvID
        '
        Me.tlvID.FieldName = "ID"
        Me.tlvID.MinWidth = 23
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvID.Width = 87
        '
        'tlvParentID
        '
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.MinWidth = 23
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvParentID.Width = 87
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
        Me.pnlZag.Location = New System.Drawing.Point(1050, 0)
        Me.pnlZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(1154, 777)
        Me.pnlZag.TabIndex = 14
        Me.pnlZag.Visible = False
        '
        'txtTKM
        '
        Me.txtTKM.EnterMoveNextControl = True
        Me.txtTKM.Location = New System.Drawing.Point(191, 158)
        Me.txtTKM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTKM.MenuManager = Me.BarManager1
        Me.txtTKM.Name = "txtTKM"
        Me.txtTKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTKM.Properties.MaxLength = 30
        Me.txtTKM.Size = New System.Drawing.Size(162, 22)
        Me.txtTKM.TabIndex = 8
        Me.txtTKM.TabStop = False
        '
        'lblTKM
        '
        Me.lblTKM.Location = New System.Drawing.Point(68, 161)
        Me.lblTKM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Size = New System.Drawing.Size(38, 16)
        Me.lblTKM.TabIndex = 7
        Me.lblTKM.Text = "lblTKM"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(360, 129)
        Me.lbnObrJed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(57, 16)
        Me.lbnObrJed.TabIndex = 6
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.Enabled = False
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(191, 126)
        Me.txtObrJed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 30
        Me.txtObrJed.Size = New System.Drawing.Size(162, 22)
        Me.txtObrJed.TabIndex = 5
        Me.txtObrJed.TabStop = False
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(68, 129)
        Me.lblObrJed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(53, 16)
        Me.lblObrJed.TabIndex = 4
        Me.lblObrJed.Text = "lblObrJed"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(1058, 15)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(75, 79)
        Me.PictureEdit1.TabIndex = 56
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(68, 194)
        Me.lblNapomena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(78, 17)
        Me.lblNapomena.TabIndex = 9
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(68, 218)
        Me.txtNapomena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNapomena.MenuManager = Me.BarManager1
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(558, 135)
        Me.txtNapomena.TabIndex = 10
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(1028, 725)
        Me.btnOtkaziZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(105, 37)
        Me.btnOtkaziZag.TabIndex = 12
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(68, 97)
        Me.lblDatum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(50, 16)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(916, 725)
        Me.btnSnimiZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(105, 37)
        Me.btnSnimiZag.TabIndex = 11
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(191, 94)
        Me.deDatum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deDatum.MenuManager = Me.BarManager1
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 9, 33, 0)
        Me.deDatum.Size = New System.Drawing.Size(162, 22)
        Me.deDatum.TabIndex = 3
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(191, 62)
        Me.txtBroj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBroj.MenuManager = Me.BarManager1
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(162, 22)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(68, 65)
        Me.lblBroj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(36, 16)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'lblKnjigStanje
        '
        Me.lblKnjigStanje.Location = New System.Drawing.Point(413, 142)
        Me.lblKnjigStanje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKnjigStanje.Name = "lblKnjigStanje"
        Me.lblKnjigStanje.Size = New System.Drawing.Size(78, 16)
        Me.lblKnjigStanje.TabIndex = 108
        Me.lblKnjigStanje.Text = "lblKnjigStanje"
        '
        'txtKnjigStanje
        '
        Me.txtKnjigStanje.Enabled = False
        Me.txtKnjigStanje.EnterMoveNextControl = True
        Me.txtKnjigStanje.Location = New System.Drawing.Point(530, 138)
        Me.txtKnjigStanje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKnjigStanje.Name = "txtKnjigStanje"
        Me.txtKnjigStanje.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKnjigStanje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKnjigStanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKnjigStanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKnjigStanje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKnjigStanje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKnjigStanje.Properties.MaxLength = 13
        Me.txtKnjigStanje.Size = New System.Drawing.Size(177, 22)
        Me.txtKnjigStanje.TabIndex = 107
        '
        'txtNivelacija
        '
        Me.txtNivelacija.Enabled = False
        Me.txtNivelacija.EnterMoveNextControl = True
        Me.txtNivelacija.Location = New System.Drawing.Point(530, 239)
        Me.txtNivelacija.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNivelacija.Name = "txtNivelacija"
        Me.txtNivelacija.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNivelacija.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNivelacija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNivelacija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNivelacija.Properties.MaxLength = 13
        Me.txtNivelacija.Size = New System.Drawing.Size(177, 22)
        Me.txtNivelacija.TabIndex = 106
        '
        'txtNivelacijaPorez
        '
        Me.txtNivelacijaPorez.Enabled = False
        Me.txtNivelacijaPorez.EnterMoveNextControl = True
        Me.txtNivelacijaPorez.Location = New System.Drawing.Point(530, 271)
        Me.txtNivelacijaPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNivelacijaPorez.Name = "txtNivelacijaPorez"
        Me.txtNivelacijaPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNivelacijaPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNivelacijaPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNivelacijaPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNivelacijaPorez.Properties.MaxLength = 13
        Me.txtNivelacijaPorez.Size = New System.Drawing.Size(177, 22)
        Me.txtNivelacijaPorez.TabIndex = 105
        '
        'txtNivelacijaMarza
        '
        Me.txtNivelacijaMarza.Enabled = False
        Me.txtNivelacijaMarza.EnterMoveNextControl = True
        Me.txtNivelacijaMarza.Location = New System.Drawing.Point(530, 303)
        Me.txtNivelacijaMarza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNivelacijaMarza.Name = "txtNivelacijaMarza"
        Me.txtNivelacijaMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNivelacijaMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNivelacijaMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNivelacijaMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNivelacijaMarza.Properties.MaxLength = 13
        Me.txtNivelacijaMarza.Size = New System.Drawing.Size(177, 22)
        Me.txtNivelacijaMarza.TabIndex = 104
        '
        'txtKnjigSaldo
        '
        Me.txtKnjigSaldo.Enabled = False
        Me.txtKnjigSaldo.EnterMoveNextControl = True
        Me.txtKnjigSaldo.Location = New System.Drawing.Point(530, 170)
        Me.txtKnjigSaldo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKnjigSaldo.Name = "txtKnjigSaldo"
        Me.txtKnjigSaldo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKnjigSaldo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKnjigSaldo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKnjigSaldo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKnjigSaldo.Properties.MaxLength = 13
        Me.txtKnjigSaldo.Size = New System.Drawing.Size(177, 22)
        Me.txtKnjigSaldo.TabIndex = 95
        '
        'txtKnjigCijena
        '
        Me.txtKnjigCijena.Enabled = False
        Me.txtKnjigCijena.EnterMoveNextControl = True
        Me.txtKnjigCijena.Location = New System.Drawing.Point(530, 106)
        Me.txtKnjigCijena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKnjigCijena.Name = "txtKnjigCijena"
        Me.txtKnjigCijena.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKnjigCijena.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKnjigCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKnjigCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKnjigCijena.Properties.MaxLength = 13
        Me.txtKnjigCijena.Size = New System.Drawing.Size(177, 22)
        Me.txtKnjigCijena.TabIndex = 90
        '
        'txtTarifa
        '
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.EnterMoveNextControl = True
        Me.txtTarifa.Location = New System.Drawing.Point(164, 303)
        Me.txtTarifa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTarifa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTarifa.Properties.MaxLength = 13
        Me.txtTarifa.Size = New System.Drawing.Size(43, 22)
        Me.txtTarifa.TabIndex = 80
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(215, 303)
        Me.txtPorezPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.MaxLength = 13
        Me.txtPorezPos.Size = New System.Drawing.Size(61, 22)
        Me.txtPorezPos.TabIndex = 79
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.EnterMoveNextControl = True
        Me.txtPorez.Location = New System.Drawing.Point(282, 303)
        Me.txtPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.MaxLength = 13
        Me.txtPorez.Size = New System.Drawing.Size(90, 22)
        Me.txtPorez.TabIndex = 78
        '
        'txtVPC
        '
        Me.txtVPC.Enabled = False
        Me.txtVPC.EnterMoveNextControl = True
        Me.txtVPC.Location = New System.Drawing.Point(164, 271)
        Me.txtVPC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtVPC.Name = "txtVPC"
        Me.txtVPC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVPC.Properties.MaxLength = 13
        Me.txtVPC.Size = New System.Drawing.Size(208, 22)
        Me.txtVPC.TabIndex = 77
        '
        'txtMarza
        '
        Me.txtMarza.Enabled = False
        Me.txtMarza.EnterMoveNextControl = True
        Me.txtMarza.Location = New System.Drawing.Point(269, 239)
        Me.txtMarza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMarza.Name = "txtMarza"
        Me.txtMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarza.Properties.MaxLength = 13
        Me.txtMarza.Size = New System.Drawing.Size(103, 22)
        Me.txtMarza.TabIndex = 76
        '
        'txtNC
        '
        Me.txtNC.Enabled = False
        Me.txtNC.EnterMoveNextControl = True
        Me.txtNC.Location = New System.Drawing.Point(164, 207)
        Me.txtNC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNC.Name = "txtNC"
        Me.txtNC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNC.Properties.MaxLength = 13
        Me.txtNC.Size = New System.Drawing.Size(208, 22)
        Me.txtNC.TabIndex = 75
        '
        'lblNivelacija
        '
        Me.lblNivelacija.Location = New System.Drawing.Point(413, 242)
        Me.lblNivelacija.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNivelacija.Name = "lblNivelacija"
        Me.lblNivelacija.Size = New System.Drawing.Size(67, 16)
        Me.lblNivelacija.TabIndex = 72
        Me.lblNivelacija.Text = "lblNivelacija"
        '
        'lblNivelacijaPorez
        '
        Me.lblNivelacijaPorez.Location = New System.Drawing.Point(413, 274)
        Me.lblNivelacijaPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNivelacijaPorez.Name = "lblNivelacijaPorez"
        Me.lblNivelacijaPorez.Size = New System.Drawing.Size(99, 16)
        Me.lblNivelacijaPorez.TabIndex = 71
        Me.lblNivelacijaPorez.Text = "lblNivelacijaPorez"
        '
        'lblNivelacijaMarza
        '
        Me.lblNivelacijaMarza.Location = New System.Drawing.Point(413, 306)
        Me.lblNivelacijaMarza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNivelacijaMarza.Name = "lblNivelacijaMarza"
        Me.lblNivelacijaMarza.Size = New System.Drawing.Size(102, 16)
        Me.lblNivelacijaMarza.TabIndex = 70
        Me.lblNivelacijaMarza.Text = "lblNivelacijaMarza"
        '
        'lblKnjigSaldo
        '
        Me.lblKnjigSaldo.Location = New System.Drawing.Point(413, 174)
        Me.lblKnjigSaldo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKnjigSaldo.Name = "lblKnjigSaldo"
        Me.lblKnjigSaldo.Size = New System.Drawing.Size(73, 16)
        Me.lblKnjigSaldo.TabIndex = 69
        Me.lblKnjigSaldo.Text = "lblKnjigSaldo"
        '
        'lblKnjigCijena
        '
        Me.lblKnjigCijena.Location = New System.Drawing.Point(413, 110)
        Me.lblKnjigCijena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKnjigCijena.Name = "lblKnjigCijena"
        Me.lblKnjigCijena.Size = New System.Drawing.Size(77, 16)
        Me.lblKnjigCijena.TabIndex = 68
        Me.lblKnjigCijena.Text = "lblKnjigCijena"
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(21, 306)
        Me.lblPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(45, 16)
        Me.lblPorez.TabIndex = 66
        Me.lblPorez.Text = "lblPorez"
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(21, 273)
        Me.lblVPC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(36, 16)
        Me.lblVPC.TabIndex = 65
        Me.lblVPC.Text = "lblVPC"
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(21, 241)
        Me.lblMarza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(48, 16)
        Me.lblMarza.TabIndex = 64
        Me.lblMarza.Text = "lblMarza"
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(21, 209)
        Me.lblNC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(29, 16)
        Me.lblNC.TabIndex = 63
        Me.lblNC.Text = "lblNC"
        '
        'lblNovaCijena
        '
        Me.lblNovaCijena.Location = New System.Drawing.Point(21, 174)
        Me.lblNovaCijena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNovaCijena.Name = "lblNovaCijena"
        Me.lblNovaCijena.Size = New System.Drawing.Size(77, 16)
        Me.lblNovaCijena.TabIndex = 60
        Me.lblNovaCijena.Text = "lblNovaCijena"
        '
        'ceNovaCijena
        '
        Me.ceNovaCijena.EnterMoveNextControl = True
        Me.ceNovaCijena.Location = New System.Drawing.Point(164, 170)
        Me.ceNovaCijena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceNovaCijena.Name = "ceNovaCijena"
        Me.ceNovaCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNovaCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNovaCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNovaCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNovaCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNovaCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceNovaCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNovaCijena.Properties.Mask.EditMask = "n2"
        Me.ceNovaCijena.Properties.MaxLength = 20
        Me.ceNovaCijena.Size = New System.Drawing.Size(208, 22)
        Me.ceNovaCijena.TabIndex = 60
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
        Me.lbnSifra.Location = New System.Drawing.Point(3, 7)
        Me.lbnSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(974, 32)
        Me.lbnSifra.TabIndex = 59
        Me.lbnSifra.Text = "lbnSifra"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(164, 106)
        Me.txtSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSifra.MenuManager = Me.BarManager1
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(208, 22)
        Me.txtSifra.TabIndex = 58
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(21, 110)
        Me.lblSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(40, 16)
        Me.lblSifra.TabIndex = 57
        Me.lblSifra.Text = "lblSifra"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(898, 52)
        Me.PictureEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit2.MenuManager = Me.BarManager1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(75, 79)
        Me.PictureEdit2.TabIndex = 56
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(868, 450)
        Me.btnOtkaziSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(105, 37)
        Me.btnOtkaziSta.TabIndex = 55
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(756, 450)
        Me.btnSnimiSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(105, 37)
        Me.btnSnimiSta.TabIndex = 54
        Me.btnSnimiSta.Text = "btnSnimiSta"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Artikli i usluge"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSta
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 100, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'txtMinMarza
        '
        Me.txtMinMarza.Enabled = False
        Me.txtMinMarza.EnterMoveNextControl = True
        Me.txtMinMarza.Location = New System.Drawing.Point(530, 207)
        Me.txtMinMarza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMinMarza.Name = "txtMinMarza"
        Me.txtMinMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMinMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMinMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMinMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMinMarza.Properties.MaxLength = 13
        Me.txtMinMarza.Size = New System.Drawing.Size(177, 22)
        Me.txtMinMarza.TabIndex = 110
        '
        'lblMinMarza
        '
        Me.lblMinMarza.Location = New System.Drawing.Point(413, 210)
        Me.lblMinMarza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblMinMarza.Name = "lblMinMarza"
        Me.lblMinMarza.Size = New System.Drawing.Size(68, 16)
        Me.lblMinMarza.TabIndex = 109
        Me.lblMinMarza.Text = "lblMinMarza"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(1283, 25)
        Me.pnlSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.lblStaraCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.ceStaraCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.ProgressStanja)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarzaPos)
        Me.pnlSta.Panel2.Controls.Add(Me.PictureEdit2)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMinMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMinMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKnjigStanje)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.txtKnjigStanje)
        Me.pnlSta.Panel2.Controls.Add(Me.ceNovaCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNivelacija)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNovaCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNivelacijaPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNivelacijaMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.txtKnjigSaldo)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtKnjigCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKnjigCijena)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKnjigSaldo)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNivelacijaMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNivelacijaPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNivelacija)
        Me.pnlSta.Panel2.Controls.Add(Me.txtNC)
        Me.pnlSta.Panel2.MinSize = 350
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(981, 729)
        Me.pnlSta.SplitterPosition = 230
        Me.pnlSta.TabIndex = 20
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'lblStaraCijena
        '
        Me.lblStaraCijena.Location = New System.Drawing.Point(21, 142)
        Me.lblStaraCijena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStaraCijena.Name = "lblStaraCijena"
        Me.lblStaraCijena.Size = New System.Drawing.Size(80, 16)
        Me.lblStaraCijena.TabIndex = 59
        Me.lblStaraCijena.Text = "lblStaraCijena"
        '
        'ceStaraCijena
        '
        Me.ceStaraCijena.EnterMoveNextControl = True
        Me.ceStaraCijena.Location = New System.Drawing.Point(164, 138)
        Me.ceStaraCijena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceStaraCijena.Name = "ceStaraCijena"
        Me.ceStaraCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStaraCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStaraCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStaraCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceStaraCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStaraCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceStaraCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStaraCijena.Properties.Mask.EditMask = "n2"
        Me.ceStaraCijena.Properties.MaxLength = 20
        Me.ceStaraCijena.Size = New System.Drawing.Size(208, 22)
        Me.ceStaraCijena.TabIndex = 59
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
        Me.ProgressStanja.Location = New System.Drawing.Point(714, 128)
        Me.ProgressStanja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(128, 44)
        Me.ProgressStanja.TabIndex = 112
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'txtMarzaPos
        '
        Me.txtMarzaPos.Enabled = False
        Me.txtMarzaPos.EnterMoveNextControl = True
        Me.txtMarzaPos.Location = New System.Drawing.Point(164, 239)
        Me.txtMarzaPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMarzaPos.Name = "txtMarzaPos"
        Me.txtMarzaPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMarzaPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMarzaPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarzaPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarzaPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarzaPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMarzaPos.Properties.MaxLength = 13
        Me.txtMarzaPos.Size = New System.Drawing.Size(98, 22)
        Me.txtMarzaPos.TabIndex = 111
        '
        'NivelacijaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1256, 783)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("NivelacijaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 587)
        Me.Name = "NivelacijaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "nivelacijE"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtKnjigStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNivelacija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNivelacijaPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNivelacijaMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKnjigSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKnjigCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNovaCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.ceStaraCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarzaPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
