<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureNPForm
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
        Me.GCCTree = New DevExpress.XtraGrid.GridControl()
        Me.GViewTree = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.collGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbSviNalozi = New DevExpress.XtraEditors.CheckEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSklad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRacun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUplate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZagID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbSviRacuni = New DevExpress.XtraEditors.CheckEdit()
        Me.GCNacinPlacanja = New DevExpress.XtraGrid.GridControl()
        Me.GVNacinPlacanja = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNP_RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNacinPlacanja = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colNP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_UPLATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepIznosUplate = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSviNalozi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSviRacuni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCCTree
        '
        Me.GCCTree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCCTree.Location = New System.Drawing.Point(12, 12)
        Me.GCCTree.MainView = Me.GViewTree
        Me.GCCTree.Name = "GCCTree"
        Me.GCCTree.Size = New System.Drawing.Size(190, 452)
        Me.GCCTree.TabIndex = 9
        Me.GCCTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewTree})
        '
        'GViewTree
        '
        Me.GViewTree.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.collGKM_VN, Me.collGKM_NALOG, Me.collGKM_DATNALOG})
        Me.GViewTree.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewTree.GridControl = Me.GCCTree
        Me.GViewTree.Name = "GViewTree"
        Me.GViewTree.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GViewTree.OptionsMenu.EnableColumnMenu = False
        Me.GViewTree.OptionsMenu.EnableFooterMenu = False
        Me.GViewTree.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewTree.OptionsSelection.MultiSelect = True
        Me.GViewTree.OptionsView.ShowAutoFilterRow = True
        Me.GViewTree.OptionsView.ShowGroupPanel = False
        Me.GViewTree.OptionsView.ShowIndicator = False
        '
        'collGKM_VN
        '
        Me.collGKM_VN.Caption = "vn"
        Me.collGKM_VN.FieldName = "RMZ_VN"
        Me.collGKM_VN.Name = "collGKM_VN"
        Me.collGKM_VN.OptionsColumn.AllowEdit = False
        Me.collGKM_VN.OptionsColumn.AllowFocus = False
        Me.collGKM_VN.OptionsColumn.FixedWidth = True
        Me.collGKM_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.collGKM_VN.Visible = True
        Me.collGKM_VN.VisibleIndex = 0
        Me.collGKM_VN.Width = 40
        '
        'collGKM_NALOG
        '
        Me.collGKM_NALOG.Caption = "nalog"
        Me.collGKM_NALOG.FieldName = "RMZ_NALOG"
        Me.collGKM_NALOG.Name = "collGKM_NALOG"
        Me.collGKM_NALOG.OptionsColumn.AllowEdit = False
        Me.collGKM_NALOG.OptionsColumn.AllowFocus = False
        Me.collGKM_NALOG.OptionsColumn.FixedWidth = True
        Me.collGKM_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.collGKM_NALOG.Visible = True
        Me.collGKM_NALOG.VisibleIndex = 1
        Me.collGKM_NALOG.Width = 50
        '
        'collGKM_DATNALOG
        '
        Me.collGKM_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.collGKM_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collGKM_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.collGKM_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collGKM_DATNALOG.Caption = "datum"
        Me.collGKM_DATNALOG.DisplayFormat.FormatString = "d"
        Me.collGKM_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.collGKM_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.collGKM_DATNALOG.Name = "collGKM_DATNALOG"
        Me.collGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.collGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.collGKM_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.collGKM_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.collGKM_DATNALOG.Visible = True
        Me.collGKM_DATNALOG.VisibleIndex = 2
        Me.collGKM_DATNALOG.Width = 96
        '
        'cbSviNalozi
        '
        Me.cbSviNalozi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbSviNalozi.Location = New System.Drawing.Point(8, 470)
        Me.cbSviNalozi.Name = "cbSviNalozi"
        Me.cbSviNalozi.Properties.Caption = "cbSviNalozi"
        Me.cbSviNalozi.Size = New System.Drawing.Size(190, 19)
        Me.cbSviNalozi.TabIndex = 12
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(10, 498)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSave.Location = New System.Drawing.Point(849, 479)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 51)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "snimi"
        Me.btnSave.Visible = False
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnKnjizi.Appearance.Options.UseFont = True
        Me.btnKnjizi.Appearance.Options.UseTextOptions = True
        Me.btnKnjizi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKnjizi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKnjizi.Location = New System.Drawing.Point(951, 479)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 51)
        Me.btnKnjizi.TabIndex = 14
        Me.btnKnjizi.Text = "knjizi"
        Me.btnKnjizi.Visible = False
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(209, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(838, 248)
        Me.GControl.TabIndex = 15
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSklad, Me.colDok, Me.colDatDok, Me.colPartner, Me.colRacun, Me.colUplate, Me.colZagID})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSklad, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSklad
        '
        Me.colSklad.Caption = "Sklad"
        Me.colSklad.FieldName = "RMZ_SKLADISTE"
        Me.colSklad.Name = "colSklad"
        Me.colSklad.OptionsColumn.AllowEdit = False
        Me.colSklad.OptionsColumn.AllowFocus = False
        Me.colSklad.OptionsColumn.FixedWidth = True
        Me.colSklad.Visible = True
        Me.colSklad.VisibleIndex = 0
        Me.colSklad.Width = 40
        '
        'colDok
        '
        Me.colDok.Caption = "dok"
        Me.colDok.FieldName = "RMZ_DOK"
        Me.colDok.Name = "colDok"
        Me.colDok.OptionsColumn.AllowEdit = False
        Me.colDok.OptionsColumn.AllowFocus = False
        Me.colDok.Visible = True
        Me.colDok.VisibleIndex = 1
        Me.colDok.Width = 42
        '
        'colDatDok
        '
        Me.colDatDok.Caption = "dat dok"
        Me.colDatDok.FieldName = "RMZ_DATDOK"
        Me.colDatDok.Name = "colDatDok"
        Me.colDatDok.OptionsColumn.AllowEdit = False
        Me.colDatDok.OptionsColumn.AllowFocus = False
        Me.colDatDok.Visible = True
        Me.colDatDok.VisibleIndex = 2
        Me.colDatDok.Width = 42
        '
        'colPartner
        '
        Me.colPartner.Caption = "partner"
        Me.colPartner.FieldName = "RMZ_PARTNER"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowEdit = False
        Me.colPartner.OptionsColumn.AllowFocus = False
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 3
        Me.colPartner.Width = 42
        '
        'colRacun
        '
        Me.colRacun.AppearanceHeader.Options.UseTextOptions = True
        Me.colRacun.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRacun.Caption = "racun"
        Me.colRacun.DisplayFormat.FormatString = "n2"
        Me.colRacun.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRacun.FieldName = "Racun"
        Me.colRacun.Name = "colRacun"
        Me.colRacun.OptionsColumn.AllowEdit = False
        Me.colRacun.OptionsColumn.AllowFocus = False
        Me.colRacun.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Racun", "{0:n2}")})
        Me.colRacun.Visible = True
        Me.colRacun.VisibleIndex = 4
        Me.colRacun.Width = 47
        '
        'colUplate
        '
        Me.colUplate.AppearanceHeader.Options.UseTextOptions = True
        Me.colUplate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUplate.Caption = "uplata"
        Me.colUplate.DisplayFormat.FormatString = "n2"
        Me.colUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUplate.FieldName = "Uplate"
        Me.colUplate.Name = "colUplate"
        Me.colUplate.OptionsColumn.AllowEdit = False
        Me.colUplate.OptionsColumn.AllowFocus = False
        Me.colUplate.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Uplate", "{0:n2}")})
        Me.colUplate.Visible = True
        Me.colUplate.VisibleIndex = 5
        Me.colUplate.Width = 47
        '
        'colZagID
        '
        Me.colZagID.Caption = "zagid"
        Me.colZagID.FieldName = "RMZ_ID"
        Me.colZagID.Name = "colZagID"
        '
        'cbSviRacuni
        '
        Me.cbSviRacuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbSviRacuni.Location = New System.Drawing.Point(204, 470)
        Me.cbSviRacuni.Name = "cbSviRacuni"
        Me.cbSviRacuni.Properties.Caption = "cbSviRacuni"
        Me.cbSviRacuni.Size = New System.Drawing.Size(179, 19)
        Me.cbSviRacuni.TabIndex = 16
        '
        'GCNacinPlacanja
        '
        Me.GCNacinPlacanja.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNacinPlacanja.Location = New System.Drawing.Point(209, 266)
        Me.GCNacinPlacanja.MainView = Me.GVNacinPlacanja
        Me.GCNacinPlacanja.Name = "GCNacinPlacanja"
        Me.GCNacinPlacanja.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepNacinPlacanja, Me.RepIznosUplate})
        Me.GCNacinPlacanja.Size = New System.Drawing.Size(838, 198)
        Me.GCNacinPlacanja.TabIndex = 40
        Me.GCNacinPlacanja.TabStop = False
        Me.GCNacinPlacanja.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNacinPlacanja})
        '
        'GVNacinPlacanja
        '
        Me.GVNacinPlacanja.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNP_RMZ_ID, Me.colNP_ID, Me.colNP_NAZIV, Me.colRMZ_UPLATA})
        Me.GVNacinPlacanja.GridControl = Me.GCNacinPlacanja
        Me.GVNacinPlacanja.Name = "GVNacinPlacanja"
        Me.GVNacinPlacanja.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVNacinPlacanja.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsCustomization.AllowFilter = False
        Me.GVNacinPlacanja.OptionsCustomization.AllowGroup = False
        Me.GVNacinPlacanja.OptionsNavigation.AutoFocusNewRow = True
        Me.GVNacinPlacanja.OptionsNavigation.UseTabKey = False
        Me.GVNacinPlacanja.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVNacinPlacanja.OptionsView.ShowFooter = True
        Me.GVNacinPlacanja.OptionsView.ShowGroupPanel = False
        Me.GVNacinPlacanja.ViewCaption = "mehaga"
        '
        'colNP_RMZ_ID
        '
        Me.colNP_RMZ_ID.FieldName = "NP_RMZ_ID"
        Me.colNP_RMZ_ID.Name = "colNP_RMZ_ID"
        Me.colNP_RMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colNP_ID
        '
        Me.colNP_ID.Caption = "NP_ID"
        Me.colNP_ID.ColumnEdit = Me.RepNacinPlacanja
        Me.colNP_ID.FieldName = "NP_ID"
        Me.colNP_ID.Name = "colNP_ID"
        Me.colNP_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNP_ID.Visible = True
        Me.colNP_ID.VisibleIndex = 0
        '
        'RepNacinPlacanja
        '
        Me.RepNacinPlacanja.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepNacinPlacanja.AppearanceFocused.Options.UseBackColor = True
        Me.RepNacinPlacanja.AutoHeight = False
        Me.RepNacinPlacanja.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNacinPlacanja.ImmediatePopup = True
        Me.RepNacinPlacanja.Name = "RepNacinPlacanja"
        Me.RepNacinPlacanja.NullText = ""
        Me.RepNacinPlacanja.ShowFooter = False
        Me.RepNacinPlacanja.ShowHeader = False
        '
        'colNP_NAZIV
        '
        Me.colNP_NAZIV.Caption = "NP_NAZIV"
        Me.colNP_NAZIV.ColumnEdit = Me.RepNacinPlacanja
        Me.colNP_NAZIV.FieldName = "NP_NAZIV"
        Me.colNP_NAZIV.Name = "colNP_NAZIV"
        '
        'colRMZ_UPLATA
        '
        Me.colRMZ_UPLATA.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_UPLATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_UPLATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_UPLATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_UPLATA.Caption = "RMZ_UPLATA"
        Me.colRMZ_UPLATA.ColumnEdit = Me.RepIznosUplate
        Me.colRMZ_UPLATA.DisplayFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.FieldName = "RMZ_UPLATA"
        Me.colRMZ_UPLATA.Name = "colRMZ_UPLATA"
        Me.colRMZ_UPLATA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMZ_UPLATA", "{0:n2}")})
        Me.colRMZ_UPLATA.Visible = True
        Me.colRMZ_UPLATA.VisibleIndex = 1
        '
        'RepIznosUplate
        '
        Me.RepIznosUplate.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepIznosUplate.AppearanceFocused.Options.UseBackColor = True
        Me.RepIznosUplate.AutoHeight = False
        Me.RepIznosUplate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepIznosUplate.DisplayFormat.FormatString = "n2"
        Me.RepIznosUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.EditFormat.FormatString = "n2"
        Me.RepIznosUplate.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.Mask.EditMask = "n2"
        Me.RepIznosUplate.Name = "RepIznosUplate"
        '
        'FaktureNPForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1059, 542)
        Me.Controls.Add(Me.GCNacinPlacanja)
        Me.Controls.Add(Me.cbSviRacuni)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.cbSviNalozi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCCTree)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(980, 540)
        Me.Name = "FaktureNPForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureNPForm"
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSviNalozi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSviRacuni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCCTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewTree As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents collGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbSviNalozi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSklad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRacun As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUplate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZagID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbSviRacuni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCNacinPlacanja As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVNacinPlacanja As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNP_RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepNacinPlacanja As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colNP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_UPLATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepIznosUplate As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
End Class
