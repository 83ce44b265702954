<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSInventura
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SSInventura))
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.pop_Servisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btn_SnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUcitajOsnovni = New DevExpress.XtraBars.BarButtonItem()
        Me.btlExportXLS = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzPomDok = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.DropDownButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIS_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIS_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIS_RASHOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASHOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pop_Servisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(12, 18)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = CType(2, DevExpress.XtraEditors.Controls.ResizeMode)
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 1
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Location = New System.Drawing.Point(426, 12)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 16
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(208, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 15
        Me.btnPrint.Text = "btnPrint"
        '
        'btnServisi
        '
        Me.btnServisi.DropDownControl = Me.pop_Servisi
        Me.btnServisi.Location = New System.Drawing.Point(317, 12)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 14
        Me.btnServisi.Text = "btnServisi"
        '
        'pop_Servisi
        '
        Me.pop_Servisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btn_SnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUcitajOsnovni), New DevExpress.XtraBars.LinkPersistInfo(Me.btlExportXLS, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzPomDok, True)})
        Me.pop_Servisi.Manager = Me.BarManager1
        Me.pop_Servisi.Name = "pop_Servisi"
        '
        'btn_SnimiIzgled
        '
        Me.btn_SnimiIzgled.Caption = "btn_SnimiIzgled"
        Me.btn_SnimiIzgled.Id = 0
        Me.btn_SnimiIzgled.Name = "btn_SnimiIzgled"
        '
        'btnUcitajOsnovni
        '
        Me.btnUcitajOsnovni.Caption = "btnUcitajOsnovni"
        Me.btnUcitajOsnovni.Id = 1
        Me.btnUcitajOsnovni.Name = "btnUcitajOsnovni"
        '
        'btlExportXLS
        '
        Me.btlExportXLS.Caption = "Export Excel..."
        Me.btlExportXLS.Id = 2
        Me.btlExportXLS.ImageOptions.Image = CType(resources.GetObject("btlExportXLS.ImageOptions.Image"), System.Drawing.Image)
        Me.btlExportXLS.Name = "btlExportXLS"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import Excel..."
        Me.btnImportExcel.Id = 3
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnIzPomDok
        '
        Me.btnIzPomDok.Caption = "btnIzPomDok"
        Me.btnIzPomDok.Id = 4
        Me.btnIzPomDok.Name = "btnIzPomDok"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btn_SnimiIzgled, Me.btnUcitajOsnovni, Me.btlExportXLS, Me.btnImportExcel, Me.btnIzPomDok})
        Me.BarManager1.MaxItemId = 5
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(754, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 521)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(754, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 521)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(754, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 521)
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(535, 12)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 18
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(644, 12)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 17
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.Location = New System.Drawing.Point(12, 50)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(735, 188)
        Me.GCZag.TabIndex = 19
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIZ_ID, Me.colIZ_DOK, Me.colIZ_DATDOK, Me.colIZ_NAPOMENA})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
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
        Me.GVZag.OptionsView.ShowIndicator = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colIZ_ID
        '
        Me.colIZ_ID.Caption = "ID"
        Me.colIZ_ID.FieldName = "IZ_ID"
        Me.colIZ_ID.Name = "colIZ_ID"
        Me.colIZ_ID.OptionsColumn.AllowEdit = False
        Me.colIZ_ID.OptionsColumn.AllowFocus = False
        '
        'colIZ_DOK
        '
        Me.colIZ_DOK.Caption = "DOK"
        Me.colIZ_DOK.FieldName = "IZ_DOK"
        Me.colIZ_DOK.Name = "colIZ_DOK"
        Me.colIZ_DOK.OptionsColumn.AllowEdit = False
        Me.colIZ_DOK.OptionsColumn.AllowFocus = False
        Me.colIZ_DOK.OptionsColumn.FixedWidth = True
        Me.colIZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colIZ_DOK.Visible = True
        Me.colIZ_DOK.VisibleIndex = 0
        Me.colIZ_DOK.Width = 100
        '
        'colIZ_DATDOK
        '
        Me.colIZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colIZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIZ_DATDOK.Caption = "DATDOK"
        Me.colIZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colIZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colIZ_DATDOK.FieldName = "IZ_DATDOK"
        Me.colIZ_DATDOK.Name = "colIZ_DATDOK"
        Me.colIZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colIZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colIZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colIZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIZ_DATDOK.OptionsFilter.FilterPopupMode = CType(4, DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.colIZ_DATDOK.Visible = True
        Me.colIZ_DATDOK.VisibleIndex = 1
        '
        'colIZ_NAPOMENA
        '
        Me.colIZ_NAPOMENA.Caption = "Napomena"
        Me.colIZ_NAPOMENA.FieldName = "IZ_NAPOMENA"
        Me.colIZ_NAPOMENA.Name = "colIZ_NAPOMENA"
        Me.colIZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colIZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colIZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIZ_NAPOMENA.Visible = True
        Me.colIZ_NAPOMENA.VisibleIndex = 2
        Me.colIZ_NAPOMENA.Width = 507
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", CType(0, Object), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", CType(1, Object), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", CType(2, Object), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", CType(3, Object), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", CType(4, Object), 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", CType(5, Object), 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", CType(6, Object), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", CType(7, Object), 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 244)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(735, 227)
        Me.GCSta.TabIndex = 20
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIS_ID, Me.colIS_SIFRA, Me.colSS_NAZIV, Me.colIS_STATUS, Me.colSTATUS, Me.colIS_NAPOMENA, Me.colIS_OBRJED, Me.colIS_RASHOD, Me.colRASHOD})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsSelection.MultiSelect = True
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        Me.GVSta.OptionsView.ShowIndicator = False
        '
        'colIS_ID
        '
        Me.colIS_ID.Caption = "IS_ID"
        Me.colIS_ID.FieldName = "IS_ID"
        Me.colIS_ID.Name = "colIS_ID"
        Me.colIS_ID.OptionsColumn.AllowEdit = False
        Me.colIS_ID.OptionsColumn.AllowFocus = False
        Me.colIS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colIS_SIFRA
        '
        Me.colIS_SIFRA.Caption = "SIFRA"
        Me.colIS_SIFRA.FieldName = "IS_SIFRA"
        Me.colIS_SIFRA.Name = "colIS_SIFRA"
        Me.colIS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colIS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colIS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colIS_SIFRA.Visible = True
        Me.colIS_SIFRA.VisibleIndex = 0
        Me.colIS_SIFRA.Width = 91
        '
        'colSS_NAZIV
        '
        Me.colSS_NAZIV.Caption = "NAZIV"
        Me.colSS_NAZIV.FieldName = "SS_NAZIV"
        Me.colSS_NAZIV.Name = "colSS_NAZIV"
        Me.colSS_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSS_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSS_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSS_NAZIV.Visible = True
        Me.colSS_NAZIV.VisibleIndex = 1
        Me.colSS_NAZIV.Width = 126
        '
        'colIS_STATUS
        '
        Me.colIS_STATUS.Caption = "status"
        Me.colIS_STATUS.FieldName = "IS_STATUS"
        Me.colIS_STATUS.Name = "colIS_STATUS"
        Me.colIS_STATUS.OptionsColumn.AllowEdit = False
        Me.colIS_STATUS.OptionsColumn.AllowFocus = False
        Me.colIS_STATUS.OptionsColumn.FixedWidth = True
        Me.colIS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colIS_STATUS.Width = 50
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "Status"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.OptionsColumn.AllowEdit = False
        Me.colSTATUS.OptionsColumn.AllowFocus = False
        Me.colSTATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSTATUS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 2
        Me.colSTATUS.Width = 123
        '
        'colIS_NAPOMENA
        '
        Me.colIS_NAPOMENA.Caption = "napomena"
        Me.colIS_NAPOMENA.FieldName = "IS_NAPOMENA"
        Me.colIS_NAPOMENA.Name = "colIS_NAPOMENA"
        Me.colIS_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colIS_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colIS_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIS_NAPOMENA.Visible = True
        Me.colIS_NAPOMENA.VisibleIndex = 3
        Me.colIS_NAPOMENA.Width = 182
        '
        'colIS_OBRJED
        '
        Me.colIS_OBRJED.Caption = "obrjed"
        Me.colIS_OBRJED.FieldName = "IS_OBRJED"
        Me.colIS_OBRJED.Name = "colIS_OBRJED"
        Me.colIS_OBRJED.OptionsColumn.AllowEdit = False
        Me.colIS_OBRJED.OptionsColumn.AllowFocus = False
        Me.colIS_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colIS_OBRJED.Visible = True
        Me.colIS_OBRJED.VisibleIndex = 4
        Me.colIS_OBRJED.Width = 90
        '
        'colIS_RASHOD
        '
        Me.colIS_RASHOD.Caption = "rashod"
        Me.colIS_RASHOD.FieldName = "IS_RASHOD"
        Me.colIS_RASHOD.Name = "colIS_RASHOD"
        Me.colIS_RASHOD.OptionsColumn.AllowEdit = False
        Me.colIS_RASHOD.OptionsColumn.AllowFocus = False
        Me.colIS_RASHOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colIS_RASHOD.Width = 86
        '
        'colRASHOD
        '
        Me.colRASHOD.Caption = "rashod"
        Me.colRASHOD.FieldName = "RASHOD"
        Me.colRASHOD.Name = "colRASHOD"
        Me.colRASHOD.OptionsColumn.AllowEdit = False
        Me.colRASHOD.OptionsColumn.AllowFocus = False
        Me.colRASHOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRASHOD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRASHOD.Visible = True
        Me.colRASHOD.VisibleIndex = 5
        Me.colRASHOD.Width = 121
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 477)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 21
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(535, 477)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 23
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(644, 477)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 22
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'SSInventura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(754, 521)
        Me.Controls.Add(Me.cboGodina)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.GCZag)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(756, 553)
        Me.Name = "SSInventura"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSInventura"
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pop_Servisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnIzmjeniZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colIZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIS_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIS_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIS_RASHOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovaStavka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pop_Servisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btn_SnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUcitajOsnovni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btlExportXLS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRASHOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzPomDok As DevExpress.XtraBars.BarButtonItem
End Class
