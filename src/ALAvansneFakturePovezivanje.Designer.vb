<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALAvansneFakturePovezivanje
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ALAvansneFakturePovezivanje))
        Me.GCStornePovezane = New DevExpress.XtraGrid.GridControl()
        Me.GVStornePovezane = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col2RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2P_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCAvansne = New DevExpress.XtraGrid.GridControl()
        Me.GVAvansne = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col1RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1RMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1RMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1P_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOVEZANA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1RMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCStorneNepovezane = New DevExpress.XtraGrid.GridControl()
        Me.GVStorneNepovezane = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col3RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col3RMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col3RMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col3P_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col3IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col3RMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCStornePovezane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVStornePovezane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCAvansne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVAvansne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStorneNepovezane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVStorneNepovezane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCStornePovezane
        '
        Me.GCStornePovezane.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStornePovezane.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCStornePovezane.Location = New System.Drawing.Point(11, 192)
        Me.GCStornePovezane.MainView = Me.GVStornePovezane
        Me.GCStornePovezane.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCStornePovezane.Name = "GCStornePovezane"
        Me.GCStornePovezane.Size = New System.Drawing.Size(724, 145)
        Me.GCStornePovezane.TabIndex = 6
        Me.GCStornePovezane.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVStornePovezane})
        '
        'GVStornePovezane
        '
        Me.GVStornePovezane.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col2RMZ_ID, Me.col2RMZ_DOK, Me.col2RMZ_DATDOK, Me.col2P_NAZIV, Me.col2IZNOS, Me.col2RMZ_OTAC_ID})
        Me.GVStornePovezane.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVStornePovezane.GridControl = Me.GCStornePovezane
        Me.GVStornePovezane.Name = "GVStornePovezane"
        Me.GVStornePovezane.OptionsLayout.StoreAllOptions = True
        Me.GVStornePovezane.OptionsLayout.StoreAppearance = True
        Me.GVStornePovezane.OptionsNavigation.UseTabKey = False
        Me.GVStornePovezane.OptionsView.ShowGroupPanel = False
        Me.GVStornePovezane.OptionsView.ShowIndicator = False
        Me.GVStornePovezane.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col2RMZ_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'col2RMZ_ID
        '
        Me.col2RMZ_ID.Caption = "id"
        Me.col2RMZ_ID.FieldName = "RMZ_ID"
        Me.col2RMZ_ID.Name = "col2RMZ_ID"
        Me.col2RMZ_ID.OptionsColumn.AllowEdit = False
        Me.col2RMZ_ID.OptionsColumn.AllowFocus = False
        Me.col2RMZ_ID.OptionsColumn.FixedWidth = True
        Me.col2RMZ_ID.Width = 40
        '
        'col2RMZ_DOK
        '
        Me.col2RMZ_DOK.Caption = "dok"
        Me.col2RMZ_DOK.FieldName = "RMZ_DOK"
        Me.col2RMZ_DOK.Name = "col2RMZ_DOK"
        Me.col2RMZ_DOK.OptionsColumn.AllowEdit = False
        Me.col2RMZ_DOK.OptionsColumn.AllowFocus = False
        Me.col2RMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col2RMZ_DOK.Visible = True
        Me.col2RMZ_DOK.VisibleIndex = 0
        Me.col2RMZ_DOK.Width = 83
        '
        'col2RMZ_DATDOK
        '
        Me.col2RMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.col2RMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col2RMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.col2RMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col2RMZ_DATDOK.Caption = "datdok"
        Me.col2RMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.col2RMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.col2RMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.col2RMZ_DATDOK.Name = "col2RMZ_DATDOK"
        Me.col2RMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.col2RMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.col2RMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col2RMZ_DATDOK.Visible = True
        Me.col2RMZ_DATDOK.VisibleIndex = 1
        Me.col2RMZ_DATDOK.Width = 58
        '
        'col2P_NAZIV
        '
        Me.col2P_NAZIV.Caption = "partner"
        Me.col2P_NAZIV.FieldName = "RMZ_PARTNER"
        Me.col2P_NAZIV.Name = "col2P_NAZIV"
        Me.col2P_NAZIV.OptionsColumn.AllowEdit = False
        Me.col2P_NAZIV.OptionsColumn.AllowFocus = False
        Me.col2P_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.col2P_NAZIV.Visible = True
        Me.col2P_NAZIV.VisibleIndex = 2
        Me.col2P_NAZIV.Width = 120
        '
        'col2IZNOS
        '
        Me.col2IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.col2IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.col2IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2IZNOS.Caption = "iznos"
        Me.col2IZNOS.DisplayFormat.FormatString = "n2"
        Me.col2IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2IZNOS.FieldName = "IZNOS"
        Me.col2IZNOS.Name = "col2IZNOS"
        Me.col2IZNOS.OptionsColumn.AllowEdit = False
        Me.col2IZNOS.OptionsColumn.AllowFocus = False
        Me.col2IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col2IZNOS.Visible = True
        Me.col2IZNOS.VisibleIndex = 3
        '
        'col2RMZ_OTAC_ID
        '
        Me.col2RMZ_OTAC_ID.Caption = "otac id"
        Me.col2RMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.col2RMZ_OTAC_ID.Name = "col2RMZ_OTAC_ID"
        Me.col2RMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.col2RMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        '
        'GCAvansne
        '
        Me.GCAvansne.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCAvansne.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCAvansne.Location = New System.Drawing.Point(11, 12)
        Me.GCAvansne.MainView = Me.GVAvansne
        Me.GCAvansne.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCAvansne.Name = "GCAvansne"
        Me.GCAvansne.Size = New System.Drawing.Size(724, 174)
        Me.GCAvansne.TabIndex = 5
        Me.GCAvansne.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVAvansne})
        '
        'GVAvansne
        '
        Me.GVAvansne.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col1RMZ_ID, Me.col1RMZ_DOK, Me.col1RMZ_DATDOK, Me.col1P_NAZIV, Me.colPOVEZANA, Me.col1IZNOS, Me.col1RMZ_OTAC_ID})
        Me.GVAvansne.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVAvansne.GridControl = Me.GCAvansne
        Me.GVAvansne.Name = "GVAvansne"
        Me.GVAvansne.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVAvansne.OptionsLayout.StoreAllOptions = True
        Me.GVAvansne.OptionsLayout.StoreAppearance = True
        Me.GVAvansne.OptionsNavigation.UseTabKey = False
        Me.GVAvansne.OptionsView.ShowAutoFilterRow = True
        Me.GVAvansne.OptionsView.ShowFooter = True
        Me.GVAvansne.OptionsView.ShowGroupPanel = False
        Me.GVAvansne.OptionsView.ShowIndicator = False
        Me.GVAvansne.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col1RMZ_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'col1RMZ_ID
        '
        Me.col1RMZ_ID.Caption = "id"
        Me.col1RMZ_ID.FieldName = "RMZ_ID"
        Me.col1RMZ_ID.Name = "col1RMZ_ID"
        Me.col1RMZ_ID.OptionsColumn.AllowEdit = False
        Me.col1RMZ_ID.OptionsColumn.AllowFocus = False
        Me.col1RMZ_ID.OptionsColumn.FixedWidth = True
        Me.col1RMZ_ID.Width = 40
        '
        'col1RMZ_DOK
        '
        Me.col1RMZ_DOK.Caption = "dok"
        Me.col1RMZ_DOK.FieldName = "RMZ_DOK"
        Me.col1RMZ_DOK.Name = "col1RMZ_DOK"
        Me.col1RMZ_DOK.OptionsColumn.AllowEdit = False
        Me.col1RMZ_DOK.OptionsColumn.AllowFocus = False
        Me.col1RMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col1RMZ_DOK.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_DOK", "{0}")})
        Me.col1RMZ_DOK.Visible = True
        Me.col1RMZ_DOK.VisibleIndex = 0
        Me.col1RMZ_DOK.Width = 145
        '
        'col1RMZ_DATDOK
        '
        Me.col1RMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.col1RMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col1RMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.col1RMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col1RMZ_DATDOK.Caption = "datdok"
        Me.col1RMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.col1RMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.col1RMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.col1RMZ_DATDOK.Name = "col1RMZ_DATDOK"
        Me.col1RMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.col1RMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.col1RMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col1RMZ_DATDOK.Visible = True
        Me.col1RMZ_DATDOK.VisibleIndex = 1
        Me.col1RMZ_DATDOK.Width = 101
        '
        'col1P_NAZIV
        '
        Me.col1P_NAZIV.Caption = "partner"
        Me.col1P_NAZIV.FieldName = "P_NAZIV"
        Me.col1P_NAZIV.Name = "col1P_NAZIV"
        Me.col1P_NAZIV.OptionsColumn.AllowEdit = False
        Me.col1P_NAZIV.OptionsColumn.AllowFocus = False
        Me.col1P_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.col1P_NAZIV.Visible = True
        Me.col1P_NAZIV.VisibleIndex = 2
        Me.col1P_NAZIV.Width = 210
        '
        'colPOVEZANA
        '
        Me.colPOVEZANA.Caption = "povezana"
        Me.colPOVEZANA.FieldName = "POVEZANA"
        Me.colPOVEZANA.Name = "colPOVEZANA"
        Me.colPOVEZANA.OptionsColumn.AllowEdit = False
        Me.colPOVEZANA.OptionsColumn.AllowFocus = False
        Me.colPOVEZANA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOVEZANA.Visible = True
        Me.colPOVEZANA.VisibleIndex = 3
        Me.colPOVEZANA.Width = 40
        '
        'col1IZNOS
        '
        Me.col1IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.col1IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col1IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.col1IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col1IZNOS.Caption = "iznos"
        Me.col1IZNOS.DisplayFormat.FormatString = "n2"
        Me.col1IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col1IZNOS.FieldName = "IZNOS"
        Me.col1IZNOS.Name = "col1IZNOS"
        Me.col1IZNOS.OptionsColumn.AllowEdit = False
        Me.col1IZNOS.OptionsColumn.AllowFocus = False
        Me.col1IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col1IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZNOS", "{0:n2}")})
        Me.col1IZNOS.Visible = True
        Me.col1IZNOS.VisibleIndex = 4
        Me.col1IZNOS.Width = 164
        '
        'col1RMZ_OTAC_ID
        '
        Me.col1RMZ_OTAC_ID.Caption = "otac id"
        Me.col1RMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.col1RMZ_OTAC_ID.Name = "col1RMZ_OTAC_ID"
        Me.col1RMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.col1RMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        '
        'GCStorneNepovezane
        '
        Me.GCStorneNepovezane.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStorneNepovezane.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCStorneNepovezane.Location = New System.Drawing.Point(10, 385)
        Me.GCStorneNepovezane.MainView = Me.GVStorneNepovezane
        Me.GCStorneNepovezane.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCStorneNepovezane.Name = "GCStorneNepovezane"
        Me.GCStorneNepovezane.Size = New System.Drawing.Size(724, 179)
        Me.GCStorneNepovezane.TabIndex = 7
        Me.GCStorneNepovezane.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVStorneNepovezane})
        '
        'GVStorneNepovezane
        '
        Me.GVStorneNepovezane.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col3RMZ_ID, Me.col3RMZ_DOK, Me.col3RMZ_DATDOK, Me.col3P_NAZIV, Me.col3IZNOS, Me.col3RMZ_OTAC_ID})
        Me.GVStorneNepovezane.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVStorneNepovezane.GridControl = Me.GCStorneNepovezane
        Me.GVStorneNepovezane.Name = "GVStorneNepovezane"
        Me.GVStorneNepovezane.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVStorneNepovezane.OptionsLayout.StoreAllOptions = True
        Me.GVStorneNepovezane.OptionsLayout.StoreAppearance = True
        Me.GVStorneNepovezane.OptionsNavigation.UseTabKey = False
        Me.GVStorneNepovezane.OptionsView.ShowAutoFilterRow = True
        Me.GVStorneNepovezane.OptionsView.ShowGroupPanel = False
        Me.GVStorneNepovezane.OptionsView.ShowIndicator = False
        Me.GVStorneNepovezane.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col3RMZ_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'col3RMZ_ID
        '
        Me.col3RMZ_ID.Caption = "id"
        Me.col3RMZ_ID.FieldName = "RMZ_ID"
        Me.col3RMZ_ID.Name = "col3RMZ_ID"
        Me.col3RMZ_ID.OptionsColumn.AllowEdit = False
        Me.col3RMZ_ID.OptionsColumn.AllowFocus = False
        Me.col3RMZ_ID.OptionsColumn.FixedWidth = True
        Me.col3RMZ_ID.Width = 40
        '
        'col3RMZ_DOK
        '
        Me.col3RMZ_DOK.Caption = "dok"
        Me.col3RMZ_DOK.FieldName = "RMZ_DOK"
        Me.col3RMZ_DOK.Name = "col3RMZ_DOK"
        Me.col3RMZ_DOK.OptionsColumn.AllowEdit = False
        Me.col3RMZ_DOK.OptionsColumn.AllowFocus = False
        Me.col3RMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col3RMZ_DOK.Visible = True
        Me.col3RMZ_DOK.VisibleIndex = 0
        Me.col3RMZ_DOK.Width = 83
        '
        'col3RMZ_DATDOK
        '
        Me.col3RMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.col3RMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col3RMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.col3RMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col3RMZ_DATDOK.Caption = "datdok"
        Me.col3RMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.col3RMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.col3RMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.col3RMZ_DATDOK.Name = "col3RMZ_DATDOK"
        Me.col3RMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.col3RMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.col3RMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col3RMZ_DATDOK.Visible = True
        Me.col3RMZ_DATDOK.VisibleIndex = 1
        Me.col3RMZ_DATDOK.Width = 58
        '
        'col3P_NAZIV
        '
        Me.col3P_NAZIV.Caption = "partner"
        Me.col3P_NAZIV.FieldName = "P_NAZIV"
        Me.col3P_NAZIV.Name = "col3P_NAZIV"
        Me.col3P_NAZIV.OptionsColumn.AllowEdit = False
        Me.col3P_NAZIV.OptionsColumn.AllowFocus = False
        Me.col3P_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.col3P_NAZIV.Visible = True
        Me.col3P_NAZIV.VisibleIndex = 2
        Me.col3P_NAZIV.Width = 120
        '
        'col3IZNOS
        '
        Me.col3IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.col3IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col3IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.col3IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col3IZNOS.Caption = "iznos"
        Me.col3IZNOS.DisplayFormat.FormatString = "n2"
        Me.col3IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col3IZNOS.FieldName = "IZNOS"
        Me.col3IZNOS.Name = "col3IZNOS"
        Me.col3IZNOS.OptionsColumn.AllowEdit = False
        Me.col3IZNOS.OptionsColumn.AllowFocus = False
        Me.col3IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col3IZNOS.Visible = True
        Me.col3IZNOS.VisibleIndex = 3
        '
        'col3RMZ_OTAC_ID
        '
        Me.col3RMZ_OTAC_ID.Caption = "otac id"
        Me.col3RMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.col3RMZ_OTAC_ID.Name = "col3RMZ_OTAC_ID"
        Me.col3RMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.col3RMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.col3RMZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnDown
        '
        Me.btnDown.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDown.ImageOptions.Image = CType(resources.GetObject("btnDown.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDown.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDown.Location = New System.Drawing.Point(12, 343)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(36, 36)
        Me.btnDown.TabIndex = 118
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUp.ImageOptions.Image = CType(resources.GetObject("btnUp.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUp.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUp.Location = New System.Drawing.Point(698, 343)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(36, 36)
        Me.btnUp.TabIndex = 117
        '
        'lblDatum
        '
        Me.lblDatum.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatum.Appearance.Options.UseFont = True
        Me.lblDatum.Appearance.Options.UseTextOptions = True
        Me.lblDatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatum.Location = New System.Drawing.Point(58, 351)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(63, 20)
        Me.lblDatum.TabIndex = 119
        Me.lblDatum.Text = "Oslobodi"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(652, 351)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 20)
        Me.LabelControl1.TabIndex = 120
        Me.LabelControl1.Text = "Poveži"
        '
        'ALAvansneFakturePovezivanje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 571)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.GCStorneNepovezane)
        Me.Controls.Add(Me.GCStornePovezane)
        Me.Controls.Add(Me.GCAvansne)
        Me.IconOptions.Icon = CType(resources.GetObject("ALAvansneFakturePovezivanje.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ALAvansneFakturePovezivanje"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ALAvansneFakturePovezivanje"
        CType(Me.GCStornePovezane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVStornePovezane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCAvansne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVAvansne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStorneNepovezane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVStorneNepovezane, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCStornePovezane As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVStornePovezane As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col2RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2P_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCAvansne As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVAvansne As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col1RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col1RMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col1RMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col1P_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col1IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCStorneNepovezane As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVStorneNepovezane As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col3RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3RMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3RMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3P_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOVEZANA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col1RMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3RMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
