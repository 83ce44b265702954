<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventurePeriodicneForm
  Inherits DevExpress.XtraEditors.XtraForm

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventurePeriodicneForm))
    Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
    Me.TLV = New DevExpress.XtraTreeList.TreeList()
    Me.TLVSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
    Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
    Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
    Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
    Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
    Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
    Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
    Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
    Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
    Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
    Me.GCZag = New DevExpress.XtraGrid.GridControl()
    Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colINV_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GCSta = New DevExpress.XtraGrid.GridControl()
    Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colINV_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_PRETHODNOSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_OSTALIULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_OSTALIIZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_KNJIGSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_STANJE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_DOK2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_DATDOK2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_SKLADISTE2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colMPC = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_SALDO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_Razlike = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colINV_RazlikeSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
    Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
    Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
    Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
    Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
    Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
    Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
    Me.btnSnimiSve = New DevExpress.XtraEditors.SimpleButton()
    Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
    Me.PrintableComponent = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
    Me.TableLayout.SuspendLayout()
    CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SCC.Panel1.SuspendLayout()
    CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SCC.Panel2.SuspendLayout()
    Me.SCC.SuspendLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlDole.SuspendLayout()
    CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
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
    Me.TableLayout.Size = New System.Drawing.Size(1148, 687)
    Me.TableLayout.TabIndex = 14
    '
    'TLV
    '
    Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TLVSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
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
    Me.TLV.Size = New System.Drawing.Size(227, 679)
    Me.TLV.TabIndex = 1
    Me.TLV.TreeLevelWidth = 21
    '
    'TLVSKL_ID
    '
    Me.TLVSKL_ID.FieldName = "SKL_ID"
    Me.TLVSKL_ID.MinWidth = 23
    Me.TLVSKL_ID.Name = "TLVSKL_ID"
    Me.TLVSKL_ID.OptionsColumn.AllowEdit = False
    Me.TLVSKL_ID.OptionsColumn.AllowFocus = False
    Me.TLVSKL_ID.OptionsColumn.AllowSort = False
    Me.TLVSKL_ID.OptionsColumn.FixedWidth = True
    Me.TLVSKL_ID.OptionsColumn.ShowInCustomizationForm = False
    Me.TLVSKL_ID.Width = 87
    '
    'tlvSKL_NAZIV
    '
    Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
    Me.tlvSKL_NAZIV.MinWidth = 38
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
    Me.SCC.Size = New System.Drawing.Size(913, 685)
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
    Me.GroupControl2.TabIndex = 14
    Me.GroupControl2.Text = "GroupControl2"
    '
    'cboGodina
    '
    Me.cboGodina.Location = New System.Drawing.Point(10, 30)
    Me.cboGodina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.cboGodina.Name = "cboGodina"
    Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
    Me.cboGodina.Properties.DropDownRows = 11
    Me.cboGodina.Properties.NullText = ""
    Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
    Me.cboGodina.Properties.PopupSizeable = False
    Me.cboGodina.Properties.PopupWidth = 169
    Me.cboGodina.Properties.ShowFooter = False
    Me.cboGodina.Properties.ShowHeader = False
    Me.cboGodina.Size = New System.Drawing.Size(204, 22)
    Me.cboGodina.TabIndex = 2
    '
    'btnNovoZaglavlje
    '
    Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnNovoZaglavlje.Location = New System.Drawing.Point(783, 14)
    Me.btnNovoZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
    Me.btnNovoZaglavlje.Size = New System.Drawing.Size(120, 39)
    Me.btnNovoZaglavlje.TabIndex = 10
    Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
    '
    'GCZag
    '
    Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    '
    '
    '
    Me.GCZag.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GCZag.Location = New System.Drawing.Point(0, 69)
    Me.GCZag.MainView = Me.GVZag
    Me.GCZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GCZag.Name = "GCZag"
    Me.GCZag.Size = New System.Drawing.Size(909, 309)
    Me.GCZag.TabIndex = 2
    Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
    '
    'GVZag
    '
    Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colINV_SKLADISTE, Me.colINV_DOK, Me.colINV_DATDOK})
    Me.GVZag.DetailHeight = 431
    Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GVZag.GridControl = Me.GCZag
    Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Konto", Nothing, "")})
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
    Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colINV_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colINV_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
    '
    'colINV_SKLADISTE
    '
    Me.colINV_SKLADISTE.FieldName = "INV_SKLADISTE"
    Me.colINV_SKLADISTE.MinWidth = 87
    Me.colINV_SKLADISTE.Name = "colINV_SKLADISTE"
    Me.colINV_SKLADISTE.OptionsColumn.AllowEdit = False
    Me.colINV_SKLADISTE.OptionsColumn.AllowFocus = False
    Me.colINV_SKLADISTE.Visible = True
    Me.colINV_SKLADISTE.VisibleIndex = 0
    Me.colINV_SKLADISTE.Width = 107
    '
    'colINV_DOK
    '
    Me.colINV_DOK.FieldName = "INV_DOK"
    Me.colINV_DOK.MinWidth = 23
    Me.colINV_DOK.Name = "colINV_DOK"
    Me.colINV_DOK.OptionsColumn.AllowEdit = False
    Me.colINV_DOK.OptionsColumn.AllowFocus = False
    Me.colINV_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
    Me.colINV_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colINV_DOK.Visible = True
    Me.colINV_DOK.VisibleIndex = 1
    Me.colINV_DOK.Width = 281
    '
    'colINV_DATDOK
    '
    Me.colINV_DATDOK.AppearanceCell.Options.UseTextOptions = True
    Me.colINV_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colINV_DATDOK.AppearanceHeader.Options.UseTextOptions = True
    Me.colINV_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colINV_DATDOK.DisplayFormat.FormatString = "d"
    Me.colINV_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colINV_DATDOK.FieldName = "INV_DATDOK"
    Me.colINV_DATDOK.MinWidth = 23
    Me.colINV_DATDOK.Name = "colINV_DATDOK"
    Me.colINV_DATDOK.OptionsColumn.AllowEdit = False
    Me.colINV_DATDOK.OptionsColumn.AllowFocus = False
    Me.colINV_DATDOK.Visible = True
    Me.colINV_DATDOK.VisibleIndex = 2
    Me.colINV_DATDOK.Width = 360
    '
    'GCSta
    '
    Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
    '
    '
    '
    Me.GCSta.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GCSta.Location = New System.Drawing.Point(0, 0)
    Me.GCSta.MainView = Me.GVSta
    Me.GCSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GCSta.Name = "GCSta"
    Me.GCSta.Size = New System.Drawing.Size(913, 244)
    Me.GCSta.TabIndex = 1
    Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
    '
    'GVSta
    '
    Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colINV_ID, Me.colINV_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colINV_PRETHODNOSTANJE, Me.colINV_ULAZ, Me.colINV_OSTALIULAZ, Me.colINV_IZLAZ, Me.colINV_OSTALIIZLAZ, Me.colINV_KNJIGSTANJE, Me.colINV_STANJE, Me.colART_GRUPA, Me.colINV_DOK2, Me.colINV_DATDOK2, Me.colINV_SKLADISTE2, Me.colMPC, Me.colINV_SALDO, Me.colINV_Razlike, Me.colINV_RazlikeSaldo})
    Me.GVSta.DetailHeight = 431
    Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GVSta.GridControl = Me.GCSta
    Me.GVSta.IndicatorWidth = 35
    Me.GVSta.Name = "GVSta"
    Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
    Me.GVSta.OptionsLayout.StoreAllOptions = True
    Me.GVSta.OptionsLayout.StoreAppearance = True
    Me.GVSta.OptionsNavigation.UseTabKey = False
    Me.GVSta.OptionsView.ShowAutoFilterRow = True
    Me.GVSta.OptionsView.ShowFooter = True
    Me.GVSta.OptionsView.ShowGroupPanel = False
    '
    'colINV_ID
    '
    Me.colINV_ID.Caption = "id"
    Me.colINV_ID.FieldName = "INV_ID"
    Me.colINV_ID.MinWidth = 23
    Me.colINV_ID.Name = "colINV_ID"
    Me.colINV_ID.OptionsColumn.AllowEdit = False
    Me.colINV_ID.OptionsColumn.AllowFocus = False
    Me.colINV_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_ID.OptionsColumn.ShowInCustomizationForm = False
    Me.colINV_ID.Width = 87
    '
    'colINV_SIFRA
    '
    Me.colINV_SIFRA.Caption = "SIFRA"
    Me.colINV_SIFRA.FieldName = "INV_SIFRA"
    Me.colINV_SIFRA.MinWidth = 23
    Me.colINV_SIFRA.Name = "colINV_SIFRA"
    Me.colINV_SIFRA.OptionsColumn.AllowEdit = False
    Me.colINV_SIFRA.OptionsColumn.AllowFocus = False
    Me.colINV_SIFRA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_SIFRA.Visible = True
    Me.colINV_SIFRA.VisibleIndex = 0
    Me.colINV_SIFRA.Width = 71
    '
    'colART_KATBR
    '
    Me.colART_KATBR.FieldName = "ART_KATBR"
    Me.colART_KATBR.MinWidth = 23
    Me.colART_KATBR.Name = "colART_KATBR"
    Me.colART_KATBR.OptionsColumn.AllowEdit = False
    Me.colART_KATBR.OptionsColumn.AllowFocus = False
    Me.colART_KATBR.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colART_KATBR.Width = 87
    '
    'colART_NAZIV
    '
    Me.colART_NAZIV.Caption = "NAZIV"
    Me.colART_NAZIV.FieldName = "ART_NAZIV"
    Me.colART_NAZIV.MinWidth = 23
    Me.colART_NAZIV.Name = "colART_NAZIV"
    Me.colART_NAZIV.OptionsColumn.AllowEdit = False
    Me.colART_NAZIV.OptionsColumn.AllowFocus = False
    Me.colART_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colART_NAZIV.Visible = True
    Me.colART_NAZIV.VisibleIndex = 1
    Me.colART_NAZIV.Width = 141
    '
    'colART_JM
    '
    Me.colART_JM.Caption = "JM"
    Me.colART_JM.FieldName = "ART_JM"
    Me.colART_JM.MinWidth = 23
    Me.colART_JM.Name = "colART_JM"
    Me.colART_JM.OptionsColumn.AllowEdit = False
    Me.colART_JM.OptionsColumn.AllowFocus = False
    Me.colART_JM.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colART_JM.OptionsColumn.FixedWidth = True
    Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colART_JM.Visible = True
    Me.colART_JM.VisibleIndex = 2
    Me.colART_JM.Width = 50
    '
    'colINV_PRETHODNOSTANJE
    '
    Me.colINV_PRETHODNOSTANJE.AppearanceHeader.Options.UseTextOptions = True
    Me.colINV_PRETHODNOSTANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colINV_PRETHODNOSTANJE.DisplayFormat.FormatString = "n2"
    Me.colINV_PRETHODNOSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_PRETHODNOSTANJE.FieldName = "INV_PRETHODNOSTANJE"
    Me.colINV_PRETHODNOSTANJE.MinWidth = 23
    Me.colINV_PRETHODNOSTANJE.Name = "colINV_PRETHODNOSTANJE"
    Me.colINV_PRETHODNOSTANJE.OptionsColumn.AllowEdit = False
    Me.colINV_PRETHODNOSTANJE.OptionsColumn.AllowFocus = False
    Me.colINV_PRETHODNOSTANJE.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_PRETHODNOSTANJE.OptionsFilter.AllowFilter = False
    Me.colINV_PRETHODNOSTANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_PRETHODNOSTANJE.Visible = True
    Me.colINV_PRETHODNOSTANJE.VisibleIndex = 3
    Me.colINV_PRETHODNOSTANJE.Width = 82
    '
    'colINV_ULAZ
    '
    Me.colINV_ULAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colINV_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colINV_ULAZ.DisplayFormat.FormatString = "n2"
    Me.colINV_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_ULAZ.FieldName = "INV_ULAZ"
    Me.colINV_ULAZ.MinWidth = 23
    Me.colINV_ULAZ.Name = "colINV_ULAZ"
    Me.colINV_ULAZ.OptionsColumn.AllowEdit = False
    Me.colINV_ULAZ.OptionsColumn.AllowFocus = False
    Me.colINV_ULAZ.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_ULAZ.OptionsFilter.AllowFilter = False
    Me.colINV_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_ULAZ.Visible = True
    Me.colINV_ULAZ.VisibleIndex = 4
    Me.colINV_ULAZ.Width = 92
    '
    'colINV_OSTALIULAZ
    '
    Me.colINV_OSTALIULAZ.DisplayFormat.FormatString = "n2"
    Me.colINV_OSTALIULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_OSTALIULAZ.FieldName = "INV_OSTALIULAZ"
    Me.colINV_OSTALIULAZ.MinWidth = 23
    Me.colINV_OSTALIULAZ.Name = "colINV_OSTALIULAZ"
    Me.colINV_OSTALIULAZ.OptionsColumn.AllowEdit = False
    Me.colINV_OSTALIULAZ.OptionsColumn.AllowFocus = False
    Me.colINV_OSTALIULAZ.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_OSTALIULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_OSTALIULAZ.Visible = True
    Me.colINV_OSTALIULAZ.VisibleIndex = 5
    Me.colINV_OSTALIULAZ.Width = 87
    '
    'colINV_IZLAZ
    '
    Me.colINV_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colINV_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colINV_IZLAZ.DisplayFormat.FormatString = "n2"
    Me.colINV_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_IZLAZ.FieldName = "INV_IZLAZ"
    Me.colINV_IZLAZ.MinWidth = 23
    Me.colINV_IZLAZ.Name = "colINV_IZLAZ"
    Me.colINV_IZLAZ.OptionsColumn.AllowEdit = False
    Me.colINV_IZLAZ.OptionsColumn.AllowFocus = False
    Me.colINV_IZLAZ.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_IZLAZ.OptionsFilter.AllowFilter = False
    Me.colINV_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_IZLAZ.Visible = True
    Me.colINV_IZLAZ.VisibleIndex = 6
    Me.colINV_IZLAZ.Width = 76
    '
    'colINV_OSTALIIZLAZ
    '
    Me.colINV_OSTALIIZLAZ.DisplayFormat.FormatString = "n2"
    Me.colINV_OSTALIIZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_OSTALIIZLAZ.FieldName = "INV_OSTALIIZLAZ"
    Me.colINV_OSTALIIZLAZ.MinWidth = 23
    Me.colINV_OSTALIIZLAZ.Name = "colINV_OSTALIIZLAZ"
    Me.colINV_OSTALIIZLAZ.OptionsColumn.AllowEdit = False
    Me.colINV_OSTALIIZLAZ.OptionsColumn.AllowFocus = False
    Me.colINV_OSTALIIZLAZ.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_OSTALIIZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_OSTALIIZLAZ.Visible = True
    Me.colINV_OSTALIIZLAZ.VisibleIndex = 7
    Me.colINV_OSTALIIZLAZ.Width = 87
    '
    'colINV_KNJIGSTANJE
    '
    Me.colINV_KNJIGSTANJE.AppearanceHeader.Options.UseTextOptions = True
    Me.colINV_KNJIGSTANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colINV_KNJIGSTANJE.DisplayFormat.FormatString = "n2"
    Me.colINV_KNJIGSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_KNJIGSTANJE.FieldName = "INV_KNJIGSTANJE"
    Me.colINV_KNJIGSTANJE.MinWidth = 23
    Me.colINV_KNJIGSTANJE.Name = "colINV_KNJIGSTANJE"
    Me.colINV_KNJIGSTANJE.OptionsColumn.AllowEdit = False
    Me.colINV_KNJIGSTANJE.OptionsColumn.AllowFocus = False
    Me.colINV_KNJIGSTANJE.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_KNJIGSTANJE.OptionsFilter.AllowFilter = False
    Me.colINV_KNJIGSTANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_KNJIGSTANJE.Visible = True
    Me.colINV_KNJIGSTANJE.VisibleIndex = 8
    Me.colINV_KNJIGSTANJE.Width = 87
    '
    'colINV_STANJE
    '
    Me.colINV_STANJE.AppearanceHeader.Options.UseTextOptions = True
    Me.colINV_STANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colINV_STANJE.DisplayFormat.FormatString = "n2"
    Me.colINV_STANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_STANJE.FieldName = "INV_STANJE"
    Me.colINV_STANJE.MinWidth = 23
    Me.colINV_STANJE.Name = "colINV_STANJE"
    Me.colINV_STANJE.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colINV_STANJE.OptionsFilter.AllowFilter = False
    Me.colINV_STANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_STANJE.Tag = New Decimal(New Integer() {0, 0, 0, 0})
    Me.colINV_STANJE.Visible = True
    Me.colINV_STANJE.VisibleIndex = 9
    Me.colINV_STANJE.Width = 84
    '
    'colART_GRUPA
    '
    Me.colART_GRUPA.FieldName = "ART_GRUPA"
    Me.colART_GRUPA.MinWidth = 23
    Me.colART_GRUPA.Name = "colART_GRUPA"
    Me.colART_GRUPA.OptionsColumn.AllowEdit = False
    Me.colART_GRUPA.OptionsColumn.AllowFocus = False
    Me.colART_GRUPA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
    Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colART_GRUPA.Width = 87
    '
    'colINV_DOK2
    '
    Me.colINV_DOK2.FieldName = "INV_DOK"
    Me.colINV_DOK2.MinWidth = 23
    Me.colINV_DOK2.Name = "colINV_DOK2"
    Me.colINV_DOK2.OptionsColumn.AllowEdit = False
    Me.colINV_DOK2.OptionsColumn.AllowFocus = False
    Me.colINV_DOK2.OptionsColumn.ShowInCustomizationForm = False
    Me.colINV_DOK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colINV_DOK2.Width = 87
    '
    'colINV_DATDOK2
    '
    Me.colINV_DATDOK2.FieldName = "INV_DATDOK"
    Me.colINV_DATDOK2.MinWidth = 23
    Me.colINV_DATDOK2.Name = "colINV_DATDOK2"
    Me.colINV_DATDOK2.OptionsColumn.AllowEdit = False
    Me.colINV_DATDOK2.OptionsColumn.AllowFocus = False
    Me.colINV_DATDOK2.OptionsColumn.ShowInCustomizationForm = False
    Me.colINV_DATDOK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colINV_DATDOK2.Width = 87
    '
    'colINV_SKLADISTE2
    '
    Me.colINV_SKLADISTE2.FieldName = "INV_SKLADISTE"
    Me.colINV_SKLADISTE2.MinWidth = 23
    Me.colINV_SKLADISTE2.Name = "colINV_SKLADISTE2"
    Me.colINV_SKLADISTE2.OptionsColumn.AllowEdit = False
    Me.colINV_SKLADISTE2.OptionsColumn.AllowFocus = False
    Me.colINV_SKLADISTE2.OptionsColumn.ShowInCustomizationForm = False
    Me.colINV_SKLADISTE2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_SKLADISTE2.Width = 87
    '
    'colMPC
    '
    Me.colMPC.FieldName = "MPC"
    Me.colMPC.MinWidth = 23
    Me.colMPC.Name = "colMPC"
    Me.colMPC.OptionsColumn.AllowEdit = False
    Me.colMPC.OptionsColumn.AllowFocus = False
    Me.colMPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colMPC.Width = 87
    '
    'colINV_SALDO
    '
    Me.colINV_SALDO.DisplayFormat.FormatString = "n2"
    Me.colINV_SALDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_SALDO.FieldName = "INV_SALDO"
    Me.colINV_SALDO.MinWidth = 23
    Me.colINV_SALDO.Name = "colINV_SALDO"
    Me.colINV_SALDO.OptionsColumn.AllowEdit = False
    Me.colINV_SALDO.OptionsColumn.AllowFocus = False
    Me.colINV_SALDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_SALDO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_SALDO", "{0:n2}", New Decimal(0))})
    Me.colINV_SALDO.Tag = New Decimal(New Integer() {0, 0, 0, 0})
    Me.colINV_SALDO.Width = 87
    '
    'colINV_Razlike
    '
    Me.colINV_Razlike.Caption = "Razlike"
    Me.colINV_Razlike.DisplayFormat.FormatString = "n2"
    Me.colINV_Razlike.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_Razlike.FieldName = "INV_Razlike"
    Me.colINV_Razlike.MinWidth = 23
    Me.colINV_Razlike.Name = "colINV_Razlike"
    Me.colINV_Razlike.OptionsColumn.AllowEdit = False
    Me.colINV_Razlike.OptionsColumn.AllowFocus = False
    Me.colINV_Razlike.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_Razlike.Visible = True
    Me.colINV_Razlike.VisibleIndex = 10
    Me.colINV_Razlike.Width = 87
    '
    'colINV_RazlikeSaldo
    '
    Me.colINV_RazlikeSaldo.Caption = "Razlike Saldo"
    Me.colINV_RazlikeSaldo.DisplayFormat.FormatString = "n2"
    Me.colINV_RazlikeSaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colINV_RazlikeSaldo.FieldName = "INV_RazlikeSaldo"
    Me.colINV_RazlikeSaldo.MinWidth = 23
    Me.colINV_RazlikeSaldo.Name = "colINV_RazlikeSaldo"
    Me.colINV_RazlikeSaldo.OptionsColumn.AllowEdit = False
    Me.colINV_RazlikeSaldo.OptionsColumn.AllowFocus = False
    Me.colINV_RazlikeSaldo.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colINV_RazlikeSaldo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_RazlikeSaldo", "{0:n2}", New Decimal(0))})
    Me.colINV_RazlikeSaldo.Visible = True
    Me.colINV_RazlikeSaldo.VisibleIndex = 11
    Me.colINV_RazlikeSaldo.Width = 87
    '
    'pnlDole
    '
    Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.pnlDole.Controls.Add(Me.btnPrint)
    Me.pnlDole.Controls.Add(Me.btnServisi)
    Me.pnlDole.Controls.Add(Me.btnIzlaz)
    Me.pnlDole.Controls.Add(Me.btnSnimiSve)
    Me.pnlDole.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.pnlDole.Location = New System.Drawing.Point(0, 244)
    Me.pnlDole.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.pnlDole.Name = "pnlDole"
    Me.pnlDole.Size = New System.Drawing.Size(913, 52)
    Me.pnlDole.TabIndex = 2
    '
    'btnPrint
    '
    Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnPrint.Location = New System.Drawing.Point(138, 5)
    Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(120, 39)
    Me.btnPrint.TabIndex = 12
    Me.btnPrint.Text = "btnPrint"
    '
    'btnServisi
    '
    Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnServisi.DropDownControl = Me.PopupServisi
    Me.btnServisi.Location = New System.Drawing.Point(265, 5)
    Me.btnServisi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.btnServisi.Name = "btnServisi"
    Me.btnServisi.Size = New System.Drawing.Size(120, 39)
    Me.btnServisi.TabIndex = 11
    Me.btnServisi.Text = "btnServisi"
    '
    'PopupServisi
    '
    Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled)})
    Me.PopupServisi.Manager = Me.BarManager1
    Me.PopupServisi.Name = "PopupServisi"
    '
    'btnSnimiIzgled
    '
    Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
    Me.btnSnimiIzgled.Id = 0
    Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
    Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
    '
    'btnDefaultIzgled
    '
    Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
    Me.btnDefaultIzgled.Id = 1
    Me.btnDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
    Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
    '
    'BarManager1
    '
    Me.BarManager1.DockControls.Add(Me.barDockControlTop)
    Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
    Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
    Me.BarManager1.DockControls.Add(Me.barDockControlRight)
    Me.BarManager1.Form = Me
    Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgled, Me.btnDefaultIzgled})
    Me.BarManager1.MaxItemId = 2
    '
    'barDockControlTop
    '
    Me.barDockControlTop.CausesValidation = False
    Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
    Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlTop.Manager = Me.BarManager1
    Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.barDockControlTop.Size = New System.Drawing.Size(1183, 0)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 702)
    Me.barDockControlBottom.Manager = Me.BarManager1
    Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.barDockControlBottom.Size = New System.Drawing.Size(1183, 0)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlLeft.Manager = Me.BarManager1
    Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 702)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(1183, 0)
    Me.barDockControlRight.Manager = Me.BarManager1
    Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 702)
    '
    'btnIzlaz
    '
    Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnIzlaz.Location = New System.Drawing.Point(10, 5)
    Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.btnIzlaz.Name = "btnIzlaz"
    Me.btnIzlaz.Size = New System.Drawing.Size(120, 39)
    Me.btnIzlaz.TabIndex = 9
    Me.btnIzlaz.Text = "btnIzlaz"
    '
    'btnSnimiSve
    '
    Me.btnSnimiSve.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnSnimiSve.Location = New System.Drawing.Point(783, 5)
    Me.btnSnimiSve.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.btnSnimiSve.Name = "btnSnimiSve"
    Me.btnSnimiSve.Size = New System.Drawing.Size(120, 39)
    Me.btnSnimiSve.TabIndex = 7
    Me.btnSnimiSve.Text = "btnSnimiSve"
    '
    'PrintGControl
    '
    Me.PrintGControl.ExportOptions.Html.Title = "Inventure"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Inventure"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Inventure"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Inventure"
    Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Inventure"
    Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent})
    '
    'PrintableComponent
    '
    Me.PrintableComponent.Component = Me.GCSta
    Me.PrintableComponent.Landscape = True
    Me.PrintableComponent.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
    Me.PrintableComponent.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PrintableComponent.PrintingSystemBase = Me.PrintGControl
    '
    'InventurePeriodicneForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1183, 702)
    Me.Controls.Add(Me.TableLayout)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.IconOptions.Icon = CType(resources.GetObject("InventurePeriodicneForm.IconOptions.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "InventurePeriodicneForm"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "InventurePeriodicneForm"
    Me.TableLayout.ResumeLayout(False)
    CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SCC.Panel1.ResumeLayout(False)
    CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SCC.Panel2.ResumeLayout(False)
    CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SCC.ResumeLayout(False)
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlDole.ResumeLayout(False)
    CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents TableLayout As TableLayoutPanel
  Friend WithEvents TLV As DevExpress.XtraTreeList.TreeList
  Friend WithEvents TLVSKL_ID As DevExpress.XtraTreeList.Columns.TreeListColumn
  Friend WithEvents tlvSKL_NAZIV As DevExpress.XtraTreeList.Columns.TreeListColumn
  Friend WithEvents tlvVrstaPrava As DevExpress.XtraTreeList.Columns.TreeListColumn
  Friend WithEvents tlvID As DevExpress.XtraTreeList.Columns.TreeListColumn
  Friend WithEvents tlvParentID As DevExpress.XtraTreeList.Columns.TreeListColumn
  Friend WithEvents SCC As DevExpress.XtraEditors.SplitContainerControl
  Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
  Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colINV_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_DOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
  Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colINV_ID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_KNJIGSTANJE As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_STANJE As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_PRETHODNOSTANJE As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents pnlDole As DevExpress.XtraEditors.PanelControl
  Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
  Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
  Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnSnimiSve As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
  Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Private WithEvents imageCollection1 As DevExpress.Utils.ImageCollection
  Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
  Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents colINV_DOK2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_DATDOK2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_SKLADISTE2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
  Friend WithEvents PrintableComponent As DevExpress.XtraPrinting.PrintableComponentLink
  Friend WithEvents colINV_OSTALIULAZ As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_OSTALIIZLAZ As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colMPC As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_SALDO As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_Razlike As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colINV_RazlikeSaldo As DevExpress.XtraGrid.Columns.GridColumn
End Class
