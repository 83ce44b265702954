<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VauceriForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VauceriForm))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportSerijskihBrojeva = New DevExpress.XtraBars.BarButtonItem()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_IZDAVACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_VRIJEDIOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_VRIJEDIDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_VRIJEDNOST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_SKLADISTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVZ_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS_SERBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.cboTip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GCSklad = New DevExpress.XtraGrid.GridControl()
        Me.GViewSklad = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.deVrijediDo = New DevExpress.XtraEditors.DateEdit()
        Me.lblVrijediDo = New DevExpress.XtraEditors.LabelControl()
        Me.deVrijediOd = New DevExpress.XtraEditors.DateEdit()
        Me.lblVrijediOd = New DevExpress.XtraEditors.LabelControl()
        Me.lbnIzdavac = New DevExpress.XtraEditors.LabelControl()
        Me.txtIzdavac = New DevExpress.XtraEditors.TextEdit()
        Me.lblIzdavac = New DevExpress.XtraEditors.LabelControl()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.ceVrijednost = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVrijednost = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnSnimiSta = New DevExpress.XtraEditors.SimpleButton()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerBr = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerBr = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewSklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIzdavac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVrijednost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgled, Me.btnDefaultIzgled, Me.btnImportSerijskihBrojeva})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1073, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 619)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1073, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 619)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1073, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 619)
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
        'btnImportSerijskihBrojeva
        '
        Me.btnImportSerijskihBrojeva.Caption = "btnImportSerijskihBrojeva"
        Me.btnImportSerijskihBrojeva.Id = 2
        Me.btnImportSerijskihBrojeva.ImageOptions.Image = CType(resources.GetObject("btnImportSerijskihBrojeva.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportSerijskihBrojeva.Name = "btnImportSerijskihBrojeva"
        '
        'SCC
        '
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(0, 0)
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
        Me.SCC.Size = New System.Drawing.Size(822, 567)
        Me.SCC.SplitterPosition = 213
        Me.SCC.TabIndex = 4
        Me.SCC.Text = "SplitContainerControl1"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(597, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 13
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(706, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 14
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.Location = New System.Drawing.Point(0, 54)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(816, 159)
        Me.GCZag.TabIndex = 3
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVZ_ID, Me.colVZ_NAZIV, Me.colPartner, Me.colVZ_IZDAVACID, Me.colVZ_VRIJEDIOD, Me.colVZ_VRIJEDIDO, Me.colVZ_VRIJEDNOST, Me.colVZ_SKLADISTA, Me.colVZ_TIP})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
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
        '
        'colVZ_ID
        '
        Me.colVZ_ID.Caption = "ID"
        Me.colVZ_ID.FieldName = "VZ_ID"
        Me.colVZ_ID.Name = "colVZ_ID"
        Me.colVZ_ID.OptionsColumn.AllowEdit = False
        Me.colVZ_ID.OptionsColumn.AllowFocus = False
        Me.colVZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colVZ_NAZIV
        '
        Me.colVZ_NAZIV.FieldName = "VZ_NAZIV"
        Me.colVZ_NAZIV.Name = "colVZ_NAZIV"
        Me.colVZ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colVZ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colVZ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVZ_NAZIV.Visible = True
        Me.colVZ_NAZIV.VisibleIndex = 0
        Me.colVZ_NAZIV.Width = 174
        '
        'colPartner
        '
        Me.colPartner.FieldName = "Partner"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowEdit = False
        Me.colPartner.OptionsColumn.AllowFocus = False
        Me.colPartner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 1
        Me.colPartner.Width = 206
        '
        'colVZ_IZDAVACID
        '
        Me.colVZ_IZDAVACID.FieldName = "VZ_IZDAVACID"
        Me.colVZ_IZDAVACID.Name = "colVZ_IZDAVACID"
        Me.colVZ_IZDAVACID.OptionsColumn.AllowEdit = False
        Me.colVZ_IZDAVACID.OptionsColumn.AllowFocus = False
        Me.colVZ_IZDAVACID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVZ_IZDAVACID.Width = 90
        '
        'colVZ_VRIJEDIOD
        '
        Me.colVZ_VRIJEDIOD.DisplayFormat.FormatString = "d"
        Me.colVZ_VRIJEDIOD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colVZ_VRIJEDIOD.FieldName = "VZ_VRIJEDIOD"
        Me.colVZ_VRIJEDIOD.Name = "colVZ_VRIJEDIOD"
        Me.colVZ_VRIJEDIOD.OptionsColumn.AllowEdit = False
        Me.colVZ_VRIJEDIOD.OptionsColumn.AllowFocus = False
        Me.colVZ_VRIJEDIOD.OptionsColumn.ShowInCustomizationForm = False
        Me.colVZ_VRIJEDIOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Between
        Me.colVZ_VRIJEDIOD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colVZ_VRIJEDIOD.Visible = True
        Me.colVZ_VRIJEDIOD.VisibleIndex = 2
        Me.colVZ_VRIJEDIOD.Width = 95
        '
        'colVZ_VRIJEDIDO
        '
        Me.colVZ_VRIJEDIDO.DisplayFormat.FormatString = "d"
        Me.colVZ_VRIJEDIDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colVZ_VRIJEDIDO.FieldName = "VZ_VRIJEDIDO"
        Me.colVZ_VRIJEDIDO.Name = "colVZ_VRIJEDIDO"
        Me.colVZ_VRIJEDIDO.OptionsColumn.AllowEdit = False
        Me.colVZ_VRIJEDIDO.OptionsColumn.AllowFocus = False
        Me.colVZ_VRIJEDIDO.OptionsColumn.ShowInCustomizationForm = False
        Me.colVZ_VRIJEDIDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Between
        Me.colVZ_VRIJEDIDO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colVZ_VRIJEDIDO.Visible = True
        Me.colVZ_VRIJEDIDO.VisibleIndex = 3
        Me.colVZ_VRIJEDIDO.Width = 93
        '
        'colVZ_VRIJEDNOST
        '
        Me.colVZ_VRIJEDNOST.DisplayFormat.FormatString = "n2"
        Me.colVZ_VRIJEDNOST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVZ_VRIJEDNOST.FieldName = "VZ_VRIJEDNOST"
        Me.colVZ_VRIJEDNOST.Name = "colVZ_VRIJEDNOST"
        Me.colVZ_VRIJEDNOST.OptionsColumn.AllowEdit = False
        Me.colVZ_VRIJEDNOST.OptionsColumn.AllowFocus = False
        Me.colVZ_VRIJEDNOST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVZ_VRIJEDNOST.Visible = True
        Me.colVZ_VRIJEDNOST.VisibleIndex = 4
        Me.colVZ_VRIJEDNOST.Width = 103
        '
        'colVZ_SKLADISTA
        '
        Me.colVZ_SKLADISTA.FieldName = "VZ_SKLADISTA"
        Me.colVZ_SKLADISTA.Name = "colVZ_SKLADISTA"
        Me.colVZ_SKLADISTA.OptionsColumn.AllowEdit = False
        Me.colVZ_SKLADISTA.OptionsColumn.AllowFocus = False
        Me.colVZ_SKLADISTA.OptionsColumn.ShowInCustomizationForm = False
        Me.colVZ_SKLADISTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVZ_SKLADISTA.Visible = True
        Me.colVZ_SKLADISTA.VisibleIndex = 5
        Me.colVZ_SKLADISTA.Width = 124
        '
        'colVZ_TIP
        '
        Me.colVZ_TIP.FieldName = "VZ_TIP"
        Me.colVZ_TIP.Name = "colVZ_TIP"
        Me.colVZ_TIP.OptionsColumn.AllowEdit = False
        Me.colVZ_TIP.OptionsColumn.AllowFocus = False
        Me.colVZ_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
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
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(814, 294)
        Me.GCSta.TabIndex = 5
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVS_ID, Me.colVS_SERBR, Me.colVS_KOLICINA})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsMenu.EnableFooterMenu = False
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colVS_ID
        '
        Me.colVS_ID.FieldName = "VS_ID"
        Me.colVS_ID.Name = "colVS_ID"
        Me.colVS_ID.OptionsColumn.AllowEdit = False
        Me.colVS_ID.OptionsColumn.AllowFocus = False
        Me.colVS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colVS_SERBR
        '
        Me.colVS_SERBR.FieldName = "VS_SERBR"
        Me.colVS_SERBR.Name = "colVS_SERBR"
        Me.colVS_SERBR.OptionsColumn.AllowEdit = False
        Me.colVS_SERBR.OptionsColumn.AllowFocus = False
        Me.colVS_SERBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVS_SERBR.Visible = True
        Me.colVS_SERBR.VisibleIndex = 0
        Me.colVS_SERBR.Width = 566
        '
        'colVS_KOLICINA
        '
        Me.colVS_KOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_KOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colVS_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVS_KOLICINA.FieldName = "VS_KOLICINA"
        Me.colVS_KOLICINA.Name = "colVS_KOLICINA"
        Me.colVS_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colVS_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colVS_KOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVS_KOLICINA.Visible = True
        Me.colVS_KOLICINA.VisibleIndex = 1
        Me.colVS_KOLICINA.Width = 227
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
        Me.pnlDole.Location = New System.Drawing.Point(0, 294)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(814, 42)
        Me.pnlDole.TabIndex = 4
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(118, 6)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(225, 6)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportSerijskihBrojeva, True)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 6)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(595, 6)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(704, 6)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.cboTip)
        Me.pnlZag.Controls.Add(Me.GCSklad)
        Me.pnlZag.Controls.Add(Me.deVrijediDo)
        Me.pnlZag.Controls.Add(Me.lblVrijediDo)
        Me.pnlZag.Controls.Add(Me.deVrijediOd)
        Me.pnlZag.Controls.Add(Me.lblVrijediOd)
        Me.pnlZag.Controls.Add(Me.lbnIzdavac)
        Me.pnlZag.Controls.Add(Me.txtIzdavac)
        Me.pnlZag.Controls.Add(Me.lblIzdavac)
        Me.pnlZag.Controls.Add(Me.lblTip)
        Me.pnlZag.Controls.Add(Me.txtNaziv)
        Me.pnlZag.Controls.Add(Me.ceVrijednost)
        Me.pnlZag.Controls.Add(Me.lblVrijednost)
        Me.pnlZag.Controls.Add(Me.lblNaziv)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(928, 31)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(891, 557)
        Me.pnlZag.TabIndex = 63
        Me.pnlZag.Visible = False
        '
        'cboTip
        '
        Me.cboTip.EnterMoveNextControl = True
        Me.cboTip.Location = New System.Drawing.Point(156, 176)
        Me.cboTip.Name = "cboTip"
        Me.cboTip.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTip.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTip.Properties.ImmediatePopup = True
        Me.cboTip.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTip.Size = New System.Drawing.Size(159, 20)
        Me.cboTip.TabIndex = 12
        '
        'GCSklad
        '
        Me.GCSklad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCSklad.Location = New System.Drawing.Point(28, 202)
        Me.GCSklad.MainView = Me.GViewSklad
        Me.GCSklad.Name = "GCSklad"
        Me.GCSklad.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GCSklad.Size = New System.Drawing.Size(441, 288)
        Me.GCSklad.TabIndex = 13
        Me.GCSklad.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewSklad})
        '
        'GViewSklad
        '
        Me.GViewSklad.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GViewSklad.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewSklad.GridControl = Me.GCSklad
        Me.GViewSklad.Name = "GViewSklad"
        Me.GViewSklad.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GViewSklad.OptionsFilter.AllowFilterEditor = False
        Me.GViewSklad.OptionsFilter.AllowMRUFilterList = False
        Me.GViewSklad.OptionsMenu.EnableColumnMenu = False
        Me.GViewSklad.OptionsMenu.EnableFooterMenu = False
        Me.GViewSklad.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewSklad.OptionsNavigation.UseTabKey = False
        Me.GViewSklad.OptionsSelection.MultiSelect = True
        Me.GViewSklad.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GViewSklad.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GViewSklad.OptionsView.ShowGroupPanel = False
        Me.GViewSklad.OptionsView.ShowIndicator = False
        Me.GViewSklad.OptionsView.ShowViewCaption = True
        Me.GViewSklad.ViewCaption = "mirko"
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsColumn.ReadOnly = True
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 1
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSKL_NAZIV.OptionsColumn.ReadOnly = True
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 2
        Me.colSKL_NAZIV.Width = 381
        '
        'colvrsta_skladista
        '
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Check"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'deVrijediDo
        '
        Me.deVrijediDo.EditValue = Nothing
        Me.deVrijediDo.EnterMoveNextControl = True
        Me.deVrijediDo.Location = New System.Drawing.Point(156, 124)
        Me.deVrijediDo.MenuManager = Me.BarManager1
        Me.deVrijediDo.Name = "deVrijediDo"
        Me.deVrijediDo.Properties.Appearance.Options.UseTextOptions = True
        Me.deVrijediDo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deVrijediDo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deVrijediDo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deVrijediDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deVrijediDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deVrijediDo.Properties.Mask.EditMask = ""
        Me.deVrijediDo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deVrijediDo.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deVrijediDo.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 35, 0)
        Me.deVrijediDo.Size = New System.Drawing.Size(159, 20)
        Me.deVrijediDo.TabIndex = 8
        '
        'lblVrijediDo
        '
        Me.lblVrijediDo.Location = New System.Drawing.Point(28, 127)
        Me.lblVrijediDo.Name = "lblVrijediDo"
        Me.lblVrijediDo.Size = New System.Drawing.Size(52, 13)
        Me.lblVrijediDo.TabIndex = 7
        Me.lblVrijediDo.Text = "lblVrijediDo"
        '
        'deVrijediOd
        '
        Me.deVrijediOd.EditValue = Nothing
        Me.deVrijediOd.EnterMoveNextControl = True
        Me.deVrijediOd.Location = New System.Drawing.Point(156, 98)
        Me.deVrijediOd.MenuManager = Me.BarManager1
        Me.deVrijediOd.Name = "deVrijediOd"
        Me.deVrijediOd.Properties.Appearance.Options.UseTextOptions = True
        Me.deVrijediOd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deVrijediOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deVrijediOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deVrijediOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deVrijediOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deVrijediOd.Properties.Mask.EditMask = ""
        Me.deVrijediOd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deVrijediOd.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deVrijediOd.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 35, 0)
        Me.deVrijediOd.Size = New System.Drawing.Size(159, 20)
        Me.deVrijediOd.TabIndex = 6
        '
        'lblVrijediOd
        '
        Me.lblVrijediOd.Location = New System.Drawing.Point(28, 101)
        Me.lblVrijediOd.Name = "lblVrijediOd"
        Me.lblVrijediOd.Size = New System.Drawing.Size(53, 13)
        Me.lblVrijediOd.TabIndex = 5
        Me.lblVrijediOd.Text = "lblVrijediOd"
        '
        'lbnIzdavac
        '
        Me.lbnIzdavac.Location = New System.Drawing.Point(321, 75)
        Me.lbnIzdavac.Name = "lbnIzdavac"
        Me.lbnIzdavac.Size = New System.Drawing.Size(52, 13)
        Me.lbnIzdavac.TabIndex = 4
        Me.lbnIzdavac.Text = "lbnIzdavac"
        '
        'txtIzdavac
        '
        Me.txtIzdavac.EnterMoveNextControl = True
        Me.txtIzdavac.Location = New System.Drawing.Point(156, 72)
        Me.txtIzdavac.Name = "txtIzdavac"
        Me.txtIzdavac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIzdavac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIzdavac.Properties.MaxLength = 13
        Me.txtIzdavac.Size = New System.Drawing.Size(159, 20)
        Me.txtIzdavac.TabIndex = 3
        '
        'lblIzdavac
        '
        Me.lblIzdavac.Location = New System.Drawing.Point(28, 75)
        Me.lblIzdavac.Name = "lblIzdavac"
        Me.lblIzdavac.Size = New System.Drawing.Size(48, 13)
        Me.lblIzdavac.TabIndex = 2
        Me.lblIzdavac.Text = "lblIzdavac"
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(28, 179)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(24, 13)
        Me.lblTip.TabIndex = 11
        Me.lblTip.Text = "lblTip"
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(156, 46)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 13
        Me.txtNaziv.Size = New System.Drawing.Size(159, 20)
        Me.txtNaziv.TabIndex = 1
        '
        'ceVrijednost
        '
        Me.ceVrijednost.EnterMoveNextControl = True
        Me.ceVrijednost.Location = New System.Drawing.Point(156, 150)
        Me.ceVrijednost.MenuManager = Me.BarManager1
        Me.ceVrijednost.Name = "ceVrijednost"
        Me.ceVrijednost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVrijednost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVrijednost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVrijednost.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVrijednost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednost.Properties.EditFormat.FormatString = "n2"
        Me.ceVrijednost.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednost.Properties.Mask.EditMask = "n2"
        Me.ceVrijednost.Properties.Precision = 2
        Me.ceVrijednost.Size = New System.Drawing.Size(159, 20)
        Me.ceVrijednost.TabIndex = 10
        '
        'lblVrijednost
        '
        Me.lblVrijednost.Location = New System.Drawing.Point(28, 153)
        Me.lblVrijednost.Name = "lblVrijednost"
        Me.lblVrijednost.Size = New System.Drawing.Size(58, 13)
        Me.lblVrijednost.TabIndex = 9
        Me.lblVrijednost.Text = "lblVrijednost"
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(28, 49)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 0
        Me.lblNaziv.Text = "lblNaziv"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(819, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 56
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(780, 516)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 15
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(671, 516)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 14
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(842, 150)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSerBr)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSerBr)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(922, 547)
        Me.pnlSta.SplitterPosition = 228
        Me.pnlSta.TabIndex = 68
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(727, 273)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(90, 32)
        Me.btnSnimiSta.TabIndex = 4
        Me.btnSnimiSta.Text = "btnSnimiSta"
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(57, 125)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtSerBr
        '
        Me.txtSerBr.EnterMoveNextControl = True
        Me.txtSerBr.Location = New System.Drawing.Point(138, 96)
        Me.txtSerBr.Name = "txtSerBr"
        Me.txtSerBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBr.Properties.MaxLength = 13
        Me.txtSerBr.Size = New System.Drawing.Size(141, 20)
        Me.txtSerBr.TabIndex = 1
        '
        'lblSerBr
        '
        Me.lblSerBr.Location = New System.Drawing.Point(56, 99)
        Me.lblSerBr.Name = "lblSerBr"
        Me.lblSerBr.Size = New System.Drawing.Size(36, 13)
        Me.lblSerBr.TabIndex = 0
        Me.lblSerBr.Text = "lblSerBr"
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
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnNaziv.Location = New System.Drawing.Point(3, 10)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Size = New System.Drawing.Size(918, 21)
        Me.lbnNaziv.TabIndex = 16
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(823, 273)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 5
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(139, 122)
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
        Me.ceKolicina.Size = New System.Drawing.Size(142, 20)
        Me.ceKolicina.TabIndex = 3
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'VauceriForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1073, 619)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("VauceriForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(910, 520)
        Me.Name = "VauceriForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VauceriForm"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewSklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIzdavac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVrijednost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SCC As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_IZDAVACID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_VRIJEDIOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_VRIJEDIDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_VRIJEDNOST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_SKLADISTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVZ_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS_SERBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS_KOLICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlDole As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovaStavka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlZag As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceVrijednost As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVrijednost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnOtkaziZag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimiZag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlSta As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOtkaziSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbnIzdavac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIzdavac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIzdavac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deVrijediDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblVrijediDo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deVrijediOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblVrijediOd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCSklad As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewSklad As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cboTip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnImportSerijskihBrojeva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSnimiSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As OpenFileDialog
End Class
