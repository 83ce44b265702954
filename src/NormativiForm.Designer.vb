Partial Class NormativiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can Be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormativiForm))
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_KreirajPomDok = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOS_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOS_VRSTASTAVKE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOZ_IDstavke = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrikaziNeaktivne = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKopiranjeDokumenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintKnjige = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ceKolicinaPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.gcVrstaTroska = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrstaTroska = New DevExpress.XtraEditors.RadioGroup()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupSnimiSta = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.ceZakljucaj = New DevExpress.XtraEditors.CheckEdit()
        Me.mruTipNormativa = New DevExpress.XtraEditors.MRUEdit()
        Me.lblTipNormativa = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceKolicina2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSifra2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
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
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.ceKolicinaPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcVrstaTroska, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcVrstaTroska.SuspendLayout()
        CType(Me.rgVrstaTroska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.ceZakljucaj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mruTipNormativa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SCC
        '
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(0, 0)
        Me.SCC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SCC.Name = "SCC"
        Me.SCC.Padding = New System.Windows.Forms.Padding(2)
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(959, 698)
        Me.SCC.SplitterPosition = 262
        Me.SCC.TabIndex = 3
        Me.SCC.Text = "SplitContainerControl1"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(697, 12)
        Me.btnNovoZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(120, 39)
        Me.btnNovoZaglavlje.TabIndex = 13
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(825, 12)
        Me.btnIzmjeniZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(120, 39)
        Me.btnIzmjeniZaglavlje.TabIndex = 14
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        '
        '
        '
        Me.GCZag.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCZag.Location = New System.Drawing.Point(0, 66)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(953, 196)
        Me.GCZag.TabIndex = 3
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_KreirajPomDok})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(208, 30)
        '
        'cm_KreirajPomDok
        '
        Me.cm_KreirajPomDok.Image = CType(resources.GetObject("cm_KreirajPomDok.Image"), System.Drawing.Image)
        Me.cm_KreirajPomDok.Name = "cm_KreirajPomDok"
        Me.cm_KreirajPomDok.Size = New System.Drawing.Size(207, 26)
        Me.cm_KreirajPomDok.Text = "cm_KreirajPomDok"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOZ_ID, Me.colNOZ_SIFRA, Me.colART_NAZIV2, Me.colART_JM2, Me.colNOZ_KOLICINA, Me.colNOZ_VRSTA, Me.colNOZ_AKTIVNO, Me.colNOZ_SKLADISTE, Me.colART_KATBR2, Me.colNOZ_TIP})
        Me.GVZag.DetailHeight = 431
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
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
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNOZ_SIFRA, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNOZ_ID
        '
        Me.colNOZ_ID.Caption = "ID"
        Me.colNOZ_ID.FieldName = "NOZ_ID"
        Me.colNOZ_ID.MinWidth = 23
        Me.colNOZ_ID.Name = "colNOZ_ID"
        Me.colNOZ_ID.OptionsColumn.AllowEdit = False
        Me.colNOZ_ID.OptionsColumn.AllowFocus = False
        Me.colNOZ_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNOZ_ID.Width = 87
        '
        'colNOZ_SIFRA
        '
        Me.colNOZ_SIFRA.FieldName = "NOZ_SIFRA"
        Me.colNOZ_SIFRA.MinWidth = 23
        Me.colNOZ_SIFRA.Name = "colNOZ_SIFRA"
        Me.colNOZ_SIFRA.OptionsColumn.AllowEdit = False
        Me.colNOZ_SIFRA.OptionsColumn.AllowFocus = False
        Me.colNOZ_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOZ_SIFRA.Visible = True
        Me.colNOZ_SIFRA.VisibleIndex = 0
        Me.colNOZ_SIFRA.Width = 192
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV"
        Me.colART_NAZIV2.MinWidth = 23
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 1
        Me.colART_NAZIV2.Width = 434
        '
        'colART_JM2
        '
        Me.colART_JM2.FieldName = "ART_JM"
        Me.colART_JM2.MinWidth = 23
        Me.colART_JM2.Name = "colART_JM2"
        Me.colART_JM2.OptionsColumn.AllowEdit = False
        Me.colART_JM2.OptionsColumn.AllowFocus = False
        Me.colART_JM2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM2.Visible = True
        Me.colART_JM2.VisibleIndex = 2
        Me.colART_JM2.Width = 105
        '
        'colNOZ_KOLICINA
        '
        Me.colNOZ_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colNOZ_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNOZ_KOLICINA.FieldName = "NOZ_KOLICINA"
        Me.colNOZ_KOLICINA.MinWidth = 23
        Me.colNOZ_KOLICINA.Name = "colNOZ_KOLICINA"
        Me.colNOZ_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colNOZ_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colNOZ_KOLICINA.OptionsColumn.ShowInCustomizationForm = False
        Me.colNOZ_KOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOZ_KOLICINA.Visible = True
        Me.colNOZ_KOLICINA.VisibleIndex = 3
        Me.colNOZ_KOLICINA.Width = 199
        '
        'colNOZ_VRSTA
        '
        Me.colNOZ_VRSTA.FieldName = "NOZ_VRSTA"
        Me.colNOZ_VRSTA.MinWidth = 23
        Me.colNOZ_VRSTA.Name = "colNOZ_VRSTA"
        Me.colNOZ_VRSTA.OptionsColumn.AllowEdit = False
        Me.colNOZ_VRSTA.OptionsColumn.AllowFocus = False
        Me.colNOZ_VRSTA.OptionsColumn.ShowInCustomizationForm = False
        Me.colNOZ_VRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOZ_VRSTA.Width = 87
        '
        'colNOZ_AKTIVNO
        '
        Me.colNOZ_AKTIVNO.FieldName = "NOZ_AKTIVNO"
        Me.colNOZ_AKTIVNO.MinWidth = 23
        Me.colNOZ_AKTIVNO.Name = "colNOZ_AKTIVNO"
        Me.colNOZ_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colNOZ_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colNOZ_AKTIVNO.Width = 87
        '
        'colNOZ_SKLADISTE
        '
        Me.colNOZ_SKLADISTE.FieldName = "NOZ_SKLADISTE"
        Me.colNOZ_SKLADISTE.MinWidth = 23
        Me.colNOZ_SKLADISTE.Name = "colNOZ_SKLADISTE"
        Me.colNOZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colNOZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colNOZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOZ_SKLADISTE.Width = 87
        '
        'colART_KATBR2
        '
        Me.colART_KATBR2.FieldName = "ART_KATBR"
        Me.colART_KATBR2.MinWidth = 23
        Me.colART_KATBR2.Name = "colART_KATBR2"
        Me.colART_KATBR2.OptionsColumn.AllowEdit = False
        Me.colART_KATBR2.OptionsColumn.AllowFocus = False
        Me.colART_KATBR2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_KATBR2.Width = 87
        '
        'colNOZ_TIP
        '
        Me.colNOZ_TIP.FieldName = "NOZ_TIP"
        Me.colNOZ_TIP.MinWidth = 23
        Me.colNOZ_TIP.Name = "colNOZ_TIP"
        Me.colNOZ_TIP.OptionsColumn.AllowEdit = False
        Me.colNOZ_TIP.OptionsColumn.AllowFocus = False
        Me.colNOZ_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOZ_TIP.Width = 87
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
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
        Me.GCSta.Size = New System.Drawing.Size(951, 364)
        Me.GCSta.TabIndex = 5
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOS_ID, Me.colNOS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colNOS_KOL, Me.colNOS_VRSTASTAVKE, Me.colNOZ_IDstavke})
        Me.GVSta.DetailHeight = 431
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 35
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsMenu.EnableFooterMenu = False
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colNOS_ID
        '
        Me.colNOS_ID.FieldName = "NOS_ID"
        Me.colNOS_ID.MinWidth = 23
        Me.colNOS_ID.Name = "colNOS_ID"
        Me.colNOS_ID.OptionsColumn.AllowEdit = False
        Me.colNOS_ID.OptionsColumn.AllowFocus = False
        Me.colNOS_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNOS_ID.Width = 87
        '
        'colNOS_SIFRA
        '
        Me.colNOS_SIFRA.Caption = "SIFRA"
        Me.colNOS_SIFRA.FieldName = "NOS_SIFRA"
        Me.colNOS_SIFRA.MinWidth = 23
        Me.colNOS_SIFRA.Name = "colNOS_SIFRA"
        Me.colNOS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colNOS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colNOS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOS_SIFRA.Visible = True
        Me.colNOS_SIFRA.VisibleIndex = 0
        Me.colNOS_SIFRA.Width = 164
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.MinWidth = 23
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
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
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 471
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.MinWidth = 23
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 122
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.MinWidth = 23
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 52
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.MinWidth = 23
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAGP_NAZIV.Width = 87
        '
        'colNOS_KOL
        '
        Me.colNOS_KOL.AppearanceHeader.Options.UseTextOptions = True
        Me.colNOS_KOL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNOS_KOL.DisplayFormat.FormatString = "n2"
        Me.colNOS_KOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNOS_KOL.FieldName = "NOS_KOL"
        Me.colNOS_KOL.MinWidth = 23
        Me.colNOS_KOL.Name = "colNOS_KOL"
        Me.colNOS_KOL.OptionsColumn.AllowEdit = False
        Me.colNOS_KOL.OptionsColumn.AllowFocus = False
        Me.colNOS_KOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOS_KOL.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NOS_KOL", "{0:n2}")})
        Me.colNOS_KOL.Visible = True
        Me.colNOS_KOL.VisibleIndex = 3
        Me.colNOS_KOL.Width = 173
        '
        'colNOS_VRSTASTAVKE
        '
        Me.colNOS_VRSTASTAVKE.FieldName = "NOS_VRSTASTAVKE"
        Me.colNOS_VRSTASTAVKE.MinWidth = 23
        Me.colNOS_VRSTASTAVKE.Name = "colNOS_VRSTASTAVKE"
        Me.colNOS_VRSTASTAVKE.OptionsColumn.AllowEdit = False
        Me.colNOS_VRSTASTAVKE.OptionsColumn.AllowFocus = False
        Me.colNOS_VRSTASTAVKE.OptionsColumn.ShowInCustomizationForm = False
        Me.colNOS_VRSTASTAVKE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOS_VRSTASTAVKE.Width = 87
        '
        'colNOZ_IDstavke
        '
        Me.colNOZ_IDstavke.FieldName = "NOZ_ID"
        Me.colNOZ_IDstavke.MinWidth = 23
        Me.colNOZ_IDstavke.Name = "colNOZ_IDstavke"
        Me.colNOZ_IDstavke.OptionsColumn.AllowEdit = False
        Me.colNOZ_IDstavke.OptionsColumn.AllowFocus = False
        Me.colNOZ_IDstavke.OptionsColumn.ShowInCustomizationForm = False
        Me.colNOZ_IDstavke.Width = 87
        '
        'pnlDole
        '
        Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDole.Controls.Add(Me.btnPrint)
        Me.pnlDole.Controls.Add(Me.btnServisi)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDole.Location = New System.Drawing.Point(0, 364)
        Me.pnlDole.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(951, 52)
        Me.pnlDole.TabIndex = 4
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(138, 7)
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
        Me.btnServisi.Location = New System.Drawing.Point(262, 7)
        Me.btnServisi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(120, 39)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrikaziNeaktivne, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiranjeDokumenta), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKnjige), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel)})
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
        'btnPrikaziNeaktivne
        '
        Me.btnPrikaziNeaktivne.Caption = "btnPrikaziNeaktivne"
        Me.btnPrikaziNeaktivne.Id = 2
        Me.btnPrikaziNeaktivne.Name = "btnPrikaziNeaktivne"
        '
        'btnKopiranjeDokumenta
        '
        Me.btnKopiranjeDokumenta.Caption = "btnKopiranjeDokumenta"
        Me.btnKopiranjeDokumenta.Id = 4
        Me.btnKopiranjeDokumenta.ImageOptions.Image = CType(resources.GetObject("btnKopiranjeDokumenta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKopiranjeDokumenta.Name = "btnKopiranjeDokumenta"
        '
        'btnPrintKnjige
        '
        Me.btnPrintKnjige.Caption = "btnPrintKnjige"
        Me.btnPrintKnjige.Id = 5
        Me.btnPrintKnjige.ImageOptions.Image = CType(resources.GetObject("btnPrintKnjige.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintKnjige.Name = "btnPrintKnjige"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import Excel..."
        Me.btnImportExcel.Id = 6
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgled, Me.btnDefaultIzgled, Me.btnPrikaziNeaktivne, Me.btnSnimiStaZatvori, Me.btnKopiranjeDokumenta, Me.btnPrintKnjige, Me.btnImportExcel})
        Me.BarManager1.MaxItemId = 7
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1101, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 713)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1101, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 713)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1101, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 713)
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 3
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(10, 7)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(120, 39)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(695, 7)
        Me.btnNovaStavka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(120, 39)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(822, 7)
        Me.btnIzmjeniStavku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(120, 39)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(1050, 17)
        Me.pnlSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicinaPosto)
        Me.pnlSta.Panel2.Controls.Add(Me.gcVrstaTroska)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(1076, 673)
        Me.pnlSta.SplitterPosition = 281
        Me.pnlSta.TabIndex = 61
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'ceKolicinaPosto
        '
        Me.ceKolicinaPosto.EnterMoveNextControl = True
        Me.ceKolicinaPosto.Location = New System.Drawing.Point(335, 150)
        Me.ceKolicinaPosto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceKolicinaPosto.Name = "ceKolicinaPosto"
        Me.ceKolicinaPosto.Properties.Appearance.Options.UseTextOptions = True
        Me.ceKolicinaPosto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceKolicinaPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicinaPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicinaPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicinaPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicinaPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicinaPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicinaPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicinaPosto.Properties.Mask.EditMask = "n2"
        Me.ceKolicinaPosto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceKolicinaPosto.Properties.MaxLength = 13
        Me.ceKolicinaPosto.Size = New System.Drawing.Size(166, 22)
        Me.ceKolicinaPosto.TabIndex = 4
        Me.ceKolicinaPosto.Visible = False
        '
        'gcVrstaTroska
        '
        Me.gcVrstaTroska.Controls.Add(Me.rgVrstaTroska)
        Me.gcVrstaTroska.Location = New System.Drawing.Point(66, 198)
        Me.gcVrstaTroska.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcVrstaTroska.Name = "gcVrstaTroska"
        Me.gcVrstaTroska.Size = New System.Drawing.Size(261, 87)
        Me.gcVrstaTroska.TabIndex = 5
        Me.gcVrstaTroska.TabStop = True
        Me.gcVrstaTroska.Text = "GroupControl1"
        '
        'rgVrstaTroska
        '
        Me.rgVrstaTroska.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrstaTroska.EditValue = CType(0, Byte)
        Me.rgVrstaTroska.EnterMoveNextControl = True
        Me.rgVrstaTroska.Location = New System.Drawing.Point(2, 28)
        Me.rgVrstaTroska.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rgVrstaTroska.MenuManager = Me.BarManager1
        Me.rgVrstaTroska.Name = "rgVrstaTroska"
        Me.rgVrstaTroska.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaTroska.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaTroska.Properties.Columns = 2
        Me.rgVrstaTroska.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "zavisni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "nezavisni")})
        Me.rgVrstaTroska.Size = New System.Drawing.Size(257, 57)
        Me.rgVrstaTroska.TabIndex = 0
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimiSta
        Me.btnSnimiSta.Location = New System.Drawing.Point(833, 337)
        Me.btnSnimiSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(120, 39)
        Me.btnSnimiSta.TabIndex = 6
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupSnimiSta
        '
        Me.PopupSnimiSta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimiSta.Manager = Me.BarManager1
        Me.PopupSnimiSta.Name = "PopupSnimiSta"
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(66, 154)
        Me.lblKolicina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(56, 16)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(161, 118)
        Me.txtSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(164, 22)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(65, 122)
        Me.lblSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(40, 16)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnNaziv
        '
        Me.lbnNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.Appearance.Options.UseTextOptions = True
        Me.lbnNaziv.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnNaziv.Location = New System.Drawing.Point(3, 12)
        Me.lbnNaziv.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Size = New System.Drawing.Size(1071, 26)
        Me.lbnNaziv.TabIndex = 16
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(960, 337)
        Me.btnOtkaziSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(105, 39)
        Me.btnOtkaziSta.TabIndex = 7
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(162, 150)
        Me.ceKolicina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.Appearance.Options.UseTextOptions = True
        Me.ceKolicina.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceKolicina.Properties.MaxLength = 13
        Me.ceKolicina.Size = New System.Drawing.Size(166, 22)
        Me.ceKolicina.TabIndex = 3
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.ceZakljucaj)
        Me.pnlZag.Controls.Add(Me.mruTipNormativa)
        Me.pnlZag.Controls.Add(Me.lblTipNormativa)
        Me.pnlZag.Controls.Add(Me.txtSifra2)
        Me.pnlZag.Controls.Add(Me.lbnSifra2)
        Me.pnlZag.Controls.Add(Me.ceAktivno)
        Me.pnlZag.Controls.Add(Me.ceKolicina2)
        Me.pnlZag.Controls.Add(Me.lblKolicina2)
        Me.pnlZag.Controls.Add(Me.lblSifra2)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(980, 46)
        Me.pnlZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(1039, 686)
        Me.pnlZag.TabIndex = 62
        Me.pnlZag.Visible = False
        '
        'ceZakljucaj
        '
        Me.ceZakljucaj.EnterMoveNextControl = True
        Me.ceZakljucaj.Location = New System.Drawing.Point(180, 260)
        Me.ceZakljucaj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceZakljucaj.Name = "ceZakljucaj"
        Me.ceZakljucaj.Properties.Caption = "ceOvoJeInaceSkladisteAlijeZAKLJUCAJ"
        Me.ceZakljucaj.Size = New System.Drawing.Size(414, 24)
        Me.ceZakljucaj.TabIndex = 8
        '
        'mruTipNormativa
        '
        Me.mruTipNormativa.EnterMoveNextControl = True
        Me.mruTipNormativa.Location = New System.Drawing.Point(182, 166)
        Me.mruTipNormativa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mruTipNormativa.MenuManager = Me.BarManager1
        Me.mruTipNormativa.Name = "mruTipNormativa"
        Me.mruTipNormativa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.mruTipNormativa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mruTipNormativa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mruTipNormativa.Size = New System.Drawing.Size(185, 22)
        Me.mruTipNormativa.TabIndex = 6
        '
        'lblTipNormativa
        '
        Me.lblTipNormativa.Location = New System.Drawing.Point(33, 170)
        Me.lblTipNormativa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTipNormativa.Name = "lblTipNormativa"
        Me.lblTipNormativa.Size = New System.Drawing.Size(31, 16)
        Me.lblTipNormativa.TabIndex = 5
        Me.lblTipNormativa.Text = "lblTip"
        '
        'txtSifra2
        '
        Me.txtSifra2.EnterMoveNextControl = True
        Me.txtSifra2.Location = New System.Drawing.Point(182, 57)
        Me.txtSifra2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSifra2.Name = "txtSifra2"
        Me.txtSifra2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra2.Properties.MaxLength = 31
        Me.txtSifra2.Size = New System.Drawing.Size(185, 22)
        Me.txtSifra2.TabIndex = 1
        '
        'lbnSifra2
        '
        Me.lbnSifra2.Location = New System.Drawing.Point(391, 60)
        Me.lbnSifra2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnSifra2.Name = "lbnSifra2"
        Me.lbnSifra2.Size = New System.Drawing.Size(51, 16)
        Me.lbnSifra2.TabIndex = 2
        Me.lbnSifra2.Text = "lbnSifra2"
        '
        'ceAktivno
        '
        Me.ceAktivno.EnterMoveNextControl = True
        Me.ceAktivno.Location = New System.Drawing.Point(180, 229)
        Me.ceAktivno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(414, 24)
        Me.ceAktivno.TabIndex = 7
        '
        'ceKolicina2
        '
        Me.ceKolicina2.EnterMoveNextControl = True
        Me.ceKolicina2.Location = New System.Drawing.Point(182, 112)
        Me.ceKolicina2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceKolicina2.MenuManager = Me.BarManager1
        Me.ceKolicina2.Name = "ceKolicina2"
        Me.ceKolicina2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina2.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina2.Properties.Mask.EditMask = "n2"
        Me.ceKolicina2.Properties.Precision = 2
        Me.ceKolicina2.Size = New System.Drawing.Size(185, 22)
        Me.ceKolicina2.TabIndex = 4
        '
        'lblKolicina2
        '
        Me.lblKolicina2.Location = New System.Drawing.Point(33, 116)
        Me.lblKolicina2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKolicina2.Name = "lblKolicina2"
        Me.lblKolicina2.Size = New System.Drawing.Size(63, 16)
        Me.lblKolicina2.TabIndex = 3
        Me.lblKolicina2.Text = "lblKolicina2"
        '
        'lblSifra2
        '
        Me.lblSifra2.Location = New System.Drawing.Point(33, 60)
        Me.lblSifra2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSifra2.Name = "lblSifra2"
        Me.lblSifra2.Size = New System.Drawing.Size(47, 16)
        Me.lblSifra2.TabIndex = 0
        Me.lblSifra2.Text = "lblSifra2"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(955, 4)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(75, 79)
        Me.PictureEdit1.TabIndex = 56
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(910, 635)
        Me.btnOtkaziZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(120, 39)
        Me.btnOtkaziZag.TabIndex = 10
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(783, 635)
        Me.btnSnimiZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(120, 39)
        Me.btnSnimiZag.TabIndex = 9
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'NormativiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1101, 713)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("NormativiForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 570)
        Me.Name = "NormativiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NormativiForm"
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
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.ceKolicinaPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcVrstaTroska, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcVrstaTroska.ResumeLayout(False)
        CType(Me.rgVrstaTroska.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.ceZakljucaj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mruTipNormativa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
