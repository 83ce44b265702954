Partial Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrzaveKantoniOpcineForm))
		Me.tlp1 = New System.Windows.Forms.TableLayoutPanel()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.GCKantoni = New DevExpress.XtraGrid.GridControl()
		Me.GViewKantoni = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colKANTON_ID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_KANTON = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_ZDR98_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_ZDR98_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_NEZ70_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_NEZ70_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_DRZAVAID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colKdatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_ENTITET = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_INVAL_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_INVAL_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_KOM_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_KOM_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_KOM_BANKA2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colK_KOM_RACUN2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemColorEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
		Me.btnIzmjeniKanton = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNoviKanton = New DevExpress.XtraEditors.SimpleButton()
		Me.Panel3 = New System.Windows.Forms.Panel()
		Me.GCGradovi = New DevExpress.XtraGrid.GridControl()
		Me.GViewOpcine = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colGRAD_ID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_KANTONID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_POR_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_POR_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_SIFOPCINA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPozBroj = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPosBroj = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colGdatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemColorEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
		Me.btnIzmjeniGrad = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNoviGrad = New DevExpress.XtraEditors.SimpleButton()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.GCDrzave = New DevExpress.XtraGrid.GridControl()
		Me.GViewDrzave = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colDRZAVA_ID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDRZAVAIME = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colZDR2_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colZDR2_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPIO_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPIO_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colNEZ30_BANKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colNEZ30_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colD_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDdatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDR_OZNAKA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.btnIzmjeniDrzavu = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNovaDrzava = New DevExpress.XtraEditors.SimpleButton()
		Me.xTC2 = New DevExpress.XtraTab.XtraTabControl()
		Me.xTP2 = New DevExpress.XtraTab.XtraTabPage()
		Me.PanelPoljaLayoutControl1ConvertedLayout = New DevExpress.XtraLayout.LayoutControl()
		Me.txtG_GRADIME = New DevExpress.XtraEditors.TextEdit()
		Me.txtG_POR_BANKA = New DevExpress.XtraEditors.TextEdit()
		Me.txtK_INVAL_RACUN = New DevExpress.XtraEditors.TextEdit()
		Me.txtG_POR_RACUN = New DevExpress.XtraEditors.TextEdit()
		Me.txtK_KOM_RACUN = New DevExpress.XtraEditors.TextEdit()
		Me.txtG_SIFOPCINA = New DevExpress.XtraEditors.TextEdit()
		Me.txtK_KOM_BANKA = New DevExpress.XtraEditors.TextEdit()
		Me.txtPozBroj = New DevExpress.XtraEditors.TextEdit()
		Me.txtK_INVAL_BANKA = New DevExpress.XtraEditors.TextEdit()
		Me.txtPosBroj = New DevExpress.XtraEditors.TextEdit()
		Me.cboEntitet = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtG_DPSIFRA = New DevExpress.XtraEditors.TextEdit()
		Me.txtK_KOM_RACUN2 = New DevExpress.XtraEditors.TextEdit()
		Me.txtK_KOM_BANKA2 = New DevExpress.XtraEditors.TextEdit()
		Me.ceG_Aktivno = New DevExpress.XtraEditors.CheckEdit()
		Me.LayoutControlPolja = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.lblG_GRADIME = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblG_POR_BANKA = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblK_INVAL_RACUN = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblG_POR_RACUN = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblK_KOM_RACUN = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblG_SIFOPCINA = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblK_KOM_BANKA = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblPozBroj = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblK_INVAL_BANKA = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblPosBroj = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblEntitet = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblG_DPSIFRA = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblK_KOM_RACUN2 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblK_KOM_BANKA2 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.ceG_Aktivnoitem = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
		Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
		Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
		Me.pe1 = New DevExpress.XtraEditors.PictureEdit()
		Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
		Me.tlp1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		CType(Me.GCKantoni,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GViewKantoni,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemColorEdit2,System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel3.SuspendLayout()
		CType(Me.GCGradovi,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GViewOpcine,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemColorEdit3,System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		CType(Me.GCDrzave,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GViewDrzave,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.xTC2,System.ComponentModel.ISupportInitialize).BeginInit()
		Me.xTC2.SuspendLayout()
		Me.xTP2.SuspendLayout()
		CType(Me.PanelPoljaLayoutControl1ConvertedLayout,System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelPoljaLayoutControl1ConvertedLayout.SuspendLayout()
		CType(Me.txtG_GRADIME.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtG_POR_BANKA.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtK_INVAL_RACUN.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtG_POR_RACUN.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtK_KOM_RACUN.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtG_SIFOPCINA.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtK_KOM_BANKA.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPozBroj.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtK_INVAL_BANKA.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPosBroj.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboEntitet.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtG_DPSIFRA.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtK_KOM_RACUN2.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtK_KOM_BANKA2.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceG_Aktivno.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlPolja,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblG_GRADIME,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblG_POR_BANKA,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblK_INVAL_RACUN,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblG_POR_RACUN,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblK_KOM_RACUN,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblG_SIFOPCINA,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblK_KOM_BANKA,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPozBroj,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblK_INVAL_BANKA,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPosBroj,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblEntitet,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblG_DPSIFRA,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblK_KOM_RACUN2,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblK_KOM_BANKA2,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem1,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceG_Aktivnoitem,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pe1.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboOpcije.Properties,System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout
		'
		'tlp1
		'
		Me.tlp1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.tlp1.ColumnCount = 3
		Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
		Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
		Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
		Me.tlp1.Controls.Add(Me.Panel2, 1, 0)
		Me.tlp1.Controls.Add(Me.Panel3, 2, 0)
		Me.tlp1.Controls.Add(Me.Panel1, 0, 0)
		Me.tlp1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
		Me.tlp1.Location = New System.Drawing.Point(10, 10)
		Me.tlp1.Name = "tlp1"
		Me.tlp1.RowCount = 1
		Me.tlp1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
		Me.tlp1.Size = New System.Drawing.Size(776, 380)
		Me.tlp1.TabIndex = 0
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.GCKantoni)
		Me.Panel2.Controls.Add(Me.btnIzmjeniKanton)
		Me.Panel2.Controls.Add(Me.btnNoviKanton)
		Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel2.Location = New System.Drawing.Point(261, 3)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(252, 374)
		Me.Panel2.TabIndex = 1
		'
		'GCKantoni
		'
		Me.GCKantoni.Location = New System.Drawing.Point(8, 46)
		Me.GCKantoni.MainView = Me.GViewKantoni
		Me.GCKantoni.Name = "GCKantoni"
		Me.GCKantoni.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemColorEdit2})
		Me.GCKantoni.Size = New System.Drawing.Size(237, 322)
		Me.GCKantoni.TabIndex = 11
		Me.GCKantoni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewKantoni})
		'
		'GViewKantoni
		'
		Me.GViewKantoni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKANTON_ID, Me.colK_KANTON, Me.colK_ZDR98_BANKA, Me.colK_ZDR98_RACUN, Me.colK_NEZ70_BANKA, Me.colK_NEZ70_RACUN, Me.colK_DRZAVAID, Me.colK_Aktivno, Me.colKdatum_vrijeme, Me.colK_ENTITET, Me.colK_INVAL_BANKA, Me.colK_INVAL_RACUN, Me.colK_KOM_BANKA, Me.colK_KOM_RACUN, Me.colK_KOM_BANKA2, Me.colK_KOM_RACUN2})
		Me.GViewKantoni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GViewKantoni.GridControl = Me.GCKantoni
		Me.GViewKantoni.Name = "GViewKantoni"
		Me.GViewKantoni.OptionsCustomization.AllowGroup = false
		Me.GViewKantoni.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GViewKantoni.OptionsFilter.AllowFilterEditor = false
		Me.GViewKantoni.OptionsLayout.StoreAllOptions = true
		Me.GViewKantoni.OptionsLayout.StoreAppearance = true
		Me.GViewKantoni.OptionsView.ShowAutoFilterRow = true
		Me.GViewKantoni.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GViewKantoni.OptionsView.ShowGroupPanel = false
		Me.GViewKantoni.OptionsView.ShowIndicator = false
		'
		'colKANTON_ID
		'
		Me.colKANTON_ID.FieldName = "KANTON_ID"
		Me.colKANTON_ID.Name = "colKANTON_ID"
		Me.colKANTON_ID.OptionsColumn.AllowEdit = false
		Me.colKANTON_ID.OptionsColumn.AllowFocus = false
		Me.colKANTON_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colK_KANTON
		'
		Me.colK_KANTON.FieldName = "K_KANTON"
		Me.colK_KANTON.Name = "colK_KANTON"
		Me.colK_KANTON.OptionsColumn.AllowEdit = false
		Me.colK_KANTON.OptionsColumn.AllowFocus = false
		Me.colK_KANTON.OptionsColumn.ShowInCustomizationForm = false
		Me.colK_KANTON.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colK_KANTON.Visible = true
		Me.colK_KANTON.VisibleIndex = 0
		'
		'colK_ZDR98_BANKA
		'
		Me.colK_ZDR98_BANKA.FieldName = "K_ZDR98_BANKA"
		Me.colK_ZDR98_BANKA.Name = "colK_ZDR98_BANKA"
		Me.colK_ZDR98_BANKA.OptionsColumn.AllowEdit = false
		Me.colK_ZDR98_BANKA.OptionsColumn.AllowFocus = false
		Me.colK_ZDR98_BANKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colK_ZDR98_BANKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colK_ZDR98_RACUN
		'
		Me.colK_ZDR98_RACUN.FieldName = "K_ZDR98_RACUN"
		Me.colK_ZDR98_RACUN.Name = "colK_ZDR98_RACUN"
		Me.colK_ZDR98_RACUN.OptionsColumn.AllowEdit = false
		Me.colK_ZDR98_RACUN.OptionsColumn.AllowFocus = false
		Me.colK_ZDR98_RACUN.OptionsColumn.ShowInCustomizationForm = false
		Me.colK_ZDR98_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colK_NEZ70_BANKA
		'
		Me.colK_NEZ70_BANKA.FieldName = "K_NEZ70_BANKA"
		Me.colK_NEZ70_BANKA.Name = "colK_NEZ70_BANKA"
		Me.colK_NEZ70_BANKA.OptionsColumn.AllowEdit = false
		Me.colK_NEZ70_BANKA.OptionsColumn.AllowFocus = false
		Me.colK_NEZ70_BANKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colK_NEZ70_BANKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colK_NEZ70_RACUN
		'
		Me.colK_NEZ70_RACUN.FieldName = "K_NEZ70_RACUN"
		Me.colK_NEZ70_RACUN.Name = "colK_NEZ70_RACUN"
		Me.colK_NEZ70_RACUN.OptionsColumn.AllowEdit = false
		Me.colK_NEZ70_RACUN.OptionsColumn.AllowFocus = false
		Me.colK_NEZ70_RACUN.OptionsColumn.ShowInCustomizationForm = false
		Me.colK_NEZ70_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colK_DRZAVAID
		'
		Me.colK_DRZAVAID.FieldName = "DRZAVA_ID"
		Me.colK_DRZAVAID.Name = "colK_DRZAVAID"
		Me.colK_DRZAVAID.OptionsColumn.AllowEdit = false
		Me.colK_DRZAVAID.OptionsColumn.AllowFocus = false
		Me.colK_DRZAVAID.OptionsColumn.ShowInCustomizationForm = false
		Me.colK_DRZAVAID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colK_Aktivno
		'
		Me.colK_Aktivno.FieldName = "K_AKTIVNO"
		Me.colK_Aktivno.Name = "colK_Aktivno"
		Me.colK_Aktivno.OptionsColumn.AllowEdit = false
		Me.colK_Aktivno.OptionsColumn.AllowFocus = false
		Me.colK_Aktivno.OptionsColumn.ShowInCustomizationForm = false
		'
		'colKdatum_vrijeme
		'
		Me.colKdatum_vrijeme.FieldName = "K_DATUM_VRIJEME"
		Me.colKdatum_vrijeme.Name = "colKdatum_vrijeme"
		Me.colKdatum_vrijeme.OptionsColumn.AllowEdit = false
		Me.colKdatum_vrijeme.OptionsColumn.AllowFocus = false
		Me.colKdatum_vrijeme.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_ENTITET
		'
		Me.colK_ENTITET.FieldName = "K_ENTITET"
		Me.colK_ENTITET.Name = "colK_ENTITET"
		Me.colK_ENTITET.OptionsColumn.AllowEdit = false
		Me.colK_ENTITET.OptionsColumn.AllowFocus = false
		Me.colK_ENTITET.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_INVAL_BANKA
		'
		Me.colK_INVAL_BANKA.FieldName = "K_INVAL_BANKA"
		Me.colK_INVAL_BANKA.Name = "colK_INVAL_BANKA"
		Me.colK_INVAL_BANKA.OptionsColumn.AllowEdit = false
		Me.colK_INVAL_BANKA.OptionsColumn.AllowFocus = false
		Me.colK_INVAL_BANKA.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_INVAL_RACUN
		'
		Me.colK_INVAL_RACUN.FieldName = "K_INVAL_RACUN"
		Me.colK_INVAL_RACUN.Name = "colK_INVAL_RACUN"
		Me.colK_INVAL_RACUN.OptionsColumn.AllowEdit = false
		Me.colK_INVAL_RACUN.OptionsColumn.AllowFocus = false
		Me.colK_INVAL_RACUN.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_KOM_BANKA
		'
		Me.colK_KOM_BANKA.FieldName = "K_KOM_BANKA"
		Me.colK_KOM_BANKA.Name = "colK_KOM_BANKA"
		Me.colK_KOM_BANKA.OptionsColumn.AllowEdit = false
		Me.colK_KOM_BANKA.OptionsColumn.AllowFocus = false
		Me.colK_KOM_BANKA.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_KOM_RACUN
		'
		Me.colK_KOM_RACUN.FieldName = "K_KOM_RACUN"
		Me.colK_KOM_RACUN.Name = "colK_KOM_RACUN"
		Me.colK_KOM_RACUN.OptionsColumn.AllowEdit = false
		Me.colK_KOM_RACUN.OptionsColumn.AllowFocus = false
		Me.colK_KOM_RACUN.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_KOM_BANKA2
		'
		Me.colK_KOM_BANKA2.Caption = "b2"
		Me.colK_KOM_BANKA2.FieldName = "K_KOM_BANKA2"
		Me.colK_KOM_BANKA2.Name = "colK_KOM_BANKA2"
		Me.colK_KOM_BANKA2.OptionsColumn.AllowEdit = false
		Me.colK_KOM_BANKA2.OptionsColumn.AllowFocus = false
		Me.colK_KOM_BANKA2.OptionsColumn.ShowInCustomizationForm = false
		'
		'colK_KOM_RACUN2
		'
		Me.colK_KOM_RACUN2.Caption = "rc2"
		Me.colK_KOM_RACUN2.FieldName = "K_KOM_RACUN2"
		Me.colK_KOM_RACUN2.Name = "colK_KOM_RACUN2"
		Me.colK_KOM_RACUN2.OptionsColumn.AllowEdit = false
		Me.colK_KOM_RACUN2.OptionsColumn.AllowFocus = false
		Me.colK_KOM_RACUN2.OptionsColumn.ShowInCustomizationForm = false
		'
		'RepositoryItemColorEdit2
		'
		Me.RepositoryItemColorEdit2.AutoHeight = false
		Me.RepositoryItemColorEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.RepositoryItemColorEdit2.Name = "RepositoryItemColorEdit2"
		Me.RepositoryItemColorEdit2.StoreColorAsInteger = true
		'
		'btnIzmjeniKanton
		'
		Me.btnIzmjeniKanton.Location = New System.Drawing.Point(149, 8)
		Me.btnIzmjeniKanton.Name = "btnIzmjeniKanton"
		Me.btnIzmjeniKanton.Size = New System.Drawing.Size(96, 33)
		Me.btnIzmjeniKanton.TabIndex = 10
		Me.btnIzmjeniKanton.Text = "Izmjeni"
		'
		'btnNoviKanton
		'
		Me.btnNoviKanton.Location = New System.Drawing.Point(8, 8)
		Me.btnNoviKanton.Name = "btnNoviKanton"
		Me.btnNoviKanton.Size = New System.Drawing.Size(96, 33)
		Me.btnNoviKanton.TabIndex = 9
		Me.btnNoviKanton.Text = "Novi"
		'
		'Panel3
		'
		Me.Panel3.Controls.Add(Me.GCGradovi)
		Me.Panel3.Controls.Add(Me.btnIzmjeniGrad)
		Me.Panel3.Controls.Add(Me.btnNoviGrad)
		Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel3.Location = New System.Drawing.Point(519, 3)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(254, 374)
		Me.Panel3.TabIndex = 2
		'
		'GCGradovi
		'
		Me.GCGradovi.Location = New System.Drawing.Point(9, 46)
		Me.GCGradovi.MainView = Me.GViewOpcine
		Me.GCGradovi.Name = "GCGradovi"
		Me.GCGradovi.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemColorEdit3})
		Me.GCGradovi.Size = New System.Drawing.Size(237, 322)
		Me.GCGradovi.TabIndex = 11
		Me.GCGradovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewOpcine})
		'
		'GViewOpcine
		'
		Me.GViewOpcine.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGRAD_ID, Me.colG_GRADIME, Me.colG_KANTONID, Me.colG_POR_BANKA, Me.colG_POR_RACUN, Me.colG_SIFOPCINA, Me.colPozBroj, Me.colPosBroj, Me.colG_Aktivno, Me.colGdatum_vrijeme})
		Me.GViewOpcine.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GViewOpcine.GridControl = Me.GCGradovi
		Me.GViewOpcine.Name = "GViewOpcine"
		Me.GViewOpcine.OptionsCustomization.AllowGroup = false
		Me.GViewOpcine.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GViewOpcine.OptionsFilter.AllowFilterEditor = false
		Me.GViewOpcine.OptionsLayout.StoreAllOptions = true
		Me.GViewOpcine.OptionsLayout.StoreAppearance = true
		Me.GViewOpcine.OptionsView.ShowAutoFilterRow = true
		Me.GViewOpcine.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GViewOpcine.OptionsView.ShowGroupPanel = false
		Me.GViewOpcine.OptionsView.ShowIndicator = false
		'
		'colGRAD_ID
		'
		Me.colGRAD_ID.Caption = "ID"
		Me.colGRAD_ID.FieldName = "GRAD_ID"
		Me.colGRAD_ID.Name = "colGRAD_ID"
		Me.colGRAD_ID.OptionsColumn.AllowEdit = false
		Me.colGRAD_ID.OptionsColumn.AllowFocus = false
		Me.colGRAD_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colGRAD_ID.Width = 20
		'
		'colG_GRADIME
		'
		Me.colG_GRADIME.FieldName = "G_GRADIME"
		Me.colG_GRADIME.Name = "colG_GRADIME"
		Me.colG_GRADIME.OptionsColumn.AllowEdit = false
		Me.colG_GRADIME.OptionsColumn.AllowFocus = false
		Me.colG_GRADIME.OptionsColumn.ShowInCustomizationForm = false
		Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colG_GRADIME.Visible = true
		Me.colG_GRADIME.VisibleIndex = 0
		'
		'colG_KANTONID
		'
		Me.colG_KANTONID.FieldName = "KANTON_ID"
		Me.colG_KANTONID.Name = "colG_KANTONID"
		Me.colG_KANTONID.OptionsColumn.AllowEdit = false
		Me.colG_KANTONID.OptionsColumn.AllowFocus = false
		Me.colG_KANTONID.OptionsColumn.ShowInCustomizationForm = false
		'
		'colG_POR_BANKA
		'
		Me.colG_POR_BANKA.FieldName = "G_POR_BANKA"
		Me.colG_POR_BANKA.Name = "colG_POR_BANKA"
		Me.colG_POR_BANKA.OptionsColumn.AllowEdit = false
		Me.colG_POR_BANKA.OptionsColumn.AllowFocus = false
		Me.colG_POR_BANKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colG_POR_BANKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colG_POR_RACUN
		'
		Me.colG_POR_RACUN.FieldName = "G_POR_RACUN"
		Me.colG_POR_RACUN.Name = "colG_POR_RACUN"
		Me.colG_POR_RACUN.OptionsColumn.AllowEdit = false
		Me.colG_POR_RACUN.OptionsColumn.AllowFocus = false
		Me.colG_POR_RACUN.OptionsColumn.ShowInCustomizationForm = false
		Me.colG_POR_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colG_SIFOPCINA
		'
		Me.colG_SIFOPCINA.FieldName = "G_SIFOPCINA"
		Me.colG_SIFOPCINA.Name = "colG_SIFOPCINA"
		Me.colG_SIFOPCINA.OptionsColumn.AllowEdit = false
		Me.colG_SIFOPCINA.OptionsColumn.AllowFocus = false
		Me.colG_SIFOPCINA.OptionsColumn.ShowInCustomizationForm = false
		Me.colG_SIFOPCINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colPozBroj
		'
		Me.colPozBroj.FieldName = "G_POZBROJ"
		Me.colPozBroj.Name = "colPozBroj"
		Me.colPozBroj.OptionsColumn.AllowEdit = false
		Me.colPozBroj.OptionsColumn.AllowFocus = false
		Me.colPozBroj.OptionsColumn.ShowInCustomizationForm = false
		Me.colPozBroj.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colPosBroj
		'
		Me.colPosBroj.FieldName = "G_POSBROJ"
		Me.colPosBroj.Name = "colPosBroj"
		Me.colPosBroj.OptionsColumn.AllowEdit = false
		Me.colPosBroj.OptionsColumn.AllowFocus = false
		Me.colPosBroj.OptionsColumn.ShowInCustomizationForm = false
		Me.colPosBroj.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colG_Aktivno
		'
		Me.colG_Aktivno.FieldName = "G_AKTIVNO"
		Me.colG_Aktivno.Name = "colG_Aktivno"
		Me.colG_Aktivno.OptionsColumn.AllowEdit = false
		Me.colG_Aktivno.OptionsColumn.AllowFocus = false
		Me.colG_Aktivno.OptionsColumn.ShowInCustomizationForm = false
		'
		'colGdatum_vrijeme
		'
		Me.colGdatum_vrijeme.FieldName = "G_DATUM_VRIJEME"
		Me.colGdatum_vrijeme.Name = "colGdatum_vrijeme"
		Me.colGdatum_vrijeme.OptionsColumn.AllowEdit = false
		Me.colGdatum_vrijeme.OptionsColumn.AllowFocus = false
		Me.colGdatum_vrijeme.OptionsColumn.ShowInCustomizationForm = false
		'
		'RepositoryItemColorEdit3
		'
		Me.RepositoryItemColorEdit3.AutoHeight = false
		Me.RepositoryItemColorEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.RepositoryItemColorEdit3.Name = "RepositoryItemColorEdit3"
		Me.RepositoryItemColorEdit3.StoreColorAsInteger = true
		'
		'btnIzmjeniGrad
		'
		Me.btnIzmjeniGrad.Location = New System.Drawing.Point(150, 8)
		Me.btnIzmjeniGrad.Name = "btnIzmjeniGrad"
		Me.btnIzmjeniGrad.Size = New System.Drawing.Size(96, 33)
		Me.btnIzmjeniGrad.TabIndex = 10
		Me.btnIzmjeniGrad.Text = "Izmjeni"
		'
		'btnNoviGrad
		'
		Me.btnNoviGrad.Location = New System.Drawing.Point(9, 8)
		Me.btnNoviGrad.Name = "btnNoviGrad"
		Me.btnNoviGrad.Size = New System.Drawing.Size(96, 33)
		Me.btnNoviGrad.TabIndex = 9
		Me.btnNoviGrad.Text = "Novi"
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.GCDrzave)
		Me.Panel1.Controls.Add(Me.btnIzmjeniDrzavu)
		Me.Panel1.Controls.Add(Me.btnNovaDrzava)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel1.Location = New System.Drawing.Point(3, 3)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(252, 374)
		Me.Panel1.TabIndex = 0
		'
		'GCDrzave
		'
		Me.GCDrzave.Location = New System.Drawing.Point(8, 46)
		Me.GCDrzave.MainView = Me.GViewDrzave
		Me.GCDrzave.Name = "GCDrzave"
		Me.GCDrzave.Size = New System.Drawing.Size(237, 322)
		Me.GCDrzave.TabIndex = 9
		Me.GCDrzave.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewDrzave})
		'
		'GViewDrzave
		'
		Me.GViewDrzave.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDRZAVA_ID, Me.colDRZAVAIME, Me.colZDR2_BANKA, Me.colZDR2_RACUN, Me.colPIO_BANKA, Me.colPIO_RACUN, Me.colNEZ30_BANKA, Me.colNEZ30_RACUN, Me.colD_Aktivno, Me.colDdatum_vrijeme, Me.colDR_OZNAKA})
		Me.GViewDrzave.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GViewDrzave.GridControl = Me.GCDrzave
		Me.GViewDrzave.Name = "GViewDrzave"
		Me.GViewDrzave.OptionsCustomization.AllowGroup = false
		Me.GViewDrzave.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GViewDrzave.OptionsFilter.AllowFilterEditor = false
		Me.GViewDrzave.OptionsLayout.StoreAllOptions = true
		Me.GViewDrzave.OptionsLayout.StoreAppearance = true
		Me.GViewDrzave.OptionsView.ShowAutoFilterRow = true
		Me.GViewDrzave.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GViewDrzave.OptionsView.ShowGroupPanel = false
		Me.GViewDrzave.OptionsView.ShowIndicator = false
		'
		'colDRZAVA_ID
		'
		Me.colDRZAVA_ID.Caption = "ID"
		Me.colDRZAVA_ID.FieldName = "DRZAVA_ID"
		Me.colDRZAVA_ID.Name = "colDRZAVA_ID"
		Me.colDRZAVA_ID.OptionsColumn.AllowEdit = false
		Me.colDRZAVA_ID.OptionsColumn.AllowFocus = false
		Me.colDRZAVA_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colDRZAVA_ID.Width = 20
		'
		'colDRZAVAIME
		'
		Me.colDRZAVAIME.FieldName = "DR_IME"
		Me.colDRZAVAIME.Name = "colDRZAVAIME"
		Me.colDRZAVAIME.OptionsColumn.AllowEdit = false
		Me.colDRZAVAIME.OptionsColumn.AllowFocus = false
		Me.colDRZAVAIME.OptionsColumn.ShowInCustomizationForm = false
		Me.colDRZAVAIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colDRZAVAIME.Visible = true
		Me.colDRZAVAIME.VisibleIndex = 0
		'
		'colZDR2_BANKA
		'
		Me.colZDR2_BANKA.FieldName = "DR_ZDR2_BANKA"
		Me.colZDR2_BANKA.Name = "colZDR2_BANKA"
		Me.colZDR2_BANKA.OptionsColumn.AllowEdit = false
		Me.colZDR2_BANKA.OptionsColumn.AllowFocus = false
		Me.colZDR2_BANKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colZDR2_BANKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colZDR2_RACUN
		'
		Me.colZDR2_RACUN.FieldName = "DR_ZDR2_RACUN"
		Me.colZDR2_RACUN.Name = "colZDR2_RACUN"
		Me.colZDR2_RACUN.OptionsColumn.AllowEdit = false
		Me.colZDR2_RACUN.OptionsColumn.AllowFocus = false
		Me.colZDR2_RACUN.OptionsColumn.ShowInCustomizationForm = false
		Me.colZDR2_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colPIO_BANKA
		'
		Me.colPIO_BANKA.FieldName = "DR_PIO_BANKA"
		Me.colPIO_BANKA.Name = "colPIO_BANKA"
		Me.colPIO_BANKA.OptionsColumn.AllowEdit = false
		Me.colPIO_BANKA.OptionsColumn.AllowFocus = false
		Me.colPIO_BANKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colPIO_BANKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colPIO_RACUN
		'
		Me.colPIO_RACUN.FieldName = "DR_PIO_RACUN"
		Me.colPIO_RACUN.Name = "colPIO_RACUN"
		Me.colPIO_RACUN.OptionsColumn.AllowEdit = false
		Me.colPIO_RACUN.OptionsColumn.AllowFocus = false
		Me.colPIO_RACUN.OptionsColumn.ShowInCustomizationForm = false
		Me.colPIO_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colNEZ30_BANKA
		'
		Me.colNEZ30_BANKA.FieldName = "DR_NEZ30_BANKA"
		Me.colNEZ30_BANKA.Name = "colNEZ30_BANKA"
		Me.colNEZ30_BANKA.OptionsColumn.AllowEdit = false
		Me.colNEZ30_BANKA.OptionsColumn.AllowFocus = false
		Me.colNEZ30_BANKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colNEZ30_BANKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colNEZ30_RACUN
		'
		Me.colNEZ30_RACUN.FieldName = "DR_NEZ30_RACUN"
		Me.colNEZ30_RACUN.Name = "colNEZ30_RACUN"
		Me.colNEZ30_RACUN.OptionsColumn.AllowEdit = false
		Me.colNEZ30_RACUN.OptionsColumn.AllowFocus = false
		Me.colNEZ30_RACUN.OptionsColumn.ShowInCustomizationForm = false
		Me.colNEZ30_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'colD_Aktivno
		'
		Me.colD_Aktivno.FieldName = "DR_AKTIVNO"
		Me.colD_Aktivno.Name = "colD_Aktivno"
		Me.colD_Aktivno.OptionsColumn.AllowEdit = false
		Me.colD_Aktivno.OptionsColumn.AllowFocus = false
		Me.colD_Aktivno.OptionsColumn.ShowInCustomizationForm = false
		'
		'colDdatum_vrijeme
		'
		Me.colDdatum_vrijeme.FieldName = "DR_DATUM_VRIJEME"
		Me.colDdatum_vrijeme.Name = "colDdatum_vrijeme"
		Me.colDdatum_vrijeme.OptionsColumn.AllowEdit = false
		Me.colDdatum_vrijeme.OptionsColumn.AllowFocus = false
		Me.colDdatum_vrijeme.OptionsColumn.ShowInCustomizationForm = false
		'
		'colDR_OZNAKA
		'
		Me.colDR_OZNAKA.FieldName = "DR_OZNAKA"
		Me.colDR_OZNAKA.Name = "colDR_OZNAKA"
		Me.colDR_OZNAKA.OptionsColumn.AllowEdit = false
		Me.colDR_OZNAKA.OptionsColumn.AllowFocus = false
		Me.colDR_OZNAKA.OptionsColumn.ShowInCustomizationForm = false
		Me.colDR_OZNAKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		'
		'btnIzmjeniDrzavu
		'
		Me.btnIzmjeniDrzavu.Location = New System.Drawing.Point(149, 8)
		Me.btnIzmjeniDrzavu.Name = "btnIzmjeniDrzavu"
		Me.btnIzmjeniDrzavu.Size = New System.Drawing.Size(96, 33)
		Me.btnIzmjeniDrzavu.TabIndex = 8
		Me.btnIzmjeniDrzavu.Text = "Izmjeni"
		'
		'btnNovaDrzava
		'
		Me.btnNovaDrzava.Location = New System.Drawing.Point(8, 8)
		Me.btnNovaDrzava.Name = "btnNovaDrzava"
		Me.btnNovaDrzava.Size = New System.Drawing.Size(96, 33)
		Me.btnNovaDrzava.TabIndex = 7
		Me.btnNovaDrzava.Text = "Novi"
		'
		'xTC2
		'
		Me.xTC2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.xTC2.Location = New System.Drawing.Point(8, 64)
		Me.xTC2.Name = "xTC2"
		Me.xTC2.SelectedTabPage = Me.xTP2
		Me.xTC2.Size = New System.Drawing.Size(776, 338)
		Me.xTC2.TabIndex = 2
		Me.xTC2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP2})
		Me.xTC2.TabStop = false
		Me.xTC2.Visible = false
		'
		'xTP2
		'
		Me.xTP2.Controls.Add(Me.PanelPoljaLayoutControl1ConvertedLayout)
		Me.xTP2.Name = "xTP2"
		Me.xTP2.Size = New System.Drawing.Size(771, 313)
		Me.xTP2.Text = "xTP2"
		'
		'PanelPoljaLayoutControl1ConvertedLayout
		'
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtG_GRADIME)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtG_POR_BANKA)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtK_INVAL_RACUN)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtG_POR_RACUN)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtK_KOM_RACUN)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtG_SIFOPCINA)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtK_KOM_BANKA)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtPozBroj)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtK_INVAL_BANKA)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtPosBroj)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.cboEntitet)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtG_DPSIFRA)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtK_KOM_RACUN2)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.txtK_KOM_BANKA2)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Controls.Add(Me.ceG_Aktivno)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Location = New System.Drawing.Point(66, 3)
		Me.PanelPoljaLayoutControl1ConvertedLayout.Name = "PanelPoljaLayoutControl1ConvertedLayout"
		Me.PanelPoljaLayoutControl1ConvertedLayout.Root = Me.LayoutControlPolja
		Me.PanelPoljaLayoutControl1ConvertedLayout.Size = New System.Drawing.Size(628, 327)
		Me.PanelPoljaLayoutControl1ConvertedLayout.TabIndex = 42
		'
		'txtG_GRADIME
		'
		Me.txtG_GRADIME.EnterMoveNextControl = true
		Me.txtG_GRADIME.Location = New System.Drawing.Point(106, 10)
		Me.txtG_GRADIME.Name = "txtG_GRADIME"
		Me.txtG_GRADIME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtG_GRADIME.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtG_GRADIME.Properties.MaxLength = 50
		Me.txtG_GRADIME.Size = New System.Drawing.Size(305, 20)
		Me.txtG_GRADIME.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtG_GRADIME.TabIndex = 1
		'
		'txtG_POR_BANKA
		'
		Me.txtG_POR_BANKA.EnterMoveNextControl = true
		Me.txtG_POR_BANKA.Location = New System.Drawing.Point(106, 34)
		Me.txtG_POR_BANKA.Name = "txtG_POR_BANKA"
		Me.txtG_POR_BANKA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtG_POR_BANKA.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtG_POR_BANKA.Properties.MaxLength = 50
		Me.txtG_POR_BANKA.Size = New System.Drawing.Size(305, 20)
		Me.txtG_POR_BANKA.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtG_POR_BANKA.TabIndex = 2
		'
		'txtK_INVAL_RACUN
		'
		Me.txtK_INVAL_RACUN.EnterMoveNextControl = true
		Me.txtK_INVAL_RACUN.Location = New System.Drawing.Point(106, 202)
		Me.txtK_INVAL_RACUN.Name = "txtK_INVAL_RACUN"
		Me.txtK_INVAL_RACUN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtK_INVAL_RACUN.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtK_INVAL_RACUN.Properties.MaxLength = 20
		Me.txtK_INVAL_RACUN.Size = New System.Drawing.Size(305, 20)
		Me.txtK_INVAL_RACUN.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtK_INVAL_RACUN.TabIndex = 11
		'
		'txtG_POR_RACUN
		'
		Me.txtG_POR_RACUN.EnterMoveNextControl = true
		Me.txtG_POR_RACUN.Location = New System.Drawing.Point(106, 58)
		Me.txtG_POR_RACUN.Name = "txtG_POR_RACUN"
		Me.txtG_POR_RACUN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtG_POR_RACUN.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtG_POR_RACUN.Properties.MaxLength = 50
		Me.txtG_POR_RACUN.Size = New System.Drawing.Size(305, 20)
		Me.txtG_POR_RACUN.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtG_POR_RACUN.TabIndex = 3
		'
		'txtK_KOM_RACUN
		'
		Me.txtK_KOM_RACUN.EnterMoveNextControl = true
		Me.txtK_KOM_RACUN.Location = New System.Drawing.Point(106, 250)
		Me.txtK_KOM_RACUN.Name = "txtK_KOM_RACUN"
		Me.txtK_KOM_RACUN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtK_KOM_RACUN.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtK_KOM_RACUN.Properties.MaxLength = 20
		Me.txtK_KOM_RACUN.Size = New System.Drawing.Size(148, 20)
		Me.txtK_KOM_RACUN.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtK_KOM_RACUN.TabIndex = 15
		'
		'txtG_SIFOPCINA
		'
		Me.txtG_SIFOPCINA.EnterMoveNextControl = true
		Me.txtG_SIFOPCINA.Location = New System.Drawing.Point(106, 82)
		Me.txtG_SIFOPCINA.Name = "txtG_SIFOPCINA"
		Me.txtG_SIFOPCINA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtG_SIFOPCINA.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtG_SIFOPCINA.Properties.MaxLength = 50
		Me.txtG_SIFOPCINA.Size = New System.Drawing.Size(305, 20)
		Me.txtG_SIFOPCINA.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtG_SIFOPCINA.TabIndex = 4
		'
		'txtK_KOM_BANKA
		'
		Me.txtK_KOM_BANKA.EnterMoveNextControl = true
		Me.txtK_KOM_BANKA.Location = New System.Drawing.Point(106, 226)
		Me.txtK_KOM_BANKA.Name = "txtK_KOM_BANKA"
		Me.txtK_KOM_BANKA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtK_KOM_BANKA.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtK_KOM_BANKA.Properties.MaxLength = 40
		Me.txtK_KOM_BANKA.Size = New System.Drawing.Size(148, 20)
		Me.txtK_KOM_BANKA.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtK_KOM_BANKA.TabIndex = 13
		'
		'txtPozBroj
		'
		Me.txtPozBroj.EnterMoveNextControl = true
		Me.txtPozBroj.Location = New System.Drawing.Point(106, 130)
		Me.txtPozBroj.Name = "txtPozBroj"
		Me.txtPozBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtPozBroj.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtPozBroj.Properties.MaxLength = 50
		Me.txtPozBroj.Size = New System.Drawing.Size(305, 20)
		Me.txtPozBroj.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtPozBroj.TabIndex = 6
		'
		'txtK_INVAL_BANKA
		'
		Me.txtK_INVAL_BANKA.EnterMoveNextControl = true
		Me.txtK_INVAL_BANKA.Location = New System.Drawing.Point(106, 178)
		Me.txtK_INVAL_BANKA.Name = "txtK_INVAL_BANKA"
		Me.txtK_INVAL_BANKA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtK_INVAL_BANKA.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtK_INVAL_BANKA.Properties.MaxLength = 40
		Me.txtK_INVAL_BANKA.Size = New System.Drawing.Size(305, 20)
		Me.txtK_INVAL_BANKA.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtK_INVAL_BANKA.TabIndex = 9
		'
		'txtPosBroj
		'
		Me.txtPosBroj.EnterMoveNextControl = true
		Me.txtPosBroj.Location = New System.Drawing.Point(106, 154)
		Me.txtPosBroj.Name = "txtPosBroj"
		Me.txtPosBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtPosBroj.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtPosBroj.Properties.MaxLength = 50
		Me.txtPosBroj.Size = New System.Drawing.Size(305, 20)
		Me.txtPosBroj.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtPosBroj.TabIndex = 7
		'
		'cboEntitet
		'
		Me.cboEntitet.EnterMoveNextControl = true
		Me.cboEntitet.Location = New System.Drawing.Point(106, 274)
		Me.cboEntitet.Name = "cboEntitet"
		Me.cboEntitet.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.cboEntitet.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.cboEntitet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboEntitet.Properties.DropDownRows = 4
		Me.cboEntitet.Size = New System.Drawing.Size(305, 20)
		Me.cboEntitet.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.cboEntitet.TabIndex = 17
		'
		'txtG_DPSIFRA
		'
		Me.txtG_DPSIFRA.EnterMoveNextControl = true
		Me.txtG_DPSIFRA.Location = New System.Drawing.Point(106, 106)
		Me.txtG_DPSIFRA.Name = "txtG_DPSIFRA"
		Me.txtG_DPSIFRA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtG_DPSIFRA.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtG_DPSIFRA.Properties.MaxLength = 50
		Me.txtG_DPSIFRA.Size = New System.Drawing.Size(305, 20)
		Me.txtG_DPSIFRA.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtG_DPSIFRA.TabIndex = 5
		'
		'txtK_KOM_RACUN2
		'
		Me.txtK_KOM_RACUN2.EnterMoveNextControl = true
		Me.txtK_KOM_RACUN2.Location = New System.Drawing.Point(258, 250)
		Me.txtK_KOM_RACUN2.Name = "txtK_KOM_RACUN2"
		Me.txtK_KOM_RACUN2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtK_KOM_RACUN2.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtK_KOM_RACUN2.Properties.MaxLength = 20
		Me.txtK_KOM_RACUN2.Size = New System.Drawing.Size(153, 20)
		Me.txtK_KOM_RACUN2.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtK_KOM_RACUN2.TabIndex = 16
		'
		'txtK_KOM_BANKA2
		'
		Me.txtK_KOM_BANKA2.EnterMoveNextControl = true
		Me.txtK_KOM_BANKA2.Location = New System.Drawing.Point(258, 226)
		Me.txtK_KOM_BANKA2.Name = "txtK_KOM_BANKA2"
		Me.txtK_KOM_BANKA2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(190,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.txtK_KOM_BANKA2.Properties.AppearanceFocused.Options.UseBackColor = true
		Me.txtK_KOM_BANKA2.Properties.MaxLength = 40
		Me.txtK_KOM_BANKA2.Size = New System.Drawing.Size(153, 20)
		Me.txtK_KOM_BANKA2.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.txtK_KOM_BANKA2.TabIndex = 14
		'
		'ceG_Aktivno
		'
		Me.ceG_Aktivno.Location = New System.Drawing.Point(10, 298)
		Me.ceG_Aktivno.Name = "ceG_Aktivno"
		Me.ceG_Aktivno.Properties.Caption = "ceG_Aktivno"
		Me.ceG_Aktivno.Size = New System.Drawing.Size(401, 19)
		Me.ceG_Aktivno.StyleController = Me.PanelPoljaLayoutControl1ConvertedLayout
		Me.ceG_Aktivno.TabIndex = 8
		'
		'LayoutControlPolja
		'
		Me.LayoutControlPolja.CustomizationFormText = "Polja"
		Me.LayoutControlPolja.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
		Me.LayoutControlPolja.GroupBordersVisible = false
		Me.LayoutControlPolja.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblG_GRADIME, Me.lblG_POR_BANKA, Me.lblK_INVAL_RACUN, Me.lblG_POR_RACUN, Me.lblK_KOM_RACUN, Me.lblG_SIFOPCINA, Me.lblK_KOM_BANKA, Me.lblPozBroj, Me.lblK_INVAL_BANKA, Me.lblPosBroj, Me.lblEntitet, Me.lblG_DPSIFRA, Me.lblK_KOM_RACUN2, Me.lblK_KOM_BANKA2, Me.EmptySpaceItem1, Me.ceG_Aktivnoitem})
		Me.LayoutControlPolja.Name = "LayoutControlPolja"
		Me.LayoutControlPolja.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 8, 8, 8)
		Me.LayoutControlPolja.Size = New System.Drawing.Size(628, 327)
		Me.LayoutControlPolja.TextVisible = false
		'
		'lblG_GRADIME
		'
		Me.lblG_GRADIME.Control = Me.txtG_GRADIME
		Me.lblG_GRADIME.Location = New System.Drawing.Point(0, 0)
		Me.lblG_GRADIME.Name = "lblG_GRADIME"
		Me.lblG_GRADIME.Size = New System.Drawing.Size(405, 24)
		Me.lblG_GRADIME.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblG_GRADIME.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblG_POR_BANKA
		'
		Me.lblG_POR_BANKA.Control = Me.txtG_POR_BANKA
		Me.lblG_POR_BANKA.Location = New System.Drawing.Point(0, 24)
		Me.lblG_POR_BANKA.Name = "lblG_POR_BANKA"
		Me.lblG_POR_BANKA.Size = New System.Drawing.Size(405, 24)
		Me.lblG_POR_BANKA.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblG_POR_BANKA.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblK_INVAL_RACUN
		'
		Me.lblK_INVAL_RACUN.Control = Me.txtK_INVAL_RACUN
		Me.lblK_INVAL_RACUN.Location = New System.Drawing.Point(0, 192)
		Me.lblK_INVAL_RACUN.Name = "lblK_INVAL_RACUN"
		Me.lblK_INVAL_RACUN.Size = New System.Drawing.Size(405, 24)
		Me.lblK_INVAL_RACUN.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblK_INVAL_RACUN.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblG_POR_RACUN
		'
		Me.lblG_POR_RACUN.Control = Me.txtG_POR_RACUN
		Me.lblG_POR_RACUN.Location = New System.Drawing.Point(0, 48)
		Me.lblG_POR_RACUN.Name = "lblG_POR_RACUN"
		Me.lblG_POR_RACUN.Size = New System.Drawing.Size(405, 24)
		Me.lblG_POR_RACUN.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblG_POR_RACUN.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblK_KOM_RACUN
		'
		Me.lblK_KOM_RACUN.Control = Me.txtK_KOM_RACUN
		Me.lblK_KOM_RACUN.Location = New System.Drawing.Point(0, 240)
		Me.lblK_KOM_RACUN.Name = "lblK_KOM_RACUN"
		Me.lblK_KOM_RACUN.Size = New System.Drawing.Size(248, 24)
		Me.lblK_KOM_RACUN.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblK_KOM_RACUN.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblG_SIFOPCINA
		'
		Me.lblG_SIFOPCINA.Control = Me.txtG_SIFOPCINA
		Me.lblG_SIFOPCINA.Location = New System.Drawing.Point(0, 72)
		Me.lblG_SIFOPCINA.Name = "lblG_SIFOPCINA"
		Me.lblG_SIFOPCINA.Size = New System.Drawing.Size(405, 24)
		Me.lblG_SIFOPCINA.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblG_SIFOPCINA.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblK_KOM_BANKA
		'
		Me.lblK_KOM_BANKA.Control = Me.txtK_KOM_BANKA
		Me.lblK_KOM_BANKA.Location = New System.Drawing.Point(0, 216)
		Me.lblK_KOM_BANKA.Name = "lblK_KOM_BANKA"
		Me.lblK_KOM_BANKA.Size = New System.Drawing.Size(248, 24)
		Me.lblK_KOM_BANKA.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblK_KOM_BANKA.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblPozBroj
		'
		Me.lblPozBroj.Control = Me.txtPozBroj
		Me.lblPozBroj.Location = New System.Drawing.Point(0, 120)
		Me.lblPozBroj.Name = "lblPozBroj"
		Me.lblPozBroj.Size = New System.Drawing.Size(405, 24)
		Me.lblPozBroj.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblPozBroj.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblK_INVAL_BANKA
		'
		Me.lblK_INVAL_BANKA.Control = Me.txtK_INVAL_BANKA
		Me.lblK_INVAL_BANKA.Location = New System.Drawing.Point(0, 168)
		Me.lblK_INVAL_BANKA.Name = "lblK_INVAL_BANKA"
		Me.lblK_INVAL_BANKA.Size = New System.Drawing.Size(405, 24)
		Me.lblK_INVAL_BANKA.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblK_INVAL_BANKA.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblPosBroj
		'
		Me.lblPosBroj.Control = Me.txtPosBroj
		Me.lblPosBroj.Location = New System.Drawing.Point(0, 144)
		Me.lblPosBroj.Name = "lblPosBroj"
		Me.lblPosBroj.Size = New System.Drawing.Size(405, 24)
		Me.lblPosBroj.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblPosBroj.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblEntitet
		'
		Me.lblEntitet.Control = Me.cboEntitet
		Me.lblEntitet.Location = New System.Drawing.Point(0, 264)
		Me.lblEntitet.Name = "lblEntitet"
		Me.lblEntitet.Size = New System.Drawing.Size(405, 24)
		Me.lblEntitet.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblEntitet.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblG_DPSIFRA
		'
		Me.lblG_DPSIFRA.Control = Me.txtG_DPSIFRA
		Me.lblG_DPSIFRA.Location = New System.Drawing.Point(0, 96)
		Me.lblG_DPSIFRA.Name = "lblG_DPSIFRA"
		Me.lblG_DPSIFRA.Size = New System.Drawing.Size(405, 24)
		Me.lblG_DPSIFRA.TextLocation = DevExpress.Utils.Locations.Left
		Me.lblG_DPSIFRA.TextSize = New System.Drawing.Size(92, 13)
		'
		'lblK_KOM_RACUN2
		'
		Me.lblK_KOM_RACUN2.Control = Me.txtK_KOM_RACUN2
		Me.lblK_KOM_RACUN2.Location = New System.Drawing.Point(248, 240)
		Me.lblK_KOM_RACUN2.Name = "lblK_KOM_RACUN2"
		Me.lblK_KOM_RACUN2.Size = New System.Drawing.Size(157, 24)
		Me.lblK_KOM_RACUN2.TextSize = New System.Drawing.Size(0, 0)
		Me.lblK_KOM_RACUN2.TextVisible = false
		'
		'lblK_KOM_BANKA2
		'
		Me.lblK_KOM_BANKA2.Control = Me.txtK_KOM_BANKA2
		Me.lblK_KOM_BANKA2.Location = New System.Drawing.Point(248, 216)
		Me.lblK_KOM_BANKA2.Name = "lblK_KOM_BANKA2"
		Me.lblK_KOM_BANKA2.Size = New System.Drawing.Size(157, 24)
		Me.lblK_KOM_BANKA2.TextSize = New System.Drawing.Size(0, 0)
		Me.lblK_KOM_BANKA2.TextVisible = false
		'
		'EmptySpaceItem1
		'
		Me.EmptySpaceItem1.AllowHotTrack = false
		Me.EmptySpaceItem1.Location = New System.Drawing.Point(405, 0)
		Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
		Me.EmptySpaceItem1.Size = New System.Drawing.Size(207, 311)
		Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
		'
		'ceG_Aktivnoitem
		'
		Me.ceG_Aktivnoitem.Control = Me.ceG_Aktivno
		Me.ceG_Aktivnoitem.Location = New System.Drawing.Point(0, 288)
		Me.ceG_Aktivnoitem.Name = "ceG_Aktivnoitem"
		Me.ceG_Aktivnoitem.Size = New System.Drawing.Size(405, 23)
		Me.ceG_Aktivnoitem.TextSize = New System.Drawing.Size(0, 0)
		Me.ceG_Aktivnoitem.TextVisible = false
		'
		'lblTIP
		'
		Me.lblTIP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
		Me.lblTIP.Appearance.Options.UseFont = true
		Me.lblTIP.Appearance.Options.UseTextOptions = true
		Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.lblTIP.Location = New System.Drawing.Point(8, 0)
		Me.lblTIP.Name = "lblTIP"
		Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
		Me.lblTIP.Size = New System.Drawing.Size(782, 48)
		Me.lblTIP.TabIndex = BiH
		Me.lblTIP.Text = "lblTIP"
		Me.lblTIP.Visible = false
		'
		'btnIzlaz
		'
		Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.btnIzlaz.Appearance.Options.UseTextOptions = true
		Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnIzlaz.Location = New System.Drawing.Point(682, 408)
		Me.btnIzlaz.Name = "btnIzlaz"
		Me.btnIzlaz.Size = New System.Drawing.Size(96, 33)
		Me.btnIzlaz.TabIndex = 15
		Me.btnIzlaz.Text = "Izlaz"
		'
		'btnPrintaj
		'
		Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.btnPrintaj.Location = New System.Drawing.Point(580, 408)
		Me.btnPrintaj.Name = "btnPrintaj"
		Me.btnPrintaj.Size = New System.Drawing.Size(96, 33)
		Me.btnPrintaj.TabIndex = 14
		Me.btnPrintaj.Text = "Printaj"
		'
		'pe1
		'
		Me.pe1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.pe1.EditValue = resources.GetObject("pe1.EditValue")
		Me.pe1.Location = New System.Drawing.Point(490, 388)
		Me.pe1.Name = "pe1"
		Me.pe1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.pe1.Properties.Appearance.Options.UseBackColor = true
		Me.pe1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.pe1.Properties.ReadOnly = true
		Me.pe1.Properties.ShowMenu = false
		Me.pe1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
		Me.pe1.Size = New System.Drawing.Size(64, 64)
		Me.pe1.TabIndex = 16
		Me.pe1.Visible = false
		'
		'cboOpcije
		'
		Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.cboOpcije.EnterMoveNextControl = true
		Me.cboOpcije.Location = New System.Drawing.Point(6, 423)
		Me.cboOpcije.Name = "cboOpcije"
		Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.cboOpcije.Properties.Appearance.Options.UseBackColor = true
		Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
		Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboOpcije.Properties.NullText = ""
		Me.cboOpcije.Properties.ShowFooter = false
		Me.cboOpcije.Properties.ShowHeader = false
		Me.cboOpcije.Properties.ShowLines = false
		Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
		Me.cboOpcije.TabIndex = 17
		'
		'DrzaveKantoniOpcineForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.btnIzlaz
		Me.ClientSize = New System.Drawing.Size(790, 452)
		Me.Controls.Add(Me.pe1)
		Me.Controls.Add(Me.xTC2)
		Me.Controls.Add(Me.btnPrintaj)
		Me.Controls.Add(Me.cboOpcije)
		Me.Controls.Add(Me.btnIzlaz)
		Me.Controls.Add(Me.tlp1)
		Me.Controls.Add(Me.lblTIP)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.HelpButton = true
		Me.IconOptions.Icon = CType(resources.GetObject("DrzaveKantoniOpcineForm.IconOptions.Icon"),System.Drawing.Icon)
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.MinimumSize = New System.Drawing.Size(784, 476)
		Me.Name = "DrzaveKantoniOpcineForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "DrzaveKantoniOpcineForm"
		Me.tlp1.ResumeLayout(false)
		Me.Panel2.ResumeLayout(false)
		CType(Me.GCKantoni,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.GViewKantoni,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.RepositoryItemColorEdit2,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel3.ResumeLayout(false)
		CType(Me.GCGradovi,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.GViewOpcine,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.RepositoryItemColorEdit3,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel1.ResumeLayout(false)
		CType(Me.GCDrzave,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.GViewDrzave,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.xTC2,System.ComponentModel.ISupportInitialize).EndInit
		Me.xTC2.ResumeLayout(false)
		Me.xTP2.ResumeLayout(false)
		CType(Me.PanelPoljaLayoutControl1ConvertedLayout,System.ComponentModel.ISupportInitialize).EndInit
		Me.PanelPoljaLayoutControl1ConvertedLayout.ResumeLayout(false)
		CType(Me.txtG_GRADIME.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtG_POR_BANKA.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtK_INVAL_RACUN.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtG_POR_RACUN.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtK_KOM_RACUN.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtG_SIFOPCINA.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtK_KOM_BANKA.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtPozBroj.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtK_INVAL_BANKA.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtPosBroj.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.cboEntitet.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtG_DPSIFRA.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtK_KOM_RACUN2.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtK_KOM_BANKA2.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ceG_Aktivno.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.LayoutControlPolja,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblG_GRADIME,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblG_POR_BANKA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblK_INVAL_RACUN,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblG_POR_RACUN,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblK_KOM_RACUN,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblG_SIFOPCINA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblK_KOM_BANKA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblPozBroj,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblK_INVAL_BANKA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblPosBroj,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblEntitet,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblG_DPSIFRA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblK_KOM_RACUN2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblK_KOM_BANKA2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.EmptySpaceItem1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ceG_Aktivnoitem,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pe1.Properties,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.cboOpcije.Properties,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)

End Sub

End Class
